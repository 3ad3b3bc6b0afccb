<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class ProgressForm
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with a Handles clause bind to these controls. Assigning a different
    ''' instance to a field moves those handlers to the new object, and assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents CheckBox1 As ___zalroto.OptionCheckBox
    Friend WithEvents Label1 As ___zalroto.InfoLabel
    Friend WithEvents Label2 As ___zalroto.InfoLabel
    Friend WithEvents CheckBox2 As ___zalroto.OptionCheckBox
    Friend WithEvents Label3 As ___zalroto.InfoLabel
    Friend WithEvents CheckBox3 As ___zalroto.OptionCheckBox
    Friend WithEvents Label12 As ___zalroto.InfoLabel
    Friend WithEvents Label4 As ___zalroto.InfoLabel
    Friend WithEvents Checkmark1 As ___zalroto.CheckMarkIcon
    Friend WithEvents Label5 As ___zalroto.InfoLabel
    Friend WithEvents Label6 As ___zalroto.InfoLabel
    Friend WithEvents CheckBox4 As ___zalroto.OptionCheckBox
    Friend WithEvents Label7 As ___zalroto.InfoLabel
    Friend WithEvents CheckBox5 As ___zalroto.OptionCheckBox
    Friend WithEvents Label10 As ___zalroto.InfoLabel
    Friend WithEvents Checkmark2 As ___zalroto.CheckMarkIcon
    Friend WithEvents Panel1 As ___zalroto.Panel
    Friend WithEvents Panel2 As ___zalroto.Panel
    Friend WithEvents GeneralPanel As ___zalroto.Panel
    Friend WithEvents Panel5 As ___zalroto.Panel
    Friend WithEvents Picture5 As ___zalroto.StarPictureBox
    Friend WithEvents LinkLabel2 As ___zalroto.HyperlinkLabel
    Friend WithEvents Picture1 As ___zalroto.StarPictureBox
    Friend WithEvents LinkLabel1 As ___zalroto.HyperlinkLabel
    Friend WithEvents Picture2 As ___zalroto.StarPictureBox
    Friend WithEvents LinkLabel3 As ___zalroto.HyperlinkLabel
    Friend WithEvents AccessProtectionPanel As ___zalroto.Panel
    Friend WithEvents Picture3 As ___zalroto.StarPictureBox
    Friend WithEvents LinkLabel4 As ___zalroto.HyperlinkLabel
    Friend WithEvents FolderProtectionPanel As ___zalroto.Panel
    Friend WithEvents ProxiesPanel As ___zalroto.Panel
    Friend WithEvents ProxyList As ___zalroto.ListItemInserter
    Friend WithEvents Panel4 As ___zalroto.Panel
    Friend WithEvents Panel6 As ___zalroto.Panel
    Friend WithEvents LinkLabel12 As ___zalroto.HyperlinkLabel
    Friend WithEvents LinkLabel11 As ___zalroto.HyperlinkLabel
    Friend WithEvents LinkLabel10 As ___zalroto.HyperlinkLabel
    Friend WithEvents Panel9 As ___zalroto.Panel
    Friend WithEvents LinkLabel9 As ___zalroto.HyperlinkLabel
    Friend WithEvents Panel8 As ___zalroto.Panel
    Friend WithEvents LinkLabel8 As ___zalroto.HyperlinkLabel
    Friend WithEvents Panel7 As ___zalroto.Panel
    Friend WithEvents LinkLabel7 As ___zalroto.HyperlinkLabel
    Friend WithEvents LinkLabel6 As ___zalroto.HyperlinkLabel
    Friend WithEvents Panel10 As ___zalroto.Panel
    Friend WithEvents LinkLabel5 As ___zalroto.HyperlinkLabel
    Friend WithEvents Label16 As ___zalroto.InfoLabel
    ''' <summary>
    ''' OpenFileDialog only returns the chosen path. The file is not read until other code opens it.
    ''' </summary>
    Friend WithEvents FileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label22 As ___zalroto.InfoLabel
    Friend WithEvents Label21 As ___zalroto.InfoLabel
    Friend WithEvents Label20 As ___zalroto.InfoLabel
    Friend WithEvents Checkmark4 As ___zalroto.CheckMarkIcon
    Friend WithEvents Label18 As ___zalroto.InfoLabel
    Friend WithEvents Label19 As ___zalroto.InfoLabel
    Friend WithEvents Label17 As ___zalroto.InfoLabel
    Friend WithEvents Label23 As ___zalroto.InfoLabel
    Friend WithEvents Label24 As ___zalroto.InfoLabel
    Friend WithEvents Panel13 As ___zalroto.Panel
    Friend WithEvents Label37 As ___zalroto.InfoLabel
    Friend WithEvents Checkmark8 As ___zalroto.CheckMarkIcon
    Friend WithEvents Label35 As ___zalroto.InfoLabel
    Friend WithEvents Label36 As ___zalroto.InfoLabel
    Friend WithEvents Panel14 As ___zalroto.Panel
    Friend WithEvents CheckBox8 As ___zalroto.OptionCheckBox
    Friend WithEvents CheckBox9 As ___zalroto.OptionCheckBox
    Friend WithEvents Label41 As ___zalroto.InfoLabel
    Friend WithEvents Label42 As ___zalroto.InfoLabel
    Friend WithEvents Label38 As ___zalroto.InfoLabel
    Friend WithEvents Checkmark9 As ___zalroto.CheckMarkIcon
    Friend WithEvents Label39 As ___zalroto.InfoLabel
    Friend WithEvents Label40 As ___zalroto.InfoLabel
    Friend WithEvents Picture4 As ___zalroto.StarPictureBox
    Friend WithEvents LLabel13 As ___zalroto.HyperlinkLabel
    Friend WithEvents Panel15 As ___zalroto.Panel
    Friend WithEvents Label43 As ___zalroto.InfoLabel
    Friend WithEvents Panel16 As ___zalroto.Panel
    Friend WithEvents Label44 As ___zalroto.InfoLabel
    Friend WithEvents Panel19 As ___zalroto.Panel
    Friend WithEvents Label47 As ___zalroto.InfoLabel
    Friend WithEvents Panel18 As ___zalroto.Panel
    Friend WithEvents Label46 As ___zalroto.InfoLabel
    Friend WithEvents Panel17 As ___zalroto.Panel
    Friend WithEvents Label45 As ___zalroto.InfoLabel
    Friend WithEvents Picture9 As ___zalroto.StarPictureBox
    Friend WithEvents Picture8 As ___zalroto.StarPictureBox
    Friend WithEvents Picture7 As ___zalroto.StarPictureBox
    Friend WithEvents Picture6 As ___zalroto.StarPictureBox
    Friend WithEvents Picture10 As ___zalroto.StarPictureBox
    Friend WithEvents Picture11 As ___zalroto.StarPictureBox
    Friend WithEvents Label48 As ___zalroto.InfoLabel
    Friend WithEvents Picture12 As ___zalroto.StarPictureBox
    Friend WithEvents Picture13 As ___zalroto.StarPictureBox
    Friend WithEvents Label49 As ___zalroto.InfoLabel
    Friend WithEvents Picture17 As ___zalroto.StarPictureBox
    Friend WithEvents Picture16 As ___zalroto.StarPictureBox
    Friend WithEvents Picture15 As ___zalroto.StarPictureBox
    Friend WithEvents Picture14 As ___zalroto.StarPictureBox
    Friend WithEvents Checkmark10 As ___zalroto.CheckMarkIcon
    Friend WithEvents Label57 As ___zalroto.InfoLabel
    Friend WithEvents Panel20 As ___zalroto.Panel
    Friend WithEvents LinkLabel14 As ___zalroto.HyperlinkLabel
    Friend WithEvents LoaderPicture As ___zalroto.StarPictureBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop. Its handler can
    ''' therefore update controls directly, but ticks stop while that thread is blocked.
    ''' </summary>
    Friend WithEvents AnimateSmallLoader As System.Windows.Forms.Timer

#Region "FIELDS"
    ''' <summary>
    ''' These public fields have no setter logic, so any code with access to the form can change
    ''' them without validation. Until assigned they read False and 0.
    ''' </summary>
    Public IsLoaded As Boolean
    Public LoadStep As Integer
    ''' <summary>
    ''' These fields start as False and 0 on every new instance. A freshly created form begins with
    ''' no load in progress and no attempts counted.
    ''' </summary>
    Private _isLoading As Boolean
    Private _loadAttempts As Integer
#End Region

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.GeneralPanel = New ___zalroto.Panel()
        Me.Label23 = New ___zalroto.InfoLabel()
        Me.ProxiesPanel = New ___zalroto.Panel()
        Me.ProxyList = New ___zalroto.ListItemInserter()
        Me.PingLink = New ___zalroto.HyperlinkLabel()
        Me.AccessProtectionPanel = New ___zalroto.Panel()
        Me.FolderProtectionPanel = New ___zalroto.Panel()
        Me.LoaderPicture = New ___zalroto.StarPictureBox()
        Me.AnimateSmallLoader = New System.Windows.Forms.Timer(Me._components)
        Me.GeneralPanel.SuspendLayout()
        Me.ProxiesPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'GeneralPanel
        '
        Me.GeneralPanel.Controls.Add(Me.Label23)
        Me.GeneralPanel.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 12)
        '
        'ProxiesPanel
        '
        Me.ProxiesPanel.Controls.Add(Me.ProxyList)
        Me.ProxiesPanel.Controls.Add(Me.PingLink)
        Me.ProxiesPanel.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ProxyList
        '
        Me.ProxyList.Location = New System.Drawing.Point(12, 12)
        Me.ProxyList.Size = New System.Drawing.Size(600, 240)
        Me.ProxyList.View = System.Windows.Forms.View.Details
        '
        'PingLink
        '
        Me.PingLink.AutoSize = True
        Me.PingLink.Location = New System.Drawing.Point(12, 262)
        Me.PingLink.Text = "Ping"
        '
        'AccessProtectionPanel
        '
        Me.AccessProtectionPanel.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'FolderProtectionPanel
        '
        Me.FolderProtectionPanel.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'LoaderPicture
        '
        Me.LoaderPicture.Image = My.Resources.PlaceholderBitmap
        Me.LoaderPicture.Location = New System.Drawing.Point(600, 262)
        Me.LoaderPicture.Size = New System.Drawing.Size(16, 16)
        '
        'ProgressForm
        '
        Me.ClientSize = New System.Drawing.Size(624, 290)
        Me.Controls.Add(Me.LoaderPicture)
        Me.Controls.Add(Me.GeneralPanel)
        Me.Controls.Add(Me.ProxiesPanel)
        Me.Controls.Add(Me.AccessProtectionPanel)
        Me.Controls.Add(Me.FolderProtectionPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Text = "Options"
        AddHandler Me.Load, AddressOf Me.InitializeLayout
        AddHandler Me.FormClosing, AddressOf Me.ProgressForm_FormClosing
        AddHandler Me.PingLink.LinkClicked, AddressOf Me.PingLink_LinkClicked
        Me.GeneralPanel.ResumeLayout(False)
        Me.GeneralPanel.PerformLayout()
        Me.ProxiesPanel.ResumeLayout(False)
        Me.ProxiesPanel.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
