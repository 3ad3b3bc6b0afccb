<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Picture1 As StarPictureBox
    Friend WithEvents LinkLabel1 As HyperlinkLabel
    Friend WithEvents Picture2 As StarPictureBox
    Friend WithEvents Label5 As InfoLabel
    Friend WithEvents LinkLabel2 As HyperlinkLabel
    Friend WithEvents FfoxSlotA5 As StarPictureBox
    Friend WithEvents FfoxSlotA4 As StarPictureBox
    Friend WithEvents FfoxSlotA3 As StarPictureBox
    Friend WithEvents FfoxSlotA2 As StarPictureBox
    Friend WithEvents FfoxSlotA1 As StarPictureBox
    Friend WithEvents FfoxSlotO5 As StarPictureBox
    Friend WithEvents FfoxSlotO4 As StarPictureBox
    Friend WithEvents FfoxSlotO3 As StarPictureBox
    Friend WithEvents FfoxSlotO2 As StarPictureBox
    Friend WithEvents FfoxSlotO1 As StarPictureBox
    Friend WithEvents Label4 As InfoLabel
    Friend WithEvents FfoxSlotT5 As StarPictureBox
    Friend WithEvents FfoxSlotT4 As StarPictureBox
    Friend WithEvents FfoxSlotT3 As StarPictureBox
    Friend WithEvents FfoxSlotT2 As StarPictureBox
    Friend WithEvents FfoxSlotT1 As StarPictureBox
    Friend WithEvents FfoxSlotP5 As StarPictureBox
    Friend WithEvents FfoxSlotP4 As StarPictureBox
    Friend WithEvents FfoxSlotP3 As StarPictureBox
    Friend WithEvents FfoxSlotP2 As StarPictureBox
    Friend WithEvents FfoxSlotP1 As StarPictureBox
    Friend WithEvents Label3 As InfoLabel
    Friend WithEvents Label2 As InfoLabel
    Friend WithEvents Label6 As InfoLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Picture3 As StarPictureBox
    Friend WithEvents Label7 As InfoLabel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As InfoLabel
    Friend WithEvents Picture9 As StarPictureBox
    Friend WithEvents Label8 As InfoLabel
    Friend WithEvents LinkLabel3 As HyperlinkLabel
    Friend WithEvents Label9 As InfoLabel
    Friend WithEvents IeSlotA5 As StarPictureBox
    Friend WithEvents IeSlotP1 As StarPictureBox
    Friend WithEvents IeSlotA4 As StarPictureBox
    Friend WithEvents IeSlotP2 As StarPictureBox
    Friend WithEvents IeSlotA3 As StarPictureBox
    Friend WithEvents IeSlotP3 As StarPictureBox
    Friend WithEvents IeSlotA2 As StarPictureBox
    Friend WithEvents IeSlotP4 As StarPictureBox
    Friend WithEvents IeSlotA1 As StarPictureBox
    Friend WithEvents IeSlotP5 As StarPictureBox
    Friend WithEvents IeSlotO5 As StarPictureBox
    Friend WithEvents IeSlotT1 As StarPictureBox
    Friend WithEvents IeSlotO4 As StarPictureBox
    Friend WithEvents IeSlotT2 As StarPictureBox
    Friend WithEvents IeSlotO3 As StarPictureBox
    Friend WithEvents IeSlotT3 As StarPictureBox
    Friend WithEvents IeSlotO2 As StarPictureBox
    Friend WithEvents IeSlotT4 As StarPictureBox
    Friend WithEvents IeSlotO1 As StarPictureBox
    Friend WithEvents IeSlotT5 As StarPictureBox
    Friend WithEvents Label10 As InfoLabel
    Friend WithEvents Label11 As InfoLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label12 As InfoLabel
    Friend WithEvents Picture45 As StarPictureBox
    Friend WithEvents Label13 As InfoLabel
    Friend WithEvents LinkLabel4 As HyperlinkLabel
    Friend WithEvents Label14 As InfoLabel
    Friend WithEvents OperaSlotA5 As StarPictureBox
    Friend WithEvents OperaSlotP1 As StarPictureBox
    Friend WithEvents OperaSlotA4 As StarPictureBox
    Friend WithEvents OperaSlotP2 As StarPictureBox
    Friend WithEvents OperaSlotA3 As StarPictureBox
    Friend WithEvents OperaSlotP3 As StarPictureBox
    Friend WithEvents OperaSlotA2 As StarPictureBox
    Friend WithEvents OperaSlotP4 As StarPictureBox
    Friend WithEvents OperaSlotA1 As StarPictureBox
    Friend WithEvents OperaSlotP5 As StarPictureBox
    Friend WithEvents OperaSlotO5 As StarPictureBox
    Friend WithEvents OperaSlotT1 As StarPictureBox
    Friend WithEvents OperaSlotO4 As StarPictureBox
    Friend WithEvents OperaSlotT2 As StarPictureBox
    Friend WithEvents OperaSlotO3 As StarPictureBox
    Friend WithEvents OperaSlotT3 As StarPictureBox
    Friend WithEvents OperaSlotO2 As StarPictureBox
    Friend WithEvents OperaSlotT4 As StarPictureBox
    Friend WithEvents OperaSlotO1 As StarPictureBox
    Friend WithEvents OperaSlotT5 As StarPictureBox
    Friend WithEvents Label15 As InfoLabel
    Friend WithEvents Label16 As InfoLabel
    Friend WithEvents RateRefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As Panel
    Friend WithEvents FfoxNotRated As InfoLabel
    Friend WithEvents FfoxNotDetected As InfoLabel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents OperaNotDetected As InfoLabel
    Friend WithEvents OperaNotRated As InfoLabel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents IeNotDetected As InfoLabel
    Friend WithEvents IeNotRated As InfoLabel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label17 As InfoLabel
    Friend WithEvents Picture4 As StarPictureBox
    Friend WithEvents Label18 As InfoLabel
    Friend WithEvents LinkLabel5 As HyperlinkLabel
    Friend WithEvents Label19 As InfoLabel
    Friend WithEvents TorchSlotA5 As StarPictureBox
    Friend WithEvents TorchSlotP1 As StarPictureBox
    Friend WithEvents TorchSlotA4 As StarPictureBox
    Friend WithEvents TorchSlotP2 As StarPictureBox
    Friend WithEvents TorchSlotA3 As StarPictureBox
    Friend WithEvents TorchSlotP3 As StarPictureBox
    Friend WithEvents TorchSlotA2 As StarPictureBox
    Friend WithEvents TorchSlotP4 As StarPictureBox
    Friend WithEvents TorchSlotA1 As StarPictureBox
    Friend WithEvents TorchSlotP5 As StarPictureBox
    Friend WithEvents TorchSlotO5 As StarPictureBox
    Friend WithEvents TorchSlotT1 As StarPictureBox
    Friend WithEvents TorchSlotO4 As StarPictureBox
    Friend WithEvents TorchSlotT2 As StarPictureBox
    Friend WithEvents TorchSlotO3 As StarPictureBox
    Friend WithEvents TorchSlotT3 As StarPictureBox
    Friend WithEvents TorchSlotO2 As StarPictureBox
    Friend WithEvents TorchSlotT4 As StarPictureBox
    Friend WithEvents TorchSlotO1 As StarPictureBox
    Friend WithEvents TorchSlotT5 As StarPictureBox
    Friend WithEvents Label20 As InfoLabel
    Friend WithEvents Label21 As InfoLabel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents TorchNotInstalled As InfoLabel
    Friend WithEvents TorchNotRated As InfoLabel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label24 As InfoLabel
    Friend WithEvents Picture26 As StarPictureBox
    Friend WithEvents Label25 As InfoLabel
    Friend WithEvents LinkLabel6 As HyperlinkLabel
    Friend WithEvents Label26 As InfoLabel
    Friend WithEvents MaxthonSlotA5 As StarPictureBox
    Friend WithEvents MaxthonSlotP1 As StarPictureBox
    Friend WithEvents MaxthonSlotA4 As StarPictureBox
    Friend WithEvents MaxthonSlotP2 As StarPictureBox
    Friend WithEvents MaxthonSlotA3 As StarPictureBox
    Friend WithEvents MaxthonSlotP3 As StarPictureBox
    Friend WithEvents MaxthonSlotA2 As StarPictureBox
    Friend WithEvents MaxthonSlotP4 As StarPictureBox
    Friend WithEvents MaxthonSlotA1 As StarPictureBox
    Friend WithEvents MaxthonSlotP5 As StarPictureBox
    Friend WithEvents MaxthonSlotO5 As StarPictureBox
    Friend WithEvents MaxthonSlotT1 As StarPictureBox
    Friend WithEvents MaxthonSlotO4 As StarPictureBox
    Friend WithEvents MaxthonSlotT2 As StarPictureBox
    Friend WithEvents MaxthonSlotO3 As StarPictureBox
    Friend WithEvents MaxthonSlotT3 As StarPictureBox
    Friend WithEvents MaxthonSlotO2 As StarPictureBox
    Friend WithEvents MaxthonSlotT4 As StarPictureBox
    Friend WithEvents MaxthonSlotO1 As StarPictureBox
    Friend WithEvents MaxthonSlotT5 As StarPictureBox
    Friend WithEvents Label27 As InfoLabel
    Friend WithEvents Label28 As InfoLabel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents MaxthonNotInstalled As InfoLabel
    Friend WithEvents MaxthonNotRated As InfoLabel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Label31 As InfoLabel
    Friend WithEvents Picture48 As StarPictureBox
    Friend WithEvents Label32 As InfoLabel
    Friend WithEvents LinkLabel7 As HyperlinkLabel
    Friend WithEvents Label33 As InfoLabel
    Friend WithEvents ChromeSlotA5 As StarPictureBox
    Friend WithEvents ChromeSlotP1 As StarPictureBox
    Friend WithEvents ChromeSlotA4 As StarPictureBox
    Friend WithEvents ChromeSlotP2 As StarPictureBox
    Friend WithEvents ChromeSlotA3 As StarPictureBox
    Friend WithEvents ChromeSlotP3 As StarPictureBox
    Friend WithEvents ChromeSlotA2 As StarPictureBox
    Friend WithEvents ChromeSlotP4 As StarPictureBox
    Friend WithEvents ChromeSlotA1 As StarPictureBox
    Friend WithEvents ChromeSlotP5 As StarPictureBox
    Friend WithEvents ChromeSlotO5 As StarPictureBox
    Friend WithEvents ChromeSlotT1 As StarPictureBox
    Friend WithEvents ChromeSlotO4 As StarPictureBox
    Friend WithEvents ChromeSlotT2 As StarPictureBox
    Friend WithEvents ChromeSlotO3 As StarPictureBox
    Friend WithEvents ChromeSlotT3 As StarPictureBox
    Friend WithEvents ChromeSlotO2 As StarPictureBox
    Friend WithEvents ChromeSlotT4 As StarPictureBox
    Friend WithEvents ChromeSlotO1 As StarPictureBox
    Friend WithEvents ChromeSlotT5 As StarPictureBox
    Friend WithEvents Label34 As InfoLabel
    Friend WithEvents Label35 As InfoLabel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents ChromeNotInstalled As InfoLabel
    Friend WithEvents ChromeNotRated As InfoLabel
    Friend WithEvents TorchDownload As HyperlinkLabel
    Friend WithEvents TorchSp As InfoLabel
    Friend WithEvents MaxthonDownload As HyperlinkLabel
    Friend WithEvents MaxthonSp As InfoLabel
    Friend WithEvents ChromeDownload As HyperlinkLabel
    Friend WithEvents ChromeSp As InfoLabel
    Friend WithEvents OperaDownload As HyperlinkLabel
    Friend WithEvents OperaSp As InfoLabel
    Friend WithEvents IeDownload As HyperlinkLabel
    Friend WithEvents IeSp As InfoLabel
    Friend WithEvents FfoxDownload As HyperlinkLabel
    Friend WithEvents FfoxSp As InfoLabel

    Public ShowRatings As Boolean
    Public ShowDetails As Boolean
    Private _firstRowLit As Boolean
    Private _flag02 As Boolean
    Private _flag03 As Boolean
    Private _flag04 As Boolean
    Private _flag05 As Boolean
    Private _flag06 As Boolean
    Private _firstStarActive2 As Boolean
    Private _flag08 As Boolean
    Private _flag09 As Boolean
    Private _flag10 As Boolean
    Private _firstGroupLocked As Boolean
    Private _flag12 As Boolean
    Private _flag13 As Boolean
    Private _flag14 As Boolean
    Private _flag15 As Boolean
    Private _firstStarActive As Boolean
    Private _flag17 As Boolean
    Private _firstGroupHovered As Boolean
    Private _flag19 As Boolean
    Private _flag20 As Boolean
    Private _flag21 As Boolean
    Private _firstStarHovered As Boolean
    Private _flag23 As Boolean
    Private _flag24 As Boolean
    Private _counter01 As Integer
    Private _counter02 As Integer
    Private _counter03 As Integer
    Private _counter04 As Integer
    Private _counter05 As Integer
    Private _counter06 As Integer
    Private _counter07 As Integer
    Private _counter08 As Integer
    Private _counter09 As Integer
    Private _counter10 As Integer
    Private _counter11 As Integer
    Private _counter12 As Integer
    Private _counter13 As Integer
    Private _counter14 As Integer
    Private _counter15 As Integer
    Private _counter16 As Integer
    Private _counter17 As Integer
    Private _counter18 As Integer
    Private _counter19 As Integer
    Private _counter20 As Integer
    Private _counter21 As Integer
    Private _counter22 As Integer
    Private _buyRatingLevel As Integer
    Private _counter24 As Integer
    Private _contactRatingLevel As Integer
    Private _categoryTwoScore As Integer
    Private _bonusRating As Integer
    Private _categoryFourScore As Integer
    Private _counter29 As Integer
    Private _categoryOneScore As Integer
End Class
