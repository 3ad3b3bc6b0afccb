' Fades the splash out a little per timer tick, then stops the timer, hides, calls
' LayoutForm.CloseForm and closes; background-work completion runs that shutdown at once.
Partial Public NotInheritable Class FadingSplashForm

    Private Sub FadeTimer_Tick(sender As Object, e As EventArgs)
        If Opacity >= 0.08 Then
            Opacity = Opacity - 0.03
        Else
            FadeTimer.Stop()
            ' Snaps the residual opacity, below 0.08 here, to zero.
            Opacity = 0
            Hide()
            LayoutForm.CloseForm()
            Me.Close()
        End If
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FadeTimer.Stop()
        Opacity = 0
        Hide()
        LayoutForm.CloseForm()
        Me.Close()
    End Sub

End Class
