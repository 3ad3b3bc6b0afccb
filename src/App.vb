''' <summary>
''' The program's windows beside the main window: the header, the content under it, the overlay
''' and the one options window.
''' </summary>
Public Module App
    Public NotInheritable Class HostCore
        Public Shared ReadOnly Header As New HeaderForm
        Public Shared ReadOnly Content As New Form With {.BackColor = Color.White, .FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual}
        Public Shared ReadOnly Overlay As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False}
        Public Shared ReadOnly ProgressForm As New ProgressForm
    End Class
End Module

''' <summary>
''' The small borderless header; its arrow shows whether the content is collapsed or expanded.
''' </summary>
Public Class HeaderForm
    Inherits Form

    Friend ReadOnly StateLabel As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        TopMost = True
        Size = New Size(250, 23)
        Controls.Add(StateLabel)
        AddHandler StateLabel.Click, Sub(sender, e) OnClick(e)
    End Sub

    Public Sub ShowCollapsed()
        StateLabel.Text = ChrW(&H25BC)
    End Sub

    Public Sub ShowExpanded()
        StateLabel.Text = ChrW(&H25B2)
    End Sub
End Class
