<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class MessageDialogForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IconPicture3 As StarPictureBox
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents FooterLabel As InfoLabel
    Friend WithEvents DetailLabel As InfoLabel
    Friend WithEvents SubtitleLabel As InfoLabel
    Friend WithEvents ClosePicture As StarPictureBox
    Friend WithEvents MessageLabel As InfoLabel
    Friend WithEvents ExtraButton As ActionButton
    Friend WithEvents OkButton As ActionButton
    Friend Shadows WithEvents CancelButton As ActionButton
    Friend WithEvents TitleLabel As InfoLabel
    Friend WithEvents StatusIconPicture As StarPictureBox
    Friend WithEvents FirstInfoLabel As InfoLabel
    Friend WithEvents SecondInfoLabel As InfoLabel
    Friend WithEvents SecondIconPicture As StarPictureBox
    Friend WithEvents ThirdInfoLabel As InfoLabel
    Friend WithEvents ThirdIconPicture As StarPictureBox
    Friend WithEvents HeaderLabel As InfoLabel
    Friend WithEvents FourthIconPicture As StarPictureBox
    Friend WithEvents FourthInfoLabel As InfoLabel
    Friend WithEvents FifthIconPicture As StarPictureBox
    Friend WithEvents FifthInfoLabel As InfoLabel
    Friend WithEvents SixthIconPicture As StarPictureBox
    Friend WithEvents SixthInfoLabel As InfoLabel
    Friend WithEvents SeventhIconPicture As StarPictureBox
    Friend WithEvents SeventhInfoLabel As InfoLabel
    Friend WithEvents EighthIconPicture As StarPictureBox
    Friend WithEvents EighthInfoLabel As InfoLabel
    Friend WithEvents NinthIconPicture As StarPictureBox
    Friend WithEvents NinthInfoLabel As InfoLabel
    Friend WithEvents TenthIconPicture As StarPictureBox
    Friend WithEvents TenthInfoLabel As InfoLabel
    Friend WithEvents EleventhIconPicture As StarPictureBox
    Friend WithEvents EleventhInfoLabel As InfoLabel
    Friend WithEvents TwelfthIconPicture As StarPictureBox
    Friend WithEvents TwelfthInfoLabel As InfoLabel
    Friend WithEvents ThirteenthIconPicture As StarPictureBox
    Friend WithEvents ThirteenthInfoLabel As InfoLabel

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TitleLabel = New InfoLabel()
        Me.ClosePicture = New StarPictureBox()
        Me.OkButton = New ActionButton()
        Me.ExtraButton = New ActionButton()
        Me.CancelButton = New ActionButton()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 12)
        Me.TitleLabel.Text = "About"
        '
        'ClosePicture
        '
        Me.ClosePicture.Image = My.Resources.close_n
        Me.ClosePicture.Location = New System.Drawing.Point(272, 8)
        Me.ClosePicture.Size = New System.Drawing.Size(16, 16)
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(12, 60)
        Me.OkButton.Size = New System.Drawing.Size(84, 26)
        Me.OkButton.Text = "OK"
        '
        'ExtraButton
        '
        Me.ExtraButton.Location = New System.Drawing.Point(104, 60)
        Me.ExtraButton.Size = New System.Drawing.Size(84, 26)
        Me.ExtraButton.Text = "Folder"
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(196, 60)
        Me.CancelButton.Size = New System.Drawing.Size(84, 26)
        Me.CancelButton.Text = "Cancel"
        '
        'MessageDialogForm
        '
        Me.ClientSize = New System.Drawing.Size(296, 100)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ClosePicture)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ExtraButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        AddHandler Me.OkButton.Click, AddressOf Me.OkButton_Click
        AddHandler Me.OkButton.Click, Sub(sender, e) Me.OkButton_close_Handler(sender)
        AddHandler Me.ExtraButton.Click, AddressOf Me.ExtraButton_Click
        AddHandler Me.ExtraButton.Click, Sub(sender, e) Me.ExtraButton_close_Handler(sender)
        AddHandler Me.CancelButton.Click, AddressOf Me.CancelButton_Click
        AddHandler Me.CancelButton.Click, AddressOf Me.CancelButton_close_Handler
        AddHandler Me.ClosePicture.Click, AddressOf Me.ClosePicture_Click
        AddHandler Me.ClosePicture.Click, Sub(sender, e) Me.About_Close_Handler(sender)
        AddHandler Me.ClosePicture.DoubleClick, AddressOf Me.ClosePicture_DoubleClick
        AddHandler Me.MouseUp, AddressOf Me.Form_About_MouseUp
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
