<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class LayoutForm
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Picture1 As StarPictureBox
    Friend WithEvents Picture2 As StarPictureBox
    Friend WithEvents Picture3 As StarPictureBox
    Friend WithEvents Label2 As InfoLabel
    Friend WithEvents Label3 As InfoLabel
    Friend WithEvents Label4 As InfoLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LinkLabel1 As HyperlinkLabel
    Friend WithEvents Label5 As InfoLabel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label7 As InfoLabel
    Friend WithEvents Label6 As InfoLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label8 As InfoLabel
    Friend WithEvents Label9 As InfoLabel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label10 As InfoLabel
    Friend WithEvents Label11 As InfoLabel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label12 As InfoLabel
    Friend WithEvents Label13 As InfoLabel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label14 As InfoLabel
    Friend WithEvents Label15 As InfoLabel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label16 As InfoLabel
    Friend WithEvents Label17 As InfoLabel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Label26 As InfoLabel
    Friend WithEvents Label25 As InfoLabel
    Friend WithEvents Label24 As InfoLabel
    Friend WithEvents Label1 As InfoLabel
    Friend WithEvents Label27 As InfoLabel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Picture7 As StarPictureBox
    Friend WithEvents Fader As System.Windows.Forms.Timer
    Friend WithEvents TopBarAnimator As System.Windows.Forms.Timer
    Friend WithEvents ProcessorTimer As System.Windows.Forms.Timer
    Friend WithEvents Label18 As InfoLabel
    Friend WithEvents ProtProcessorWatcher As System.IO.FileSystemWatcher
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnonymousBrowserMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RealTimeToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowserRatingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwareRatingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteRatingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KpiBlockerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CreditCardManagerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasswordManagerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileShredderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProtectFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExecutableProtectorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TracksCleanerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShredFolderMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Picture4 As StarPictureBox
    Friend WithEvents Picture5 As StarPictureBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents ProgressMeter As ProgressMeter
    Friend WithEvents Label19 As InfoLabel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents UpdateWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckForUpdatesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InitUpdatesDelay As System.Windows.Forms.Timer
    Friend WithEvents LoaderNotify As System.Windows.Forms.NotifyIcon
    Friend WithEvents AnimateLoaderTimer As System.Windows.Forms.Timer
    Friend WithEvents SactiTimer As System.Windows.Forms.Timer
    Friend WithEvents ProxyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnableMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilentModeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Separator16 As System.Windows.Forms.ToolStripSeparator

    Public Shared ProtectionEnabled As Boolean
    Private _protectionActive As Boolean
    Public Shared SilentMode As Boolean
    Private _dragStartPoint As System.Drawing.Point
    Private _isDragging As Boolean
    Private _dragOffset As System.Drawing.Point
    Private _lastX As Integer
    Private _lastY As Integer
    Private _animationStep2 As Integer
    Public Shared SharedState As Object
    Private _pendingState As Object
    Private _retryCount As Integer
    Private _pendingPhase As Integer
    Public Shared UpdatesDisabled As Boolean
    Private _cachedSettings As Object
    Private _cachedRules As Object
    Private _cachedLog As Object
    Private _cachedBrowser As Object
    Private _cachedProxy As Object
    Private _cachedBlocker As Object
    Private _cachedCards As Object
    Private _cachedPasswords As Object
    Private _cachedShredder As Object
    Private _cachedFolders As Object
    Private _cachedTracks As Object
    Private _cachedUpdates As Object
    Private _cachedRating As Object
    Private _cachedWebsite As Object
    Private _cachedSoftware As Object
    Private _cachedProtector As Object
    Private _cachedKpi As Object
    Private _cachedExit As Object
    Private _isLoaded As Boolean
    Private _loadStep As Integer
    Private _scanStep As Integer
    Public Shared ScanRunning As Boolean
    Public Shared ShowBalloon As Boolean
    Private _isRecording As Boolean
    Private _animationStep As Integer
    Private _animationPhase As Integer
    Private _tickInProgress As Boolean
    Private _fadeStep As Integer
    Public Shared ShowTips As Boolean
    Public Shared RefreshInterval As Integer
    Public Shared MaxRetries As Integer
    Public Shared LastMessage As String
    Public Shared LastStatus As String
    Private _isClosing As Boolean
    Private _isInitialized As Boolean
    Public ScrollOffset As Integer
    Public ItemCount As Integer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.TopBarAnimator = New System.Windows.Forms.Timer(Me._components)
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me._components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.BrowserRatingMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProxyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkLabel1 = New HyperlinkLabel()
        Me.TrayMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'TopBarAnimator
        '
        Me.TopBarAnimator.Interval = TopBarInterval
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayMenu
        Me.TrayIcon.Icon = Me.Icon
        Me.TrayIcon.Text = "zalroto"
        Me.TrayIcon.Visible = True
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BrowserRatingMenuItem, Me.ProxyMenuItem, Me.Separator1, Me.ExitMenuItem})
        Me.BrowserRatingMenuItem.Text = "Browser rating"
        Me.ProxyMenuItem.Text = "Proxies"
        Me.ExitMenuItem.Text = "Exit"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 12)
        Me.LinkLabel1.Text = "About"
        '
        'LayoutForm
        '
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.ContextMenuStrip = Me.TrayMenu
        Me.Controls.Add(Me.LinkLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Location = New System.Drawing.Point(40, 40)
        Me.Text = "zalroto"
        AddHandler Me.Load, AddressOf Me.LayoutForm_Load
        AddHandler Me.TopBarAnimator.Tick, AddressOf Me.TopBarAnimator_Tick
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.LinkLabel1_LinkClicked
        AddHandler Me.ExitMenuItem.Click, AddressOf Me.ExitMenuItem_Click
        AddHandler Me.ProxyMenuItem.Click, AddressOf Me.ProxyMenuItem_Click
        AddHandler Me.BrowserRatingMenuItem.Click, AddressOf Me.BrowserRatingMenuItem_Click
        Me.TrayMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
