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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.RateRefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.LinkLabel2 = New HyperlinkLabel()
        Me.LinkLabel3 = New HyperlinkLabel()
        Me.LinkLabel4 = New HyperlinkLabel()
        Me.LinkLabel5 = New HyperlinkLabel()
        Me.LinkLabel6 = New HyperlinkLabel()
        Me.LinkLabel7 = New HyperlinkLabel()
        Me.FfoxSlotT1 = New StarPictureBox()
        Me.FfoxSlotT2 = New StarPictureBox()
        Me.FfoxSlotT3 = New StarPictureBox()
        Me.FfoxSlotT4 = New StarPictureBox()
        Me.FfoxSlotT5 = New StarPictureBox()
        Me.FfoxSlotP1 = New StarPictureBox()
        Me.FfoxSlotP2 = New StarPictureBox()
        Me.FfoxSlotP3 = New StarPictureBox()
        Me.FfoxSlotP4 = New StarPictureBox()
        Me.FfoxSlotP5 = New StarPictureBox()
        Me.FfoxSlotA1 = New StarPictureBox()
        Me.FfoxSlotA2 = New StarPictureBox()
        Me.FfoxSlotA3 = New StarPictureBox()
        Me.FfoxSlotA4 = New StarPictureBox()
        Me.FfoxSlotA5 = New StarPictureBox()
        Me.FfoxSlotO1 = New StarPictureBox()
        Me.FfoxSlotO2 = New StarPictureBox()
        Me.FfoxSlotO3 = New StarPictureBox()
        Me.FfoxSlotO4 = New StarPictureBox()
        Me.FfoxSlotO5 = New StarPictureBox()
        Me.IeSlotT1 = New StarPictureBox()
        Me.IeSlotT2 = New StarPictureBox()
        Me.IeSlotT3 = New StarPictureBox()
        Me.IeSlotT4 = New StarPictureBox()
        Me.IeSlotT5 = New StarPictureBox()
        Me.IeSlotP1 = New StarPictureBox()
        Me.IeSlotP2 = New StarPictureBox()
        Me.IeSlotP3 = New StarPictureBox()
        Me.IeSlotP4 = New StarPictureBox()
        Me.IeSlotP5 = New StarPictureBox()
        Me.IeSlotA1 = New StarPictureBox()
        Me.IeSlotA2 = New StarPictureBox()
        Me.IeSlotA3 = New StarPictureBox()
        Me.IeSlotA4 = New StarPictureBox()
        Me.IeSlotA5 = New StarPictureBox()
        Me.IeSlotO1 = New StarPictureBox()
        Me.IeSlotO2 = New StarPictureBox()
        Me.IeSlotO3 = New StarPictureBox()
        Me.IeSlotO4 = New StarPictureBox()
        Me.IeSlotO5 = New StarPictureBox()
        Me.OperaSlotT1 = New StarPictureBox()
        Me.OperaSlotT2 = New StarPictureBox()
        Me.OperaSlotT3 = New StarPictureBox()
        Me.OperaSlotT4 = New StarPictureBox()
        Me.OperaSlotT5 = New StarPictureBox()
        Me.OperaSlotP1 = New StarPictureBox()
        Me.OperaSlotP2 = New StarPictureBox()
        Me.OperaSlotP3 = New StarPictureBox()
        Me.OperaSlotP4 = New StarPictureBox()
        Me.OperaSlotP5 = New StarPictureBox()
        Me.OperaSlotA1 = New StarPictureBox()
        Me.OperaSlotA2 = New StarPictureBox()
        Me.OperaSlotA3 = New StarPictureBox()
        Me.OperaSlotA4 = New StarPictureBox()
        Me.OperaSlotA5 = New StarPictureBox()
        Me.OperaSlotO1 = New StarPictureBox()
        Me.OperaSlotO2 = New StarPictureBox()
        Me.OperaSlotO3 = New StarPictureBox()
        Me.OperaSlotO4 = New StarPictureBox()
        Me.OperaSlotO5 = New StarPictureBox()
        Me.TorchSlotT1 = New StarPictureBox()
        Me.TorchSlotT2 = New StarPictureBox()
        Me.TorchSlotT3 = New StarPictureBox()
        Me.TorchSlotT4 = New StarPictureBox()
        Me.TorchSlotT5 = New StarPictureBox()
        Me.TorchSlotP1 = New StarPictureBox()
        Me.TorchSlotP2 = New StarPictureBox()
        Me.TorchSlotP3 = New StarPictureBox()
        Me.TorchSlotP4 = New StarPictureBox()
        Me.TorchSlotP5 = New StarPictureBox()
        Me.TorchSlotA1 = New StarPictureBox()
        Me.TorchSlotA2 = New StarPictureBox()
        Me.TorchSlotA3 = New StarPictureBox()
        Me.TorchSlotA4 = New StarPictureBox()
        Me.TorchSlotA5 = New StarPictureBox()
        Me.TorchSlotO1 = New StarPictureBox()
        Me.TorchSlotO2 = New StarPictureBox()
        Me.TorchSlotO3 = New StarPictureBox()
        Me.TorchSlotO4 = New StarPictureBox()
        Me.TorchSlotO5 = New StarPictureBox()
        Me.MaxthonSlotT1 = New StarPictureBox()
        Me.MaxthonSlotT2 = New StarPictureBox()
        Me.MaxthonSlotT3 = New StarPictureBox()
        Me.MaxthonSlotT4 = New StarPictureBox()
        Me.MaxthonSlotT5 = New StarPictureBox()
        Me.MaxthonSlotP1 = New StarPictureBox()
        Me.MaxthonSlotP2 = New StarPictureBox()
        Me.MaxthonSlotP3 = New StarPictureBox()
        Me.MaxthonSlotP4 = New StarPictureBox()
        Me.MaxthonSlotP5 = New StarPictureBox()
        Me.MaxthonSlotA1 = New StarPictureBox()
        Me.MaxthonSlotA2 = New StarPictureBox()
        Me.MaxthonSlotA3 = New StarPictureBox()
        Me.MaxthonSlotA4 = New StarPictureBox()
        Me.MaxthonSlotA5 = New StarPictureBox()
        Me.MaxthonSlotO1 = New StarPictureBox()
        Me.MaxthonSlotO2 = New StarPictureBox()
        Me.MaxthonSlotO3 = New StarPictureBox()
        Me.MaxthonSlotO4 = New StarPictureBox()
        Me.MaxthonSlotO5 = New StarPictureBox()
        Me.ChromeSlotT1 = New StarPictureBox()
        Me.ChromeSlotT2 = New StarPictureBox()
        Me.ChromeSlotT3 = New StarPictureBox()
        Me.ChromeSlotT4 = New StarPictureBox()
        Me.ChromeSlotT5 = New StarPictureBox()
        Me.ChromeSlotP1 = New StarPictureBox()
        Me.ChromeSlotP2 = New StarPictureBox()
        Me.ChromeSlotP3 = New StarPictureBox()
        Me.ChromeSlotP4 = New StarPictureBox()
        Me.ChromeSlotP5 = New StarPictureBox()
        Me.ChromeSlotA1 = New StarPictureBox()
        Me.ChromeSlotA2 = New StarPictureBox()
        Me.ChromeSlotA3 = New StarPictureBox()
        Me.ChromeSlotA4 = New StarPictureBox()
        Me.ChromeSlotA5 = New StarPictureBox()
        Me.ChromeSlotO1 = New StarPictureBox()
        Me.ChromeSlotO2 = New StarPictureBox()
        Me.ChromeSlotO3 = New StarPictureBox()
        Me.ChromeSlotO4 = New StarPictureBox()
        Me.ChromeSlotO5 = New StarPictureBox()
        Me.SuspendLayout()
        '
        'RateRefreshTimer
        '
        Me.RateRefreshTimer.Enabled = True
        Me.RateRefreshTimer.Interval = 100
        '
        'Browser names, each above its four rows of five stars
        '
        Me.LinkLabel2.Text = "Firefox"
        Me.LinkLabel3.Text = "Internet Explorer"
        Me.LinkLabel4.Text = "Opera"
        Me.LinkLabel5.Text = "Torch"
        Me.LinkLabel6.Text = "Maxthon"
        Me.LinkLabel7.Text = "Chrome"
        Dim links As HyperlinkLabel() = {Me.LinkLabel2, Me.LinkLabel3, Me.LinkLabel4, Me.LinkLabel5, Me.LinkLabel6, Me.LinkLabel7}
        Dim blocks As StarPictureBox()() = {
            New StarPictureBox() {Me.FfoxSlotT1, Me.FfoxSlotT2, Me.FfoxSlotT3, Me.FfoxSlotT4, Me.FfoxSlotT5, Me.FfoxSlotP1, Me.FfoxSlotP2, Me.FfoxSlotP3, Me.FfoxSlotP4, Me.FfoxSlotP5, Me.FfoxSlotA1, Me.FfoxSlotA2, Me.FfoxSlotA3, Me.FfoxSlotA4, Me.FfoxSlotA5, Me.FfoxSlotO1, Me.FfoxSlotO2, Me.FfoxSlotO3, Me.FfoxSlotO4, Me.FfoxSlotO5},
            New StarPictureBox() {Me.IeSlotT1, Me.IeSlotT2, Me.IeSlotT3, Me.IeSlotT4, Me.IeSlotT5, Me.IeSlotP1, Me.IeSlotP2, Me.IeSlotP3, Me.IeSlotP4, Me.IeSlotP5, Me.IeSlotA1, Me.IeSlotA2, Me.IeSlotA3, Me.IeSlotA4, Me.IeSlotA5, Me.IeSlotO1, Me.IeSlotO2, Me.IeSlotO3, Me.IeSlotO4, Me.IeSlotO5},
            New StarPictureBox() {Me.OperaSlotT1, Me.OperaSlotT2, Me.OperaSlotT3, Me.OperaSlotT4, Me.OperaSlotT5, Me.OperaSlotP1, Me.OperaSlotP2, Me.OperaSlotP3, Me.OperaSlotP4, Me.OperaSlotP5, Me.OperaSlotA1, Me.OperaSlotA2, Me.OperaSlotA3, Me.OperaSlotA4, Me.OperaSlotA5, Me.OperaSlotO1, Me.OperaSlotO2, Me.OperaSlotO3, Me.OperaSlotO4, Me.OperaSlotO5},
            New StarPictureBox() {Me.TorchSlotT1, Me.TorchSlotT2, Me.TorchSlotT3, Me.TorchSlotT4, Me.TorchSlotT5, Me.TorchSlotP1, Me.TorchSlotP2, Me.TorchSlotP3, Me.TorchSlotP4, Me.TorchSlotP5, Me.TorchSlotA1, Me.TorchSlotA2, Me.TorchSlotA3, Me.TorchSlotA4, Me.TorchSlotA5, Me.TorchSlotO1, Me.TorchSlotO2, Me.TorchSlotO3, Me.TorchSlotO4, Me.TorchSlotO5},
            New StarPictureBox() {Me.MaxthonSlotT1, Me.MaxthonSlotT2, Me.MaxthonSlotT3, Me.MaxthonSlotT4, Me.MaxthonSlotT5, Me.MaxthonSlotP1, Me.MaxthonSlotP2, Me.MaxthonSlotP3, Me.MaxthonSlotP4, Me.MaxthonSlotP5, Me.MaxthonSlotA1, Me.MaxthonSlotA2, Me.MaxthonSlotA3, Me.MaxthonSlotA4, Me.MaxthonSlotA5, Me.MaxthonSlotO1, Me.MaxthonSlotO2, Me.MaxthonSlotO3, Me.MaxthonSlotO4, Me.MaxthonSlotO5},
            New StarPictureBox() {Me.ChromeSlotT1, Me.ChromeSlotT2, Me.ChromeSlotT3, Me.ChromeSlotT4, Me.ChromeSlotT5, Me.ChromeSlotP1, Me.ChromeSlotP2, Me.ChromeSlotP3, Me.ChromeSlotP4, Me.ChromeSlotP5, Me.ChromeSlotA1, Me.ChromeSlotA2, Me.ChromeSlotA3, Me.ChromeSlotA4, Me.ChromeSlotA5, Me.ChromeSlotO1, Me.ChromeSlotO2, Me.ChromeSlotO3, Me.ChromeSlotO4, Me.ChromeSlotO5}}
        For b As Integer = 0 To 5
            Dim left As Integer = 12 + (b Mod 3) * 140
            Dim top As Integer = 12 + (b \ 3) * 120
            links(b).AutoSize = True
            links(b).LinkArea = New LinkArea(0, 0)
            links(b).Location = New System.Drawing.Point(left, top)
            Me.Controls.Add(links(b))
            For i As Integer = 0 To 19
                blocks(b)(i).Image = My.Resources.star_s_gray2
                blocks(b)(i).SetBounds(left + (i Mod 5) * 20, top + 24 + (i \ 5) * 20, 16, 16)
                Me.Controls.Add(blocks(b)(i))
            Next
        Next
        '
        'RatingForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 252)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Text = "Browser rating"
        AddHandler Me.RateRefreshTimer.Tick, AddressOf Me.InitializeRatingForm
        AddHandler Me.FfoxSlotT1.Click, AddressOf Me.TopRowClickSlotA
        AddHandler Me.FfoxSlotT1.MouseEnter, AddressOf Me.TopRowHoverOffOne
        AddHandler Me.FfoxSlotT1.MouseLeave, AddressOf Me.TopRowHoverOn
        AddHandler Me.FfoxSlotT2.Click, AddressOf Me.TopRowClickSlotB
        AddHandler Me.FfoxSlotT2.MouseEnter, AddressOf Me.TopRowHoverOffTwo
        AddHandler Me.FfoxSlotT2.MouseLeave, AddressOf Me.TopRowHoverOn
        AddHandler Me.FfoxSlotT3.Click, AddressOf Me.TopRowClickSlotC
        AddHandler Me.FfoxSlotT3.MouseEnter, AddressOf Me.TopRowHoverOffThree
        AddHandler Me.FfoxSlotT3.MouseLeave, AddressOf Me.TopRowHoverOn
        AddHandler Me.FfoxSlotT4.Click, AddressOf Me.TopRowClickSlotD
        AddHandler Me.FfoxSlotT4.MouseEnter, AddressOf Me.TopRowHoverOffFour
        AddHandler Me.FfoxSlotT4.MouseLeave, AddressOf Me.TopRowHoverOn
        AddHandler Me.FfoxSlotT5.Click, AddressOf Me.TopRowClickSlotE
        AddHandler Me.FfoxSlotT5.MouseEnter, AddressOf Me.TopRowHoverOffFive
        AddHandler Me.FfoxSlotT5.MouseLeave, AddressOf Me.TopRowHoverOn
        AddHandler Me.FfoxSlotP1.Click, AddressOf Me.FirstRowClickStarOne
        AddHandler Me.FfoxSlotP1.MouseEnter, AddressOf Me.FirstRowHoverOffStarOne
        AddHandler Me.FfoxSlotP1.MouseLeave, AddressOf Me.FirstRowHoverOnTwo
        AddHandler Me.FfoxSlotP2.Click, AddressOf Me.FirstRowClickStarTwo
        AddHandler Me.FfoxSlotP2.MouseEnter, AddressOf Me.FirstRowHoverOffStarTwo
        AddHandler Me.FfoxSlotP2.MouseLeave, AddressOf Me.FirstRowHoverOnTwo
        AddHandler Me.FfoxSlotP3.Click, AddressOf Me.FirstRowClickStarThree
        AddHandler Me.FfoxSlotP3.MouseEnter, AddressOf Me.FirstRowHoverOffStarThree
        AddHandler Me.FfoxSlotP3.MouseLeave, AddressOf Me.FirstRowHoverOnTwo
        AddHandler Me.FfoxSlotP4.Click, AddressOf Me.FirstRowClickStarFour
        AddHandler Me.FfoxSlotP4.MouseEnter, AddressOf Me.FirstRowHoverOffStarFour
        AddHandler Me.FfoxSlotP4.MouseLeave, AddressOf Me.FirstRowHoverOnTwo
        AddHandler Me.FfoxSlotP5.Click, AddressOf Me.FirstRowClickSlotA
        AddHandler Me.FfoxSlotP5.MouseEnter, AddressOf Me.FirstRowHoverOffOne
        AddHandler Me.FfoxSlotP5.MouseLeave, AddressOf Me.FirstRowHoverOnTwo
        AddHandler Me.FfoxSlotA1.Click, AddressOf Me.FirstRowClickSlotB
        AddHandler Me.FfoxSlotA1.MouseEnter, AddressOf Me.SecondRowHoverOffOne
        AddHandler Me.FfoxSlotA1.MouseLeave, AddressOf Me.SecondRowHoverOnOne
        AddHandler Me.FfoxSlotA2.Click, AddressOf Me.SecondRowClickSlotA
        AddHandler Me.FfoxSlotA2.MouseEnter, AddressOf Me.SecondRowHoverOffTwo
        AddHandler Me.FfoxSlotA2.MouseLeave, AddressOf Me.SecondRowHoverOnTwo
        AddHandler Me.FfoxSlotA3.Click, AddressOf Me.SecondRowClickSlotB
        AddHandler Me.FfoxSlotA3.MouseEnter, AddressOf Me.SecondRowHoverOffThree
        AddHandler Me.FfoxSlotA3.MouseLeave, AddressOf Me.SecondRowHoverOnThree
        AddHandler Me.FfoxSlotA4.Click, AddressOf Me.SecondRowClickSlotC
        AddHandler Me.FfoxSlotA4.MouseEnter, AddressOf Me.SecondRowHoverOffFour
        AddHandler Me.FfoxSlotA4.MouseLeave, AddressOf Me.SecondRowHoverOnFour
        AddHandler Me.FfoxSlotA5.Click, AddressOf Me.SecondRowClickSlotD
        AddHandler Me.FfoxSlotA5.MouseEnter, AddressOf Me.SecondRowHoverOffFive
        AddHandler Me.FfoxSlotA5.MouseLeave, AddressOf Me.SecondRowHoverOnFive
        AddHandler Me.FfoxSlotO1.Click, AddressOf Me.ThirdRowClickSlotA
        AddHandler Me.FfoxSlotO1.MouseEnter, AddressOf Me.ThirdRowHoverOffOne
        AddHandler Me.FfoxSlotO1.MouseLeave, AddressOf Me.ThirdRowHoverOnOne
        AddHandler Me.FfoxSlotO2.Click, AddressOf Me.ThirdRowClickSlotB
        AddHandler Me.FfoxSlotO2.MouseEnter, AddressOf Me.ThirdRowHoverOffTwo
        AddHandler Me.FfoxSlotO2.MouseLeave, AddressOf Me.ThirdRowHoverOnTwo
        AddHandler Me.FfoxSlotO3.Click, AddressOf Me.ThirdRowClickSlotC
        AddHandler Me.FfoxSlotO3.MouseEnter, AddressOf Me.ThirdRowHoverOffThree
        AddHandler Me.FfoxSlotO3.MouseLeave, AddressOf Me.ThirdRowHoverOnThree
        AddHandler Me.FfoxSlotO4.Click, AddressOf Me.ThirdRowClickSlotD
        AddHandler Me.FfoxSlotO4.MouseEnter, AddressOf Me.ThirdRowHoverOffFour
        AddHandler Me.FfoxSlotO4.MouseLeave, AddressOf Me.ThirdRowHoverOnFour
        AddHandler Me.FfoxSlotO5.Click, AddressOf Me.ThirdRowClickSlotE
        AddHandler Me.FfoxSlotO5.MouseEnter, AddressOf Me.LeaveGroupOne
        AddHandler Me.FfoxSlotO5.MouseLeave, AddressOf Me.EnterGroupOne
        AddHandler Me.IeSlotT1.Click, AddressOf Me.OnStar3Click
        AddHandler Me.IeSlotT1.MouseEnter, AddressOf Me.OnStar4Leave
        AddHandler Me.IeSlotT1.MouseLeave, AddressOf Me.OnStar4Enter
        AddHandler Me.IeSlotT2.Click, AddressOf Me.OnStar4Click
        AddHandler Me.IeSlotT2.MouseEnter, AddressOf Me.OnStar5Leave
        AddHandler Me.IeSlotT2.MouseLeave, AddressOf Me.OnStar5Enter
        AddHandler Me.IeSlotT3.Click, AddressOf Me.OnStar5Click
        AddHandler Me.IeSlotT3.MouseEnter, AddressOf Me.OnStar6Leave
        AddHandler Me.IeSlotT3.MouseLeave, AddressOf Me.OnStar6Enter
        AddHandler Me.IeSlotT4.Click, AddressOf Me.OnStar6Click
        AddHandler Me.IeSlotT4.MouseEnter, AddressOf Me.OnStar7Leave
        AddHandler Me.IeSlotT4.MouseLeave, AddressOf Me.OnStar7Enter
        AddHandler Me.IeSlotT5.Click, AddressOf Me.OnStar7Click
        AddHandler Me.IeSlotT5.MouseEnter, AddressOf Me.OnStar8Leave
        AddHandler Me.IeSlotT5.MouseLeave, AddressOf Me.OnStar8Enter
        AddHandler Me.IeSlotP1.Click, AddressOf Me.OnStar8Click
        AddHandler Me.IeSlotP1.MouseEnter, AddressOf Me.OnStar9Leave
        AddHandler Me.IeSlotP1.MouseLeave, AddressOf Me.OnStar9Enter
        AddHandler Me.IeSlotP2.Click, AddressOf Me.OnStar9Click
        AddHandler Me.IeSlotP2.MouseEnter, AddressOf Me.OnStar10Leave
        AddHandler Me.IeSlotP2.MouseLeave, AddressOf Me.OnStar10Enter
        AddHandler Me.IeSlotP3.Click, AddressOf Me.OnStar10Click
        AddHandler Me.IeSlotP3.MouseEnter, AddressOf Me.OnStar11Leave
        AddHandler Me.IeSlotP3.MouseLeave, AddressOf Me.OnRow2PrimaryEnter
        AddHandler Me.IeSlotP4.Click, AddressOf Me.OnRow2Star4Click
        AddHandler Me.IeSlotP4.MouseEnter, AddressOf Me.OnRow2PrimaryLeave
        AddHandler Me.IeSlotP4.MouseLeave, AddressOf Me.OnRow2SecondEnter
        AddHandler Me.IeSlotP5.Click, AddressOf Me.OnRow2Star5Click
        AddHandler Me.IeSlotP5.MouseEnter, AddressOf Me.OnRow2SecondLeave
        AddHandler Me.IeSlotP5.MouseLeave, AddressOf Me.OnRow2ThirdEnter
        AddHandler Me.IeSlotA1.Click, AddressOf Me.OnRow3Star1Click
        AddHandler Me.IeSlotA1.MouseEnter, AddressOf Me.OnRow3PrimaryLeave
        AddHandler Me.IeSlotA1.MouseLeave, AddressOf Me.OnRow3PrimaryEnter
        AddHandler Me.IeSlotA2.Click, AddressOf Me.OnRow3Star2Click
        AddHandler Me.IeSlotA2.MouseEnter, AddressOf Me.OnRow3SecondLeave
        AddHandler Me.IeSlotA2.MouseLeave, AddressOf Me.OnRow3SecondEnter
        AddHandler Me.IeSlotA3.Click, AddressOf Me.OnRow3Star3Click
        AddHandler Me.IeSlotA3.MouseEnter, AddressOf Me.OnRow3ThirdLeave
        AddHandler Me.IeSlotA3.MouseLeave, AddressOf Me.OnRow3ThirdEnter
        AddHandler Me.IeSlotA4.Click, AddressOf Me.OnRow3Star4Click
        AddHandler Me.IeSlotA4.MouseEnter, AddressOf Me.OnRow3FourthLeave
        AddHandler Me.IeSlotA4.MouseLeave, AddressOf Me.OnRow3FourthEnter
        AddHandler Me.IeSlotA5.Click, AddressOf Me.OnRow3Star5Click
        AddHandler Me.IeSlotA5.MouseEnter, AddressOf Me.OnRow3FifthLeave
        AddHandler Me.IeSlotA5.MouseLeave, AddressOf Me.OnRow3FifthEnter
        AddHandler Me.IeSlotO1.Click, AddressOf Me.OnRow4Star1Click
        AddHandler Me.IeSlotO1.MouseEnter, AddressOf Me.OnRow4PrimaryLeave
        AddHandler Me.IeSlotO1.MouseLeave, AddressOf Me.OnRow4PrimaryEnter
        AddHandler Me.IeSlotO2.Click, AddressOf Me.OnRow4Star2Click
        AddHandler Me.IeSlotO2.MouseEnter, AddressOf Me.OnRow4SecondLeave
        AddHandler Me.IeSlotO2.MouseLeave, AddressOf Me.OnRow4SecondEnter
        AddHandler Me.IeSlotO3.Click, AddressOf Me.OnRow4Star3Click
        AddHandler Me.IeSlotO3.MouseEnter, AddressOf Me.OnRow4ThirdLeave
        AddHandler Me.IeSlotO3.MouseLeave, AddressOf Me.OnRow4ThirdEnter
        AddHandler Me.IeSlotO4.Click, AddressOf Me.OnRow4Star4Click
        AddHandler Me.IeSlotO4.MouseEnter, AddressOf Me.OnRow4FourthLeave
        AddHandler Me.IeSlotO4.MouseLeave, AddressOf Me.OnRow4PrimaryEnter
        AddHandler Me.IeSlotO5.Click, AddressOf Me.OnRow4Star5Click
        AddHandler Me.IeSlotO5.MouseEnter, AddressOf Me.OnRow4FifthLeave
        AddHandler Me.IeSlotO5.MouseLeave, AddressOf Me.OnRow4PrimaryEnter
        AddHandler Me.OperaSlotT1.Click, AddressOf Me.SelectScoreOne
        AddHandler Me.OperaSlotT1.MouseEnter, AddressOf Me.OnStarOneMouseLeave
        AddHandler Me.OperaSlotT1.MouseLeave, AddressOf Me.OnStarOneMouseEnter
        AddHandler Me.OperaSlotT2.Click, AddressOf Me.SelectScoreTwo
        AddHandler Me.OperaSlotT2.MouseEnter, AddressOf Me.OnStarTwoMouseLeave
        AddHandler Me.OperaSlotT2.MouseLeave, AddressOf Me.OnStarTwoMouseEnter
        AddHandler Me.OperaSlotT3.Click, AddressOf Me.SelectScoreThree
        AddHandler Me.OperaSlotT3.MouseEnter, AddressOf Me.OnStarThreeMouseLeave
        AddHandler Me.OperaSlotT3.MouseLeave, AddressOf Me.OnStarThreeMouseEnter
        AddHandler Me.OperaSlotT4.Click, AddressOf Me.SelectScoreFour
        AddHandler Me.OperaSlotT4.MouseEnter, AddressOf Me.OnStarFourMouseLeave
        AddHandler Me.OperaSlotT4.MouseLeave, AddressOf Me.OnStarFourMouseEnter
        AddHandler Me.OperaSlotT5.Click, AddressOf Me.SelectScoreFive
        AddHandler Me.OperaSlotT5.MouseEnter, AddressOf Me.OnStarFiveMouseLeave
        AddHandler Me.OperaSlotT5.MouseLeave, AddressOf Me.OnStarFiveMouseEnter
        AddHandler Me.OperaSlotP1.Click, AddressOf Me.SelectScoreSix
        AddHandler Me.OperaSlotP1.MouseEnter, AddressOf Me.OnStarSixMouseLeave
        AddHandler Me.OperaSlotP1.MouseLeave, AddressOf Me.OnStarSixMouseEnter
        AddHandler Me.OperaSlotP2.Click, AddressOf Me.SelectScoreSeven
        AddHandler Me.OperaSlotP2.MouseEnter, AddressOf Me.OnStarSevenMouseLeave
        AddHandler Me.OperaSlotP2.MouseLeave, AddressOf Me.Row2HoverOnA
        AddHandler Me.OperaSlotP3.Click, AddressOf Me.Row2Star3Click
        AddHandler Me.OperaSlotP3.MouseEnter, AddressOf Me.Row2HoverOffA
        AddHandler Me.OperaSlotP3.MouseLeave, AddressOf Me.Row2HoverOnB
        AddHandler Me.OperaSlotP4.Click, AddressOf Me.Row2Star4Click
        AddHandler Me.OperaSlotP4.MouseEnter, AddressOf Me.Row2HoverOffB
        AddHandler Me.OperaSlotP4.MouseLeave, AddressOf Me.Row2HoverOnC
        AddHandler Me.OperaSlotP5.Click, AddressOf Me.Row2Star5Click
        AddHandler Me.OperaSlotP5.MouseEnter, AddressOf Me.Row2HoverOffC
        AddHandler Me.OperaSlotP5.MouseLeave, AddressOf Me.Row2HoverOnD
        AddHandler Me.OperaSlotA1.Click, AddressOf Me.Row3Star1Click
        AddHandler Me.OperaSlotA1.MouseEnter, AddressOf Me.Row3HoverOffA
        AddHandler Me.OperaSlotA1.MouseLeave, AddressOf Me.Row3HoverOnA
        AddHandler Me.OperaSlotA2.Click, AddressOf Me.Row3Star2Click
        AddHandler Me.OperaSlotA2.MouseEnter, AddressOf Me.Row3HoverOffB
        AddHandler Me.OperaSlotA2.MouseLeave, AddressOf Me.Row3HoverOnB
        AddHandler Me.OperaSlotA3.Click, AddressOf Me.Row3Star3Click
        AddHandler Me.OperaSlotA3.MouseEnter, AddressOf Me.Row3HoverOffC
        AddHandler Me.OperaSlotA3.MouseLeave, AddressOf Me.Row3HoverOnC
        AddHandler Me.OperaSlotA4.Click, AddressOf Me.Row3Star4Click
        AddHandler Me.OperaSlotA4.MouseEnter, AddressOf Me.Row3HoverOffD
        AddHandler Me.OperaSlotA4.MouseLeave, AddressOf Me.Row3HoverOnD
        AddHandler Me.OperaSlotA5.Click, AddressOf Me.Row3Star5Click
        AddHandler Me.OperaSlotA5.MouseEnter, AddressOf Me.Row3HoverOffE
        AddHandler Me.OperaSlotA5.MouseLeave, AddressOf Me.Row3HoverOnE
        AddHandler Me.OperaSlotO1.Click, AddressOf Me.Row4Star1Click
        AddHandler Me.OperaSlotO1.MouseEnter, AddressOf Me.Row4HoverOffA
        AddHandler Me.OperaSlotO1.MouseLeave, AddressOf Me.Row4HoverOnA
        AddHandler Me.OperaSlotO2.Click, AddressOf Me.Row4Star2Click
        AddHandler Me.OperaSlotO2.MouseEnter, AddressOf Me.Row4HoverOffB
        AddHandler Me.OperaSlotO2.MouseLeave, AddressOf Me.Row4HoverOnB
        AddHandler Me.OperaSlotO3.Click, AddressOf Me.Row4Star3Click
        AddHandler Me.OperaSlotO3.MouseEnter, AddressOf Me.OnStar1Leave
        AddHandler Me.OperaSlotO3.MouseLeave, AddressOf Me.OnStar1Enter
        AddHandler Me.OperaSlotO4.Click, AddressOf Me.OnStar1Click
        AddHandler Me.OperaSlotO4.MouseEnter, AddressOf Me.OnStar2Leave
        AddHandler Me.OperaSlotO4.MouseLeave, AddressOf Me.OnStar2Enter
        AddHandler Me.OperaSlotO5.Click, AddressOf Me.OnStar2Click
        AddHandler Me.OperaSlotO5.MouseEnter, AddressOf Me.OnStar3Leave
        AddHandler Me.OperaSlotO5.MouseLeave, AddressOf Me.OnStar3Enter
        AddHandler Me.TorchSlotT1.Click, AddressOf Me.ApplyRow1Star1
        AddHandler Me.TorchSlotT1.MouseEnter, AddressOf Me.LeaveGroupTwoStar1
        AddHandler Me.TorchSlotT1.MouseLeave, AddressOf Me.EnterGroupTwoStar1
        AddHandler Me.TorchSlotT2.Click, AddressOf Me.ApplyRow1Star2
        AddHandler Me.TorchSlotT2.MouseEnter, AddressOf Me.LeaveGroupTwoStar2
        AddHandler Me.TorchSlotT2.MouseLeave, AddressOf Me.EnterGroupTwoStar2
        AddHandler Me.TorchSlotT3.Click, AddressOf Me.ApplyRow1Star3
        AddHandler Me.TorchSlotT3.MouseEnter, AddressOf Me.LeaveGroupTwoStar3
        AddHandler Me.TorchSlotT3.MouseLeave, AddressOf Me.EnterGroupTwoStar3
        AddHandler Me.TorchSlotT4.Click, AddressOf Me.ApplyRow1Star4
        AddHandler Me.TorchSlotT4.MouseEnter, AddressOf Me.LeaveGroupTwoStar4
        AddHandler Me.TorchSlotT4.MouseLeave, AddressOf Me.EnterGroupTwoStar4
        AddHandler Me.TorchSlotT5.Click, AddressOf Me.ApplyRow1Star5
        AddHandler Me.TorchSlotT5.MouseEnter, AddressOf Me.LeaveGroupTwoStar5
        AddHandler Me.TorchSlotT5.MouseLeave, AddressOf Me.EnterGroupTwoStar5
        AddHandler Me.TorchSlotP1.Click, AddressOf Me.ApplyRow2Star1
        AddHandler Me.TorchSlotP1.MouseEnter, AddressOf Me.LeaveGroupThreeStar1
        AddHandler Me.TorchSlotP1.MouseLeave, AddressOf Me.EnterGroupThreeStar1
        AddHandler Me.TorchSlotP2.Click, AddressOf Me.ApplyRow2Star2
        AddHandler Me.TorchSlotP2.MouseEnter, AddressOf Me.LeaveGroupThreeStar2
        AddHandler Me.TorchSlotP2.MouseLeave, AddressOf Me.EnterGroupThreeStar2
        AddHandler Me.TorchSlotP3.Click, AddressOf Me.ApplyRow2Star3
        AddHandler Me.TorchSlotP3.MouseEnter, AddressOf Me.LeaveGroupThreeStar3
        AddHandler Me.TorchSlotP3.MouseLeave, AddressOf Me.EnterGroupThreeStar3
        AddHandler Me.TorchSlotP4.Click, AddressOf Me.ApplyRow2Star4
        AddHandler Me.TorchSlotP4.MouseEnter, AddressOf Me.LeaveGroupThreeStar4
        AddHandler Me.TorchSlotP4.MouseLeave, AddressOf Me.EnterGroupThreeStar4
        AddHandler Me.TorchSlotP5.Click, AddressOf Me.ApplyRow2Star5
        AddHandler Me.TorchSlotP5.MouseEnter, AddressOf Me.LeaveGroupThreeStar5
        AddHandler Me.TorchSlotP5.MouseLeave, AddressOf Me.EnablePrimaryHighlight
        AddHandler Me.TorchSlotA1.Click, AddressOf Me.ApplyPrimaryRatingOne
        AddHandler Me.TorchSlotA1.MouseEnter, AddressOf Me.ClearSecondaryHighlightA
        AddHandler Me.TorchSlotA1.MouseLeave, AddressOf Me.SetSecondaryHighlightA
        AddHandler Me.TorchSlotA2.Click, AddressOf Me.ApplyPrimaryRatingTwo
        AddHandler Me.TorchSlotA2.MouseEnter, AddressOf Me.ClearSecondaryHighlightB
        AddHandler Me.TorchSlotA2.MouseLeave, AddressOf Me.SetSecondaryHighlightB
        AddHandler Me.TorchSlotA3.Click, AddressOf Me.ApplyPrimaryRatingThree
        AddHandler Me.TorchSlotA3.MouseEnter, AddressOf Me.ClearSecondaryHighlightC
        AddHandler Me.TorchSlotA3.MouseLeave, AddressOf Me.SetSecondaryHighlightC
        AddHandler Me.TorchSlotA4.Click, AddressOf Me.ApplyPrimaryRatingFour
        AddHandler Me.TorchSlotA4.MouseEnter, AddressOf Me.ClearSecondaryHighlightD
        AddHandler Me.TorchSlotA4.MouseLeave, AddressOf Me.SetSecondaryHighlightD
        AddHandler Me.TorchSlotA5.Click, AddressOf Me.ApplyPrimaryRatingFive
        AddHandler Me.TorchSlotA5.MouseEnter, AddressOf Me.ClearSecondaryHighlightE
        AddHandler Me.TorchSlotA5.MouseLeave, AddressOf Me.SetSecondaryHighlightE
        AddHandler Me.TorchSlotO1.Click, AddressOf Me.ApplySecondaryRatingOne
        AddHandler Me.TorchSlotO1.MouseEnter, AddressOf Me.ClearTertiaryHighlightA
        AddHandler Me.TorchSlotO1.MouseLeave, AddressOf Me.SetTertiaryHighlightA
        AddHandler Me.TorchSlotO2.Click, AddressOf Me.ApplySecondaryRatingTwo
        AddHandler Me.TorchSlotO2.MouseEnter, AddressOf Me.ClearTertiaryHighlightB
        AddHandler Me.TorchSlotO2.MouseLeave, AddressOf Me.SetTertiaryHighlightB
        AddHandler Me.TorchSlotO3.Click, AddressOf Me.ApplySecondaryRatingThree
        AddHandler Me.TorchSlotO3.MouseEnter, AddressOf Me.ClearTertiaryHighlightC
        AddHandler Me.TorchSlotO3.MouseLeave, AddressOf Me.SetTertiaryHighlightC
        AddHandler Me.TorchSlotO4.Click, AddressOf Me.ApplySecondaryRatingFour
        AddHandler Me.TorchSlotO4.MouseEnter, AddressOf Me.ClearTertiaryHighlightD
        AddHandler Me.TorchSlotO4.MouseLeave, AddressOf Me.SetTertiaryHighlightD
        AddHandler Me.TorchSlotO5.Click, AddressOf Me.ApplySecondaryRatingFive
        AddHandler Me.TorchSlotO5.MouseEnter, AddressOf Me.ClearTertiaryHighlightE
        AddHandler Me.TorchSlotO5.MouseLeave, AddressOf Me.SetTertiaryHighlightE
        AddHandler Me.MaxthonSlotT1.Click, AddressOf Me.ApplyTertiaryRatingOne
        AddHandler Me.MaxthonSlotT1.MouseEnter, AddressOf Me.RowOneStar1Leave
        AddHandler Me.MaxthonSlotT1.MouseLeave, AddressOf Me.RowOneStar1Enter
        AddHandler Me.MaxthonSlotT2.Click, AddressOf Me.RowOneStar1Click
        AddHandler Me.MaxthonSlotT2.MouseEnter, AddressOf Me.RowOneStar2Leave
        AddHandler Me.MaxthonSlotT2.MouseLeave, AddressOf Me.RowOneStar2Enter
        AddHandler Me.MaxthonSlotT3.Click, AddressOf Me.RowOneStar2Click
        AddHandler Me.MaxthonSlotT3.MouseEnter, AddressOf Me.RowOneStar3Leave
        AddHandler Me.MaxthonSlotT3.MouseLeave, AddressOf Me.RowOneStar3Enter
        AddHandler Me.MaxthonSlotT4.Click, AddressOf Me.RowOneStar3Click
        AddHandler Me.MaxthonSlotT4.MouseEnter, AddressOf Me.RowOneStar4Leave
        AddHandler Me.MaxthonSlotT4.MouseLeave, AddressOf Me.RowOneStar4Enter
        AddHandler Me.MaxthonSlotT5.Click, AddressOf Me.RowOneStar4Click
        AddHandler Me.MaxthonSlotT5.MouseEnter, AddressOf Me.RowOneStar5Leave
        AddHandler Me.MaxthonSlotT5.MouseLeave, AddressOf Me.RowOneStar5Enter
        AddHandler Me.MaxthonSlotP1.Click, AddressOf Me.RowOneStar5Click
        AddHandler Me.MaxthonSlotP1.MouseEnter, AddressOf Me.RowTwoStar1Leave
        AddHandler Me.MaxthonSlotP1.MouseLeave, AddressOf Me.RowTwoStar1Enter
        AddHandler Me.MaxthonSlotP2.Click, AddressOf Me.RowTwoStar1Click
        AddHandler Me.MaxthonSlotP2.MouseEnter, AddressOf Me.RowTwoStar2Leave
        AddHandler Me.MaxthonSlotP2.MouseLeave, AddressOf Me.RowTwoStar2Enter
        AddHandler Me.MaxthonSlotP3.Click, AddressOf Me.RowTwoStar2Click
        AddHandler Me.MaxthonSlotP3.MouseEnter, AddressOf Me.RowTwoStar3Leave
        AddHandler Me.MaxthonSlotP3.MouseLeave, AddressOf Me.RowTwoStar3Enter
        AddHandler Me.MaxthonSlotP4.Click, AddressOf Me.RowTwoStar3Click
        AddHandler Me.MaxthonSlotP4.MouseEnter, AddressOf Me.RowTwoStar4Leave
        AddHandler Me.MaxthonSlotP4.MouseLeave, AddressOf Me.RowTwoStar4Enter
        AddHandler Me.MaxthonSlotP5.Click, AddressOf Me.RowTwoStar4Click
        AddHandler Me.MaxthonSlotP5.MouseEnter, AddressOf Me.RowTwoStar5Leave
        AddHandler Me.MaxthonSlotP5.MouseLeave, AddressOf Me.RowTwoStar5Enter
        AddHandler Me.MaxthonSlotA1.Click, AddressOf Me.RowTwoStar5Click
        AddHandler Me.MaxthonSlotA1.MouseEnter, AddressOf Me.RowThreeStar1Leave
        AddHandler Me.MaxthonSlotA1.MouseLeave, AddressOf Me.OnFirstGroupPointerEntered
        AddHandler Me.MaxthonSlotA2.Click, AddressOf Me.RefreshFirstGroupRatingA
        AddHandler Me.MaxthonSlotA2.MouseEnter, AddressOf Me.OnFirstGroupPointerLeft
        AddHandler Me.MaxthonSlotA2.MouseLeave, AddressOf Me.OnFirstGroupPointerEnteredB
        AddHandler Me.MaxthonSlotA3.Click, AddressOf Me.RefreshFirstGroupRatingB
        AddHandler Me.MaxthonSlotA3.MouseEnter, AddressOf Me.OnFirstGroupPointerLeftB
        AddHandler Me.MaxthonSlotA3.MouseLeave, AddressOf Me.OnFirstGroupPointerEnteredC
        AddHandler Me.MaxthonSlotA4.Click, AddressOf Me.RefreshFirstGroupRatingC
        AddHandler Me.MaxthonSlotA4.MouseEnter, AddressOf Me.OnFirstGroupPointerLeftC
        AddHandler Me.MaxthonSlotA4.MouseLeave, AddressOf Me.OnFirstGroupPointerEnteredD
        AddHandler Me.MaxthonSlotA5.Click, AddressOf Me.RefreshFirstGroupRatingD
        AddHandler Me.MaxthonSlotA5.MouseEnter, AddressOf Me.OnFirstGroupPointerLeftD
        AddHandler Me.MaxthonSlotA5.MouseLeave, AddressOf Me.OnFirstGroupPointerEnteredE
        AddHandler Me.MaxthonSlotO1.Click, AddressOf Me.RefreshFirstGroupRatingE
        AddHandler Me.MaxthonSlotO1.MouseEnter, AddressOf Me.OnSecondGroupPointerLeft
        AddHandler Me.MaxthonSlotO1.MouseLeave, AddressOf Me.OnSecondGroupPointerEntered
        AddHandler Me.MaxthonSlotO2.Click, AddressOf Me.RefreshSecondGroupRatingA
        AddHandler Me.MaxthonSlotO2.MouseEnter, AddressOf Me.OnSecondGroupPointerLeftB
        AddHandler Me.MaxthonSlotO2.MouseLeave, AddressOf Me.OnSecondGroupPointerEnteredB
        AddHandler Me.MaxthonSlotO3.Click, AddressOf Me.RefreshSecondGroupRatingB
        AddHandler Me.MaxthonSlotO3.MouseEnter, AddressOf Me.OnSecondGroupPointerLeftC
        AddHandler Me.MaxthonSlotO3.MouseLeave, AddressOf Me.OnSecondGroupPointerEnteredC
        AddHandler Me.MaxthonSlotO4.Click, AddressOf Me.RefreshSecondGroupRatingC
        AddHandler Me.MaxthonSlotO4.MouseEnter, AddressOf Me.OnSecondGroupPointerLeftD
        AddHandler Me.MaxthonSlotO4.MouseLeave, AddressOf Me.OnSecondGroupPointerEnteredD
        AddHandler Me.MaxthonSlotO5.Click, AddressOf Me.RefreshSecondGroupRatingD
        AddHandler Me.MaxthonSlotO5.MouseEnter, AddressOf Me.OnSecondGroupPointerLeftE
        AddHandler Me.MaxthonSlotO5.MouseLeave, AddressOf Me.OnSecondGroupPointerEnteredE
        AddHandler Me.ChromeSlotT1.Click, AddressOf Me.RefreshSecondGroupRatingE
        AddHandler Me.ChromeSlotT1.MouseEnter, AddressOf Me.OnThirdGroupPointerLeft
        AddHandler Me.ChromeSlotT1.MouseLeave, AddressOf Me.OnThirdGroupPointerEntered
        AddHandler Me.ChromeSlotT2.Click, AddressOf Me.RefreshThirdGroupRating
        AddHandler Me.ChromeSlotT2.MouseEnter, AddressOf Me.ResetRow1Stars
        AddHandler Me.ChromeSlotT2.MouseLeave, AddressOf Me.SetRow1Flag
        AddHandler Me.ChromeSlotT3.Click, AddressOf Me.RateRow1Star3
        AddHandler Me.ChromeSlotT3.MouseEnter, AddressOf Me.ResetRow1Partial
        AddHandler Me.ChromeSlotT3.MouseLeave, AddressOf Me.SetRow1Partial
        AddHandler Me.ChromeSlotT4.Click, AddressOf Me.RateRow1Star4
        AddHandler Me.ChromeSlotT4.MouseEnter, AddressOf Me.ResetRow1Hovered
        AddHandler Me.ChromeSlotT4.MouseLeave, AddressOf Me.SetRow1Hovered
        AddHandler Me.ChromeSlotT5.Click, AddressOf Me.RateRow1Star5
        AddHandler Me.ChromeSlotT5.MouseEnter, AddressOf Me.ResetRow1Full
        AddHandler Me.ChromeSlotT5.MouseLeave, AddressOf Me.SetRow1Full
        AddHandler Me.ChromeSlotP1.Click, AddressOf Me.RateRow2Star1
        AddHandler Me.ChromeSlotP1.MouseEnter, AddressOf Me.ResetRow2Stars
        AddHandler Me.ChromeSlotP1.MouseLeave, AddressOf Me.SetRow2Flag
        AddHandler Me.ChromeSlotP2.Click, AddressOf Me.RateRow2Star2
        AddHandler Me.ChromeSlotP2.MouseEnter, AddressOf Me.ResetRow2Partial
        AddHandler Me.ChromeSlotP2.MouseLeave, AddressOf Me.SetRow2Partial
        AddHandler Me.ChromeSlotP3.Click, AddressOf Me.RateRow2Star3
        AddHandler Me.ChromeSlotP3.MouseEnter, AddressOf Me.ResetRow2Alt
        AddHandler Me.ChromeSlotP3.MouseLeave, AddressOf Me.SetRow2Alt
        AddHandler Me.ChromeSlotP4.Click, AddressOf Me.RateRow2Star4
        AddHandler Me.ChromeSlotP4.MouseEnter, AddressOf Me.ResetRow2Hovered
        AddHandler Me.ChromeSlotP4.MouseLeave, AddressOf Me.SetRow2Hovered
        AddHandler Me.ChromeSlotP5.Click, AddressOf Me.RateRow2Star5
        AddHandler Me.ChromeSlotP5.MouseEnter, AddressOf Me.ResetRow2Full
        AddHandler Me.ChromeSlotP5.MouseLeave, AddressOf Me.SetRow2Full
        AddHandler Me.ChromeSlotA1.Click, AddressOf Me.RateRow3Star1
        AddHandler Me.ChromeSlotA1.MouseEnter, AddressOf Me.ResetRow3Stars
        AddHandler Me.ChromeSlotA1.MouseLeave, AddressOf Me.SetRow3Flag
        AddHandler Me.ChromeSlotA2.Click, AddressOf Me.RateRow3Star2
        AddHandler Me.ChromeSlotA2.MouseEnter, AddressOf Me.ResetRow3Partial
        AddHandler Me.ChromeSlotA2.MouseLeave, AddressOf Me.FirstStarEnter
        AddHandler Me.ChromeSlotA3.Click, AddressOf Me.SelectRating3x3
        AddHandler Me.ChromeSlotA3.MouseEnter, AddressOf Me.FirstStarLeave
        AddHandler Me.ChromeSlotA3.MouseLeave, AddressOf Me.FirstStarEnterMark
        AddHandler Me.ChromeSlotA4.Click, AddressOf Me.SelectRating3x4
        AddHandler Me.ChromeSlotA4.MouseEnter, AddressOf Me.FirstStarLeaveMark
        AddHandler Me.ChromeSlotA4.MouseLeave, AddressOf Me.FirstStarEnterAlt
        AddHandler Me.ChromeSlotA5.Click, AddressOf Me.SelectRating3x5
        AddHandler Me.ChromeSlotA5.MouseEnter, AddressOf Me.FirstStarLeaveAlt
        AddHandler Me.ChromeSlotA5.MouseLeave, AddressOf Me.FirstStarEnterBase
        AddHandler Me.ChromeSlotO1.Click, AddressOf Me.SelectRating4x1
        AddHandler Me.ChromeSlotO1.MouseEnter, AddressOf Me.SecondStarLeave
        AddHandler Me.ChromeSlotO1.MouseLeave, AddressOf Me.SecondStarEnter
        AddHandler Me.ChromeSlotO2.Click, AddressOf Me.SelectRating4x2
        AddHandler Me.ChromeSlotO2.MouseEnter, AddressOf Me.SecondStarLeaveHover
        AddHandler Me.ChromeSlotO2.MouseLeave, AddressOf Me.SecondStarEnterHover
        AddHandler Me.ChromeSlotO3.Click, AddressOf Me.SelectRating4x3
        AddHandler Me.ChromeSlotO3.MouseEnter, AddressOf Me.SecondStarLeaveOver
        AddHandler Me.ChromeSlotO3.MouseLeave, AddressOf Me.SecondStarEnterOver
        AddHandler Me.ChromeSlotO4.Click, AddressOf Me.SelectRating4x4
        AddHandler Me.ChromeSlotO4.MouseEnter, AddressOf Me.SecondStarLeaveHighlight
        AddHandler Me.ChromeSlotO4.MouseLeave, AddressOf Me.SecondStarEnterHighlight
        AddHandler Me.ChromeSlotO5.Click, AddressOf Me.SelectRating4x5
        AddHandler Me.ChromeSlotO5.MouseEnter, AddressOf Me.SecondStarLeaveFocus
        AddHandler Me.ChromeSlotO5.MouseLeave, AddressOf Me.SecondStarEnterFocus
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
