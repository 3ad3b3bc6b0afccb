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
    Friend WithEvents PictureOne As StarPictureBox
    Friend WithEvents NumberLabel As InfoLabel
    Friend WithEvents TitleLabel As InfoLabel
    Friend WithEvents ActionLinkLabel As HyperlinkLabel
    Friend WithEvents MainPanel As Panel
    Friend WithEvents ScanProgress As ProgressMeter
End Class
