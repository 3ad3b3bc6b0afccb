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
    Friend WithEvents BackgroundPicture As StarPictureBox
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
End Class
