' Drives a message dialog: clicking the close picture swaps it to one image resource and
' double-clicking swaps it to another, releasing the left button clears a drag flag, and several
' handlers close the dialog, two of them first trying to open Settings.ProgramFilesPath through
' the shell.
Partial Public NotInheritable Class MessageDialogForm

    Private MouseOffset As Point
    Private IsDragging As Boolean

    Private Sub ClosePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClosePicture.Image = My.Resources.close_o
    End Sub

    Private Sub ClosePicture_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClosePicture.Image = My.Resources.close_n
    End Sub

    Private Sub Form_About_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Only a left-button release ends dragging; other buttons leave IsDragging unchanged.
            IsDragging = False
        End If
    End Sub

    Private Sub About_Close_Handler(ByVal sender As Object)
        Me.Close()
    End Sub

    Private Sub ExtraButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ExtraButton_close_Handler(sender As Object)

        ' Any failure to launch the path is swallowed, so the dialog still closes.
        Try
            System.Diagnostics.Process.Start(Settings.ProgramFilesPath)
        Catch ex As Exception
        End Try
        Me.Close()

    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub OkButton_close_Handler(sender As Object)

        ' Same launch-then-close as ExtraButton_close_Handler.
        Try
            System.Diagnostics.Process.Start(Settings.ProgramFilesPath)
        Catch ex As Exception
        End Try
        Me.Close()

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CancelButton_close_Handler(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

End Class
