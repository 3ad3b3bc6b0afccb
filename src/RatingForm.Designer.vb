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
    Private _ffoxRedrawP As Boolean
    Private _ffoxRedrawA As Boolean
    Private _ffoxRedrawO As Boolean
    Private _ffoxRedrawT As Boolean
    Private _operaRedrawP As Boolean
    Private _operaRedrawA As Boolean
    Private _operaRedrawO As Boolean
    Private _operaRedrawT As Boolean
    Private _ieRedrawP As Boolean
    Private _ieRedrawA As Boolean
    Private _ieRedrawO As Boolean
    Private _ieRedrawT As Boolean
    Private _torchRedrawP As Boolean
    Private _torchRedrawA As Boolean
    Private _torchRedrawO As Boolean
    Private _torchRedrawT As Boolean
    Private _maxthonRedrawP As Boolean
    Private _maxthonRedrawA As Boolean
    Private _maxthonRedrawO As Boolean
    Private _maxthonRedrawT As Boolean
    Private _chromeRedrawP As Boolean
    Private _chromeRedrawA As Boolean
    Private _chromeRedrawO As Boolean
    Private _chromeRedrawT As Boolean
    Private _ffoxScoreP As Integer
    Private _ffoxScoreA As Integer
    Private _ffoxScoreO As Integer
    Private _ffoxAverage As Integer
    Private _ffoxScoreT As Integer
    Private _operaScoreP As Integer
    Private _operaScoreA As Integer
    Private _operaScoreO As Integer
    Private _operaAverage As Integer
    Private _operaScoreT As Integer
    Private _ieScoreP As Integer
    Private _ieScoreA As Integer
    Private _ieScoreO As Integer
    Private _ieAverage As Integer
    Private _ieScoreT As Integer
    Private _torchScoreP As Integer
    Private _torchScoreA As Integer
    Private _torchScoreO As Integer
    Private _torchAverage As Integer
    Private _torchScoreT As Integer
    Private _maxthonScoreP As Integer
    Private _maxthonScoreA As Integer
    Private _maxthonScoreO As Integer
    Private _maxthonAverage As Integer
    Private _maxthonScoreT As Integer
    Private _chromeScoreP As Integer
    Private _chromeScoreA As Integer
    Private _chromeScoreO As Integer
    Private _chromeAverage As Integer
    Private _chromeScoreT As Integer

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
        AddHandler Me.RateRefreshTimer.Tick, AddressOf Me.RateRefreshTimer_Tick
        AddHandler Me.FfoxSlotT1.Click, AddressOf Me.FfoxSlotT1_Click
        AddHandler Me.FfoxSlotT1.MouseEnter, AddressOf Me.FfoxSlotT1_MouseEnter
        AddHandler Me.FfoxSlotT1.MouseLeave, AddressOf Me.FfoxRowT_MouseLeave
        AddHandler Me.FfoxSlotT2.Click, AddressOf Me.FfoxSlotT2_Click
        AddHandler Me.FfoxSlotT2.MouseEnter, AddressOf Me.FfoxSlotT2_MouseEnter
        AddHandler Me.FfoxSlotT2.MouseLeave, AddressOf Me.FfoxRowT_MouseLeave
        AddHandler Me.FfoxSlotT3.Click, AddressOf Me.FfoxSlotT3_Click
        AddHandler Me.FfoxSlotT3.MouseEnter, AddressOf Me.FfoxSlotT3_MouseEnter
        AddHandler Me.FfoxSlotT3.MouseLeave, AddressOf Me.FfoxRowT_MouseLeave
        AddHandler Me.FfoxSlotT4.Click, AddressOf Me.FfoxSlotT4_Click
        AddHandler Me.FfoxSlotT4.MouseEnter, AddressOf Me.FfoxSlotT4_MouseEnter
        AddHandler Me.FfoxSlotT4.MouseLeave, AddressOf Me.FfoxRowT_MouseLeave
        AddHandler Me.FfoxSlotT5.Click, AddressOf Me.FfoxSlotT5_Click
        AddHandler Me.FfoxSlotT5.MouseEnter, AddressOf Me.FfoxSlotT5_MouseEnter
        AddHandler Me.FfoxSlotT5.MouseLeave, AddressOf Me.FfoxRowT_MouseLeave
        AddHandler Me.FfoxSlotP1.Click, AddressOf Me.FfoxSlotP1_Click
        AddHandler Me.FfoxSlotP1.MouseEnter, AddressOf Me.FfoxSlotP1_MouseEnter
        AddHandler Me.FfoxSlotP1.MouseLeave, AddressOf Me.FfoxRowP_MouseLeave
        AddHandler Me.FfoxSlotP2.Click, AddressOf Me.FfoxSlotP2_Click
        AddHandler Me.FfoxSlotP2.MouseEnter, AddressOf Me.FfoxSlotP2_MouseEnter
        AddHandler Me.FfoxSlotP2.MouseLeave, AddressOf Me.FfoxRowP_MouseLeave
        AddHandler Me.FfoxSlotP3.Click, AddressOf Me.FfoxSlotP3_Click
        AddHandler Me.FfoxSlotP3.MouseEnter, AddressOf Me.FfoxSlotP3_MouseEnter
        AddHandler Me.FfoxSlotP3.MouseLeave, AddressOf Me.FfoxRowP_MouseLeave
        AddHandler Me.FfoxSlotP4.Click, AddressOf Me.FfoxSlotP4_Click
        AddHandler Me.FfoxSlotP4.MouseEnter, AddressOf Me.FfoxSlotP4_MouseEnter
        AddHandler Me.FfoxSlotP4.MouseLeave, AddressOf Me.FfoxRowP_MouseLeave
        AddHandler Me.FfoxSlotP5.Click, AddressOf Me.FfoxSlotP5_Click
        AddHandler Me.FfoxSlotP5.MouseEnter, AddressOf Me.FfoxSlotP5_MouseEnter
        AddHandler Me.FfoxSlotP5.MouseLeave, AddressOf Me.FfoxRowP_MouseLeave
        AddHandler Me.FfoxSlotA1.Click, AddressOf Me.FfoxSlotA1_Click
        AddHandler Me.FfoxSlotA1.MouseEnter, AddressOf Me.FfoxSlotA1_MouseEnter
        AddHandler Me.FfoxSlotA1.MouseLeave, AddressOf Me.FfoxSlotA1_MouseLeave
        AddHandler Me.FfoxSlotA2.Click, AddressOf Me.FfoxSlotA2_Click
        AddHandler Me.FfoxSlotA2.MouseEnter, AddressOf Me.FfoxSlotA2_MouseEnter
        AddHandler Me.FfoxSlotA2.MouseLeave, AddressOf Me.FfoxSlotA2_MouseLeave
        AddHandler Me.FfoxSlotA3.Click, AddressOf Me.FfoxSlotA3_Click
        AddHandler Me.FfoxSlotA3.MouseEnter, AddressOf Me.FfoxSlotA3_MouseEnter
        AddHandler Me.FfoxSlotA3.MouseLeave, AddressOf Me.FfoxSlotA3_MouseLeave
        AddHandler Me.FfoxSlotA4.Click, AddressOf Me.FfoxSlotA4_Click
        AddHandler Me.FfoxSlotA4.MouseEnter, AddressOf Me.FfoxSlotA4_MouseEnter
        AddHandler Me.FfoxSlotA4.MouseLeave, AddressOf Me.FfoxSlotA4_MouseLeave
        AddHandler Me.FfoxSlotA5.Click, AddressOf Me.FfoxSlotA5_Click
        AddHandler Me.FfoxSlotA5.MouseEnter, AddressOf Me.FfoxSlotA5_MouseEnter
        AddHandler Me.FfoxSlotA5.MouseLeave, AddressOf Me.FfoxSlotA5_MouseLeave
        AddHandler Me.FfoxSlotO1.Click, AddressOf Me.FfoxSlotO1_Click
        AddHandler Me.FfoxSlotO1.MouseEnter, AddressOf Me.FfoxSlotO1_MouseEnter
        AddHandler Me.FfoxSlotO1.MouseLeave, AddressOf Me.FfoxSlotO1_MouseLeave
        AddHandler Me.FfoxSlotO2.Click, AddressOf Me.FfoxSlotO2_Click
        AddHandler Me.FfoxSlotO2.MouseEnter, AddressOf Me.FfoxSlotO2_MouseEnter
        AddHandler Me.FfoxSlotO2.MouseLeave, AddressOf Me.FfoxSlotO2_MouseLeave
        AddHandler Me.FfoxSlotO3.Click, AddressOf Me.FfoxSlotO3_Click
        AddHandler Me.FfoxSlotO3.MouseEnter, AddressOf Me.FfoxSlotO3_MouseEnter
        AddHandler Me.FfoxSlotO3.MouseLeave, AddressOf Me.FfoxSlotO3_MouseLeave
        AddHandler Me.FfoxSlotO4.Click, AddressOf Me.FfoxSlotO4_Click
        AddHandler Me.FfoxSlotO4.MouseEnter, AddressOf Me.FfoxSlotO4_MouseEnter
        AddHandler Me.FfoxSlotO4.MouseLeave, AddressOf Me.FfoxSlotO4_MouseLeave
        AddHandler Me.FfoxSlotO5.Click, AddressOf Me.FfoxSlotO5_Click
        AddHandler Me.FfoxSlotO5.MouseEnter, AddressOf Me.FfoxSlotO5_MouseEnter
        AddHandler Me.FfoxSlotO5.MouseLeave, AddressOf Me.FfoxSlotO5_MouseLeave
        AddHandler Me.IeSlotT1.Click, AddressOf Me.IeSlotT1_Click
        AddHandler Me.IeSlotT1.MouseEnter, AddressOf Me.IeSlotT1_MouseEnter
        AddHandler Me.IeSlotT1.MouseLeave, AddressOf Me.IeSlotT1_MouseLeave
        AddHandler Me.IeSlotT2.Click, AddressOf Me.IeSlotT2_Click
        AddHandler Me.IeSlotT2.MouseEnter, AddressOf Me.IeSlotT2_MouseEnter
        AddHandler Me.IeSlotT2.MouseLeave, AddressOf Me.IeSlotT2_MouseLeave
        AddHandler Me.IeSlotT3.Click, AddressOf Me.IeSlotT3_Click
        AddHandler Me.IeSlotT3.MouseEnter, AddressOf Me.IeSlotT3_MouseEnter
        AddHandler Me.IeSlotT3.MouseLeave, AddressOf Me.IeSlotT3_MouseLeave
        AddHandler Me.IeSlotT4.Click, AddressOf Me.IeSlotT4_Click
        AddHandler Me.IeSlotT4.MouseEnter, AddressOf Me.IeSlotT4_MouseEnter
        AddHandler Me.IeSlotT4.MouseLeave, AddressOf Me.IeSlotT4_MouseLeave
        AddHandler Me.IeSlotT5.Click, AddressOf Me.IeSlotT5_Click
        AddHandler Me.IeSlotT5.MouseEnter, AddressOf Me.IeSlotT5_MouseEnter
        AddHandler Me.IeSlotT5.MouseLeave, AddressOf Me.IeSlotT5_MouseLeave
        AddHandler Me.IeSlotP1.Click, AddressOf Me.IeSlotP1_Click
        AddHandler Me.IeSlotP1.MouseEnter, AddressOf Me.IeSlotP1_MouseEnter
        AddHandler Me.IeSlotP1.MouseLeave, AddressOf Me.IeSlotP1_MouseLeave
        AddHandler Me.IeSlotP2.Click, AddressOf Me.IeSlotP2_Click
        AddHandler Me.IeSlotP2.MouseEnter, AddressOf Me.IeSlotP2_MouseEnter
        AddHandler Me.IeSlotP2.MouseLeave, AddressOf Me.IeSlotP2_MouseLeave
        AddHandler Me.IeSlotP3.Click, AddressOf Me.IeSlotP3_Click
        AddHandler Me.IeSlotP3.MouseEnter, AddressOf Me.IeSlotP3_MouseEnter
        AddHandler Me.IeSlotP3.MouseLeave, AddressOf Me.IeSlotP3_MouseLeave
        AddHandler Me.IeSlotP4.Click, AddressOf Me.IeSlotP4_Click
        AddHandler Me.IeSlotP4.MouseEnter, AddressOf Me.IeSlotP4_MouseEnter
        AddHandler Me.IeSlotP4.MouseLeave, AddressOf Me.IeSlotP4_MouseLeave
        AddHandler Me.IeSlotP5.Click, AddressOf Me.IeSlotP5_Click
        AddHandler Me.IeSlotP5.MouseEnter, AddressOf Me.IeSlotP5_MouseEnter
        AddHandler Me.IeSlotP5.MouseLeave, AddressOf Me.IeSlotP5_MouseLeave
        AddHandler Me.IeSlotA1.Click, AddressOf Me.IeSlotA1_Click
        AddHandler Me.IeSlotA1.MouseEnter, AddressOf Me.IeSlotA1_MouseEnter
        AddHandler Me.IeSlotA1.MouseLeave, AddressOf Me.IeSlotA1_MouseLeave
        AddHandler Me.IeSlotA2.Click, AddressOf Me.IeSlotA2_Click
        AddHandler Me.IeSlotA2.MouseEnter, AddressOf Me.IeSlotA2_MouseEnter
        AddHandler Me.IeSlotA2.MouseLeave, AddressOf Me.IeSlotA2_MouseLeave
        AddHandler Me.IeSlotA3.Click, AddressOf Me.IeSlotA3_Click
        AddHandler Me.IeSlotA3.MouseEnter, AddressOf Me.IeSlotA3_MouseEnter
        AddHandler Me.IeSlotA3.MouseLeave, AddressOf Me.IeSlotA3_MouseLeave
        AddHandler Me.IeSlotA4.Click, AddressOf Me.IeSlotA4_Click
        AddHandler Me.IeSlotA4.MouseEnter, AddressOf Me.IeSlotA4_MouseEnter
        AddHandler Me.IeSlotA4.MouseLeave, AddressOf Me.IeSlotA4_MouseLeave
        AddHandler Me.IeSlotA5.Click, AddressOf Me.IeSlotA5_Click
        AddHandler Me.IeSlotA5.MouseEnter, AddressOf Me.IeSlotA5_MouseEnter
        AddHandler Me.IeSlotA5.MouseLeave, AddressOf Me.IeSlotA5_MouseLeave
        AddHandler Me.IeSlotO1.Click, AddressOf Me.IeSlotO1_Click
        AddHandler Me.IeSlotO1.MouseEnter, AddressOf Me.IeSlotO1_MouseEnter
        AddHandler Me.IeSlotO1.MouseLeave, AddressOf Me.IeRowO_MouseLeave
        AddHandler Me.IeSlotO2.Click, AddressOf Me.IeSlotO2_Click
        AddHandler Me.IeSlotO2.MouseEnter, AddressOf Me.IeSlotO2_MouseEnter
        AddHandler Me.IeSlotO2.MouseLeave, AddressOf Me.IeSlotO2_MouseLeave
        AddHandler Me.IeSlotO3.Click, AddressOf Me.IeSlotO3_Click
        AddHandler Me.IeSlotO3.MouseEnter, AddressOf Me.IeSlotO3_MouseEnter
        AddHandler Me.IeSlotO3.MouseLeave, AddressOf Me.IeSlotO3_MouseLeave
        AddHandler Me.IeSlotO4.Click, AddressOf Me.IeSlotO4_Click
        AddHandler Me.IeSlotO4.MouseEnter, AddressOf Me.IeSlotO4_MouseEnter
        AddHandler Me.IeSlotO4.MouseLeave, AddressOf Me.IeRowO_MouseLeave
        AddHandler Me.IeSlotO5.Click, AddressOf Me.IeSlotO5_Click
        AddHandler Me.IeSlotO5.MouseEnter, AddressOf Me.IeSlotO5_MouseEnter
        AddHandler Me.IeSlotO5.MouseLeave, AddressOf Me.IeRowO_MouseLeave
        AddHandler Me.OperaSlotT1.Click, AddressOf Me.OperaSlotT1_Click
        AddHandler Me.OperaSlotT1.MouseEnter, AddressOf Me.OperaSlotT1_MouseEnter
        AddHandler Me.OperaSlotT1.MouseLeave, AddressOf Me.OperaSlotT1_MouseLeave
        AddHandler Me.OperaSlotT2.Click, AddressOf Me.OperaSlotT2_Click
        AddHandler Me.OperaSlotT2.MouseEnter, AddressOf Me.OperaSlotT2_MouseEnter
        AddHandler Me.OperaSlotT2.MouseLeave, AddressOf Me.OperaSlotT2_MouseLeave
        AddHandler Me.OperaSlotT3.Click, AddressOf Me.OperaSlotT3_Click
        AddHandler Me.OperaSlotT3.MouseEnter, AddressOf Me.OperaSlotT3_MouseEnter
        AddHandler Me.OperaSlotT3.MouseLeave, AddressOf Me.OperaSlotT3_MouseLeave
        AddHandler Me.OperaSlotT4.Click, AddressOf Me.OperaSlotT4_Click
        AddHandler Me.OperaSlotT4.MouseEnter, AddressOf Me.OperaSlotT4_MouseEnter
        AddHandler Me.OperaSlotT4.MouseLeave, AddressOf Me.OperaSlotT4_MouseLeave
        AddHandler Me.OperaSlotT5.Click, AddressOf Me.OperaSlotT5_Click
        AddHandler Me.OperaSlotT5.MouseEnter, AddressOf Me.OperaSlotT5_MouseEnter
        AddHandler Me.OperaSlotT5.MouseLeave, AddressOf Me.OperaSlotT5_MouseLeave
        AddHandler Me.OperaSlotP1.Click, AddressOf Me.OperaSlotP1_Click
        AddHandler Me.OperaSlotP1.MouseEnter, AddressOf Me.OperaSlotP1_MouseEnter
        AddHandler Me.OperaSlotP1.MouseLeave, AddressOf Me.OperaSlotP1_MouseLeave
        AddHandler Me.OperaSlotP2.Click, AddressOf Me.OperaSlotP2_Click
        AddHandler Me.OperaSlotP2.MouseEnter, AddressOf Me.OperaSlotP2_MouseEnter
        AddHandler Me.OperaSlotP2.MouseLeave, AddressOf Me.OperaSlotP2_MouseLeave
        AddHandler Me.OperaSlotP3.Click, AddressOf Me.OperaSlotP3_Click
        AddHandler Me.OperaSlotP3.MouseEnter, AddressOf Me.OperaSlotP3_MouseEnter
        AddHandler Me.OperaSlotP3.MouseLeave, AddressOf Me.OperaSlotP3_MouseLeave
        AddHandler Me.OperaSlotP4.Click, AddressOf Me.OperaSlotP4_Click
        AddHandler Me.OperaSlotP4.MouseEnter, AddressOf Me.OperaSlotP4_MouseEnter
        AddHandler Me.OperaSlotP4.MouseLeave, AddressOf Me.OperaSlotP4_MouseLeave
        AddHandler Me.OperaSlotP5.Click, AddressOf Me.OperaSlotP5_Click
        AddHandler Me.OperaSlotP5.MouseEnter, AddressOf Me.OperaSlotP5_MouseEnter
        AddHandler Me.OperaSlotP5.MouseLeave, AddressOf Me.OperaSlotP5_MouseLeave
        AddHandler Me.OperaSlotA1.Click, AddressOf Me.OperaSlotA1_Click
        AddHandler Me.OperaSlotA1.MouseEnter, AddressOf Me.OperaSlotA1_MouseEnter
        AddHandler Me.OperaSlotA1.MouseLeave, AddressOf Me.OperaSlotA1_MouseLeave
        AddHandler Me.OperaSlotA2.Click, AddressOf Me.OperaSlotA2_Click
        AddHandler Me.OperaSlotA2.MouseEnter, AddressOf Me.OperaSlotA2_MouseEnter
        AddHandler Me.OperaSlotA2.MouseLeave, AddressOf Me.OperaSlotA2_MouseLeave
        AddHandler Me.OperaSlotA3.Click, AddressOf Me.OperaSlotA3_Click
        AddHandler Me.OperaSlotA3.MouseEnter, AddressOf Me.OperaSlotA3_MouseEnter
        AddHandler Me.OperaSlotA3.MouseLeave, AddressOf Me.OperaSlotA3_MouseLeave
        AddHandler Me.OperaSlotA4.Click, AddressOf Me.OperaSlotA4_Click
        AddHandler Me.OperaSlotA4.MouseEnter, AddressOf Me.OperaSlotA4_MouseEnter
        AddHandler Me.OperaSlotA4.MouseLeave, AddressOf Me.OperaSlotA4_MouseLeave
        AddHandler Me.OperaSlotA5.Click, AddressOf Me.OperaSlotA5_Click
        AddHandler Me.OperaSlotA5.MouseEnter, AddressOf Me.OperaSlotA5_MouseEnter
        AddHandler Me.OperaSlotA5.MouseLeave, AddressOf Me.OperaSlotA5_MouseLeave
        AddHandler Me.OperaSlotO1.Click, AddressOf Me.OperaSlotO1_Click
        AddHandler Me.OperaSlotO1.MouseEnter, AddressOf Me.OperaSlotO1_MouseEnter
        AddHandler Me.OperaSlotO1.MouseLeave, AddressOf Me.OperaSlotO1_MouseLeave
        AddHandler Me.OperaSlotO2.Click, AddressOf Me.OperaSlotO2_Click
        AddHandler Me.OperaSlotO2.MouseEnter, AddressOf Me.OperaSlotO2_MouseEnter
        AddHandler Me.OperaSlotO2.MouseLeave, AddressOf Me.OperaSlotO2_MouseLeave
        AddHandler Me.OperaSlotO3.Click, AddressOf Me.OperaSlotO3_Click
        AddHandler Me.OperaSlotO3.MouseEnter, AddressOf Me.OperaSlotO3_MouseEnter
        AddHandler Me.OperaSlotO3.MouseLeave, AddressOf Me.OperaSlotO3_MouseLeave
        AddHandler Me.OperaSlotO4.Click, AddressOf Me.OperaSlotO4_Click
        AddHandler Me.OperaSlotO4.MouseEnter, AddressOf Me.OperaSlotO4_MouseEnter
        AddHandler Me.OperaSlotO4.MouseLeave, AddressOf Me.OperaSlotO4_MouseLeave
        AddHandler Me.OperaSlotO5.Click, AddressOf Me.OperaSlotO5_Click
        AddHandler Me.OperaSlotO5.MouseEnter, AddressOf Me.OperaSlotO5_MouseEnter
        AddHandler Me.OperaSlotO5.MouseLeave, AddressOf Me.OperaSlotO5_MouseLeave
        AddHandler Me.TorchSlotT1.Click, AddressOf Me.TorchSlotT1_Click
        AddHandler Me.TorchSlotT1.MouseEnter, AddressOf Me.TorchSlotT1_MouseEnter
        AddHandler Me.TorchSlotT1.MouseLeave, AddressOf Me.TorchSlotT1_MouseLeave
        AddHandler Me.TorchSlotT2.Click, AddressOf Me.TorchSlotT2_Click
        AddHandler Me.TorchSlotT2.MouseEnter, AddressOf Me.TorchSlotT2_MouseEnter
        AddHandler Me.TorchSlotT2.MouseLeave, AddressOf Me.TorchSlotT2_MouseLeave
        AddHandler Me.TorchSlotT3.Click, AddressOf Me.TorchSlotT3_Click
        AddHandler Me.TorchSlotT3.MouseEnter, AddressOf Me.TorchSlotT3_MouseEnter
        AddHandler Me.TorchSlotT3.MouseLeave, AddressOf Me.TorchSlotT3_MouseLeave
        AddHandler Me.TorchSlotT4.Click, AddressOf Me.TorchSlotT4_Click
        AddHandler Me.TorchSlotT4.MouseEnter, AddressOf Me.TorchSlotT4_MouseEnter
        AddHandler Me.TorchSlotT4.MouseLeave, AddressOf Me.TorchSlotT4_MouseLeave
        AddHandler Me.TorchSlotT5.Click, AddressOf Me.TorchSlotT5_Click
        AddHandler Me.TorchSlotT5.MouseEnter, AddressOf Me.TorchSlotT5_MouseEnter
        AddHandler Me.TorchSlotT5.MouseLeave, AddressOf Me.TorchSlotT5_MouseLeave
        AddHandler Me.TorchSlotP1.Click, AddressOf Me.TorchSlotP1_Click
        AddHandler Me.TorchSlotP1.MouseEnter, AddressOf Me.TorchSlotP1_MouseEnter
        AddHandler Me.TorchSlotP1.MouseLeave, AddressOf Me.TorchSlotP1_MouseLeave
        AddHandler Me.TorchSlotP2.Click, AddressOf Me.TorchSlotP2_Click
        AddHandler Me.TorchSlotP2.MouseEnter, AddressOf Me.TorchSlotP2_MouseEnter
        AddHandler Me.TorchSlotP2.MouseLeave, AddressOf Me.TorchSlotP2_MouseLeave
        AddHandler Me.TorchSlotP3.Click, AddressOf Me.TorchSlotP3_Click
        AddHandler Me.TorchSlotP3.MouseEnter, AddressOf Me.TorchSlotP3_MouseEnter
        AddHandler Me.TorchSlotP3.MouseLeave, AddressOf Me.TorchSlotP3_MouseLeave
        AddHandler Me.TorchSlotP4.Click, AddressOf Me.TorchSlotP4_Click
        AddHandler Me.TorchSlotP4.MouseEnter, AddressOf Me.TorchSlotP4_MouseEnter
        AddHandler Me.TorchSlotP4.MouseLeave, AddressOf Me.TorchSlotP4_MouseLeave
        AddHandler Me.TorchSlotP5.Click, AddressOf Me.TorchSlotP5_Click
        AddHandler Me.TorchSlotP5.MouseEnter, AddressOf Me.TorchSlotP5_MouseEnter
        AddHandler Me.TorchSlotP5.MouseLeave, AddressOf Me.TorchSlotP5_MouseLeave
        AddHandler Me.TorchSlotA1.Click, AddressOf Me.TorchSlotA1_Click
        AddHandler Me.TorchSlotA1.MouseEnter, AddressOf Me.TorchSlotA1_MouseEnter
        AddHandler Me.TorchSlotA1.MouseLeave, AddressOf Me.TorchSlotA1_MouseLeave
        AddHandler Me.TorchSlotA2.Click, AddressOf Me.TorchSlotA2_Click
        AddHandler Me.TorchSlotA2.MouseEnter, AddressOf Me.TorchSlotA2_MouseEnter
        AddHandler Me.TorchSlotA2.MouseLeave, AddressOf Me.TorchSlotA2_MouseLeave
        AddHandler Me.TorchSlotA3.Click, AddressOf Me.TorchSlotA3_Click
        AddHandler Me.TorchSlotA3.MouseEnter, AddressOf Me.TorchSlotA3_MouseEnter
        AddHandler Me.TorchSlotA3.MouseLeave, AddressOf Me.TorchSlotA3_MouseLeave
        AddHandler Me.TorchSlotA4.Click, AddressOf Me.TorchSlotA4_Click
        AddHandler Me.TorchSlotA4.MouseEnter, AddressOf Me.TorchSlotA4_MouseEnter
        AddHandler Me.TorchSlotA4.MouseLeave, AddressOf Me.TorchSlotA4_MouseLeave
        AddHandler Me.TorchSlotA5.Click, AddressOf Me.TorchSlotA5_Click
        AddHandler Me.TorchSlotA5.MouseEnter, AddressOf Me.TorchSlotA5_MouseEnter
        AddHandler Me.TorchSlotA5.MouseLeave, AddressOf Me.TorchSlotA5_MouseLeave
        AddHandler Me.TorchSlotO1.Click, AddressOf Me.TorchSlotO1_Click
        AddHandler Me.TorchSlotO1.MouseEnter, AddressOf Me.TorchSlotO1_MouseEnter
        AddHandler Me.TorchSlotO1.MouseLeave, AddressOf Me.TorchSlotO1_MouseLeave
        AddHandler Me.TorchSlotO2.Click, AddressOf Me.TorchSlotO2_Click
        AddHandler Me.TorchSlotO2.MouseEnter, AddressOf Me.TorchSlotO2_MouseEnter
        AddHandler Me.TorchSlotO2.MouseLeave, AddressOf Me.TorchSlotO2_MouseLeave
        AddHandler Me.TorchSlotO3.Click, AddressOf Me.TorchSlotO3_Click
        AddHandler Me.TorchSlotO3.MouseEnter, AddressOf Me.TorchSlotO3_MouseEnter
        AddHandler Me.TorchSlotO3.MouseLeave, AddressOf Me.TorchSlotO3_MouseLeave
        AddHandler Me.TorchSlotO4.Click, AddressOf Me.TorchSlotO4_Click
        AddHandler Me.TorchSlotO4.MouseEnter, AddressOf Me.TorchSlotO4_MouseEnter
        AddHandler Me.TorchSlotO4.MouseLeave, AddressOf Me.TorchSlotO4_MouseLeave
        AddHandler Me.TorchSlotO5.Click, AddressOf Me.TorchSlotO5_Click
        AddHandler Me.TorchSlotO5.MouseEnter, AddressOf Me.TorchSlotO5_MouseEnter
        AddHandler Me.TorchSlotO5.MouseLeave, AddressOf Me.TorchSlotO5_MouseLeave
        AddHandler Me.MaxthonSlotT1.Click, AddressOf Me.MaxthonSlotT1_Click
        AddHandler Me.MaxthonSlotT1.MouseEnter, AddressOf Me.MaxthonSlotT1_MouseEnter
        AddHandler Me.MaxthonSlotT1.MouseLeave, AddressOf Me.MaxthonSlotT1_MouseLeave
        AddHandler Me.MaxthonSlotT2.Click, AddressOf Me.MaxthonSlotT2_Click
        AddHandler Me.MaxthonSlotT2.MouseEnter, AddressOf Me.MaxthonSlotT2_MouseEnter
        AddHandler Me.MaxthonSlotT2.MouseLeave, AddressOf Me.MaxthonSlotT2_MouseLeave
        AddHandler Me.MaxthonSlotT3.Click, AddressOf Me.MaxthonSlotT3_Click
        AddHandler Me.MaxthonSlotT3.MouseEnter, AddressOf Me.MaxthonSlotT3_MouseEnter
        AddHandler Me.MaxthonSlotT3.MouseLeave, AddressOf Me.MaxthonSlotT3_MouseLeave
        AddHandler Me.MaxthonSlotT4.Click, AddressOf Me.MaxthonSlotT4_Click
        AddHandler Me.MaxthonSlotT4.MouseEnter, AddressOf Me.MaxthonSlotT4_MouseEnter
        AddHandler Me.MaxthonSlotT4.MouseLeave, AddressOf Me.MaxthonSlotT4_MouseLeave
        AddHandler Me.MaxthonSlotT5.Click, AddressOf Me.MaxthonSlotT5_Click
        AddHandler Me.MaxthonSlotT5.MouseEnter, AddressOf Me.MaxthonSlotT5_MouseEnter
        AddHandler Me.MaxthonSlotT5.MouseLeave, AddressOf Me.MaxthonSlotT5_MouseLeave
        AddHandler Me.MaxthonSlotP1.Click, AddressOf Me.MaxthonSlotP1_Click
        AddHandler Me.MaxthonSlotP1.MouseEnter, AddressOf Me.MaxthonSlotP1_MouseEnter
        AddHandler Me.MaxthonSlotP1.MouseLeave, AddressOf Me.MaxthonSlotP1_MouseLeave
        AddHandler Me.MaxthonSlotP2.Click, AddressOf Me.MaxthonSlotP2_Click
        AddHandler Me.MaxthonSlotP2.MouseEnter, AddressOf Me.MaxthonSlotP2_MouseEnter
        AddHandler Me.MaxthonSlotP2.MouseLeave, AddressOf Me.MaxthonSlotP2_MouseLeave
        AddHandler Me.MaxthonSlotP3.Click, AddressOf Me.MaxthonSlotP3_Click
        AddHandler Me.MaxthonSlotP3.MouseEnter, AddressOf Me.MaxthonSlotP3_MouseEnter
        AddHandler Me.MaxthonSlotP3.MouseLeave, AddressOf Me.MaxthonSlotP3_MouseLeave
        AddHandler Me.MaxthonSlotP4.Click, AddressOf Me.MaxthonSlotP4_Click
        AddHandler Me.MaxthonSlotP4.MouseEnter, AddressOf Me.MaxthonSlotP4_MouseEnter
        AddHandler Me.MaxthonSlotP4.MouseLeave, AddressOf Me.MaxthonSlotP4_MouseLeave
        AddHandler Me.MaxthonSlotP5.Click, AddressOf Me.MaxthonSlotP5_Click
        AddHandler Me.MaxthonSlotP5.MouseEnter, AddressOf Me.MaxthonSlotP5_MouseEnter
        AddHandler Me.MaxthonSlotP5.MouseLeave, AddressOf Me.MaxthonSlotP5_MouseLeave
        AddHandler Me.MaxthonSlotA1.Click, AddressOf Me.MaxthonSlotA1_Click
        AddHandler Me.MaxthonSlotA1.MouseEnter, AddressOf Me.MaxthonSlotA1_MouseEnter
        AddHandler Me.MaxthonSlotA1.MouseLeave, AddressOf Me.MaxthonSlotA1_MouseLeave
        AddHandler Me.MaxthonSlotA2.Click, AddressOf Me.MaxthonSlotA2_Click
        AddHandler Me.MaxthonSlotA2.MouseEnter, AddressOf Me.MaxthonSlotA2_MouseEnter
        AddHandler Me.MaxthonSlotA2.MouseLeave, AddressOf Me.MaxthonSlotA2_MouseLeave
        AddHandler Me.MaxthonSlotA3.Click, AddressOf Me.MaxthonSlotA3_Click
        AddHandler Me.MaxthonSlotA3.MouseEnter, AddressOf Me.MaxthonSlotA3_MouseEnter
        AddHandler Me.MaxthonSlotA3.MouseLeave, AddressOf Me.MaxthonSlotA3_MouseLeave
        AddHandler Me.MaxthonSlotA4.Click, AddressOf Me.MaxthonSlotA4_Click
        AddHandler Me.MaxthonSlotA4.MouseEnter, AddressOf Me.MaxthonSlotA4_MouseEnter
        AddHandler Me.MaxthonSlotA4.MouseLeave, AddressOf Me.MaxthonSlotA4_MouseLeave
        AddHandler Me.MaxthonSlotA5.Click, AddressOf Me.MaxthonSlotA5_Click
        AddHandler Me.MaxthonSlotA5.MouseEnter, AddressOf Me.MaxthonSlotA5_MouseEnter
        AddHandler Me.MaxthonSlotA5.MouseLeave, AddressOf Me.MaxthonSlotA5_MouseLeave
        AddHandler Me.MaxthonSlotO1.Click, AddressOf Me.MaxthonSlotO1_Click
        AddHandler Me.MaxthonSlotO1.MouseEnter, AddressOf Me.MaxthonSlotO1_MouseEnter
        AddHandler Me.MaxthonSlotO1.MouseLeave, AddressOf Me.MaxthonSlotO1_MouseLeave
        AddHandler Me.MaxthonSlotO2.Click, AddressOf Me.MaxthonSlotO2_Click
        AddHandler Me.MaxthonSlotO2.MouseEnter, AddressOf Me.MaxthonSlotO2_MouseEnter
        AddHandler Me.MaxthonSlotO2.MouseLeave, AddressOf Me.MaxthonSlotO2_MouseLeave
        AddHandler Me.MaxthonSlotO3.Click, AddressOf Me.MaxthonSlotO3_Click
        AddHandler Me.MaxthonSlotO3.MouseEnter, AddressOf Me.MaxthonSlotO3_MouseEnter
        AddHandler Me.MaxthonSlotO3.MouseLeave, AddressOf Me.MaxthonSlotO3_MouseLeave
        AddHandler Me.MaxthonSlotO4.Click, AddressOf Me.MaxthonSlotO4_Click
        AddHandler Me.MaxthonSlotO4.MouseEnter, AddressOf Me.MaxthonSlotO4_MouseEnter
        AddHandler Me.MaxthonSlotO4.MouseLeave, AddressOf Me.MaxthonSlotO4_MouseLeave
        AddHandler Me.MaxthonSlotO5.Click, AddressOf Me.MaxthonSlotO5_Click
        AddHandler Me.MaxthonSlotO5.MouseEnter, AddressOf Me.MaxthonSlotO5_MouseEnter
        AddHandler Me.MaxthonSlotO5.MouseLeave, AddressOf Me.MaxthonSlotO5_MouseLeave
        AddHandler Me.ChromeSlotT1.Click, AddressOf Me.ChromeSlotT1_Click
        AddHandler Me.ChromeSlotT1.MouseEnter, AddressOf Me.ChromeSlotT1_MouseEnter
        AddHandler Me.ChromeSlotT1.MouseLeave, AddressOf Me.ChromeSlotT1_MouseLeave
        AddHandler Me.ChromeSlotT2.Click, AddressOf Me.ChromeSlotT2_Click
        AddHandler Me.ChromeSlotT2.MouseEnter, AddressOf Me.ChromeSlotT2_MouseEnter
        AddHandler Me.ChromeSlotT2.MouseLeave, AddressOf Me.ChromeSlotT2_MouseLeave
        AddHandler Me.ChromeSlotT3.Click, AddressOf Me.ChromeSlotT3_Click
        AddHandler Me.ChromeSlotT3.MouseEnter, AddressOf Me.ChromeSlotT3_MouseEnter
        AddHandler Me.ChromeSlotT3.MouseLeave, AddressOf Me.ChromeSlotT3_MouseLeave
        AddHandler Me.ChromeSlotT4.Click, AddressOf Me.ChromeSlotT4_Click
        AddHandler Me.ChromeSlotT4.MouseEnter, AddressOf Me.ChromeSlotT4_MouseEnter
        AddHandler Me.ChromeSlotT4.MouseLeave, AddressOf Me.ChromeSlotT4_MouseLeave
        AddHandler Me.ChromeSlotT5.Click, AddressOf Me.ChromeSlotT5_Click
        AddHandler Me.ChromeSlotT5.MouseEnter, AddressOf Me.ChromeSlotT5_MouseEnter
        AddHandler Me.ChromeSlotT5.MouseLeave, AddressOf Me.ChromeSlotT5_MouseLeave
        AddHandler Me.ChromeSlotP1.Click, AddressOf Me.ChromeSlotP1_Click
        AddHandler Me.ChromeSlotP1.MouseEnter, AddressOf Me.ChromeSlotP1_MouseEnter
        AddHandler Me.ChromeSlotP1.MouseLeave, AddressOf Me.ChromeSlotP1_MouseLeave
        AddHandler Me.ChromeSlotP2.Click, AddressOf Me.ChromeSlotP2_Click
        AddHandler Me.ChromeSlotP2.MouseEnter, AddressOf Me.ChromeSlotP2_MouseEnter
        AddHandler Me.ChromeSlotP2.MouseLeave, AddressOf Me.ChromeSlotP2_MouseLeave
        AddHandler Me.ChromeSlotP3.Click, AddressOf Me.ChromeSlotP3_Click
        AddHandler Me.ChromeSlotP3.MouseEnter, AddressOf Me.ChromeSlotP3_MouseEnter
        AddHandler Me.ChromeSlotP3.MouseLeave, AddressOf Me.ChromeSlotP3_MouseLeave
        AddHandler Me.ChromeSlotP4.Click, AddressOf Me.ChromeSlotP4_Click
        AddHandler Me.ChromeSlotP4.MouseEnter, AddressOf Me.ChromeSlotP4_MouseEnter
        AddHandler Me.ChromeSlotP4.MouseLeave, AddressOf Me.ChromeSlotP4_MouseLeave
        AddHandler Me.ChromeSlotP5.Click, AddressOf Me.ChromeSlotP5_Click
        AddHandler Me.ChromeSlotP5.MouseEnter, AddressOf Me.ChromeSlotP5_MouseEnter
        AddHandler Me.ChromeSlotP5.MouseLeave, AddressOf Me.ChromeSlotP5_MouseLeave
        AddHandler Me.ChromeSlotA1.Click, AddressOf Me.ChromeSlotA1_Click
        AddHandler Me.ChromeSlotA1.MouseEnter, AddressOf Me.ChromeSlotA1_MouseEnter
        AddHandler Me.ChromeSlotA1.MouseLeave, AddressOf Me.ChromeSlotA1_MouseLeave
        AddHandler Me.ChromeSlotA2.Click, AddressOf Me.ChromeSlotA2_Click
        AddHandler Me.ChromeSlotA2.MouseEnter, AddressOf Me.ChromeSlotA2_MouseEnter
        AddHandler Me.ChromeSlotA2.MouseLeave, AddressOf Me.ChromeSlotA2_MouseLeave
        AddHandler Me.ChromeSlotA3.Click, AddressOf Me.ChromeSlotA3_Click
        AddHandler Me.ChromeSlotA3.MouseEnter, AddressOf Me.ChromeSlotA3_MouseEnter
        AddHandler Me.ChromeSlotA3.MouseLeave, AddressOf Me.ChromeSlotA3_MouseLeave
        AddHandler Me.ChromeSlotA4.Click, AddressOf Me.ChromeSlotA4_Click
        AddHandler Me.ChromeSlotA4.MouseEnter, AddressOf Me.ChromeSlotA4_MouseEnter
        AddHandler Me.ChromeSlotA4.MouseLeave, AddressOf Me.ChromeSlotA4_MouseLeave
        AddHandler Me.ChromeSlotA5.Click, AddressOf Me.ChromeSlotA5_Click
        AddHandler Me.ChromeSlotA5.MouseEnter, AddressOf Me.ChromeSlotA5_MouseEnter
        AddHandler Me.ChromeSlotA5.MouseLeave, AddressOf Me.ChromeSlotA5_MouseLeave
        AddHandler Me.ChromeSlotO1.Click, AddressOf Me.ChromeSlotO1_Click
        AddHandler Me.ChromeSlotO1.MouseEnter, AddressOf Me.ChromeSlotO1_MouseEnter
        AddHandler Me.ChromeSlotO1.MouseLeave, AddressOf Me.ChromeSlotO1_MouseLeave
        AddHandler Me.ChromeSlotO2.Click, AddressOf Me.ChromeSlotO2_Click
        AddHandler Me.ChromeSlotO2.MouseEnter, AddressOf Me.ChromeSlotO2_MouseEnter
        AddHandler Me.ChromeSlotO2.MouseLeave, AddressOf Me.ChromeSlotO2_MouseLeave
        AddHandler Me.ChromeSlotO3.Click, AddressOf Me.ChromeSlotO3_Click
        AddHandler Me.ChromeSlotO3.MouseEnter, AddressOf Me.ChromeSlotO3_MouseEnter
        AddHandler Me.ChromeSlotO3.MouseLeave, AddressOf Me.ChromeSlotO3_MouseLeave
        AddHandler Me.ChromeSlotO4.Click, AddressOf Me.ChromeSlotO4_Click
        AddHandler Me.ChromeSlotO4.MouseEnter, AddressOf Me.ChromeSlotO4_MouseEnter
        AddHandler Me.ChromeSlotO4.MouseLeave, AddressOf Me.ChromeSlotO4_MouseLeave
        AddHandler Me.ChromeSlotO5.Click, AddressOf Me.ChromeSlotO5_Click
        AddHandler Me.ChromeSlotO5.MouseEnter, AddressOf Me.ChromeSlotO5_MouseEnter
        AddHandler Me.ChromeSlotO5.MouseLeave, AddressOf Me.ChromeSlotO5_MouseLeave
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
