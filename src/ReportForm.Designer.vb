<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureThree As StarPictureBox
    Friend WithEvents PanelSixteen As Panel
    Friend WithEvents LabelTwentySix As InfoLabel
    Friend WithEvents LabelTwentyFive As InfoLabel
    Friend WithEvents LabelTwentyFour As InfoLabel
    Friend WithEvents ClosePicture As StarPictureBox
    Friend WithEvents NumberLabel As InfoLabel
    Friend WithEvents TitleLabel As InfoLabel
    Friend WithEvents ActionLinkLabel As HyperlinkLabel
    Friend WithEvents MainPanel As Panel
    Friend WithEvents ScanProgress As ProgressMeter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TitleLabel = New InfoLabel()
        Me.ClosePicture = New StarPictureBox()
        Me.ScanProgress = New ProgressMeter()
        Me.ActionLinkLabel = New HyperlinkLabel()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 12)
        Me.TitleLabel.Text = "Ping"
        '
        'ClosePicture
        '
        Me.ClosePicture.Image = My.Resources.close_n
        Me.ClosePicture.Location = New System.Drawing.Point(292, 8)
        Me.ClosePicture.Size = New System.Drawing.Size(16, 16)
        '
        'ScanProgress
        '
        Me.ScanProgress.Location = New System.Drawing.Point(12, 40)
        Me.ScanProgress.Size = New System.Drawing.Size(296, 18)
        '
        'ActionLinkLabel
        '
        Me.ActionLinkLabel.AutoSize = True
        Me.ActionLinkLabel.Location = New System.Drawing.Point(12, 68)
        Me.ActionLinkLabel.Text = "Stop"
        '
        'ReportForm
        '
        Me.ClientSize = New System.Drawing.Size(320, 92)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ClosePicture)
        Me.Controls.Add(Me.ScanProgress)
        Me.Controls.Add(Me.ActionLinkLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
