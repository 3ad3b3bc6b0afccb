
Public Class LayoutFormTests

    <Fact>
    Sub MainWindowOpens()
        Using form As New LayoutForm
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.True(App.HostCore.Header.Visible)
        End Using
    End Sub

    Private Shared Sub RunAnimation(form As LayoutForm)
        Raise(App.HostCore.Header, "Click")
        Assert.Equal(10, form.TopBarAnimator.Interval)
        For tick As Integer = 1 To 1000
            If Not form.TopBarAnimator.Enabled Then Exit For
            Raise(form.TopBarAnimator, "Tick")
        Next
        Assert.False(form.TopBarAnimator.Enabled)
    End Sub

    <Fact>
    Sub HeaderClickExpandsThenCollapsesAgainAndAgain()
        Using form As New LayoutForm
            form.Show()
            Dim header = App.HostCore.Header
            Assert.Equal(form.Top + 28, header.Top)
            For i As Integer = 1 To 2
                RunAnimation(form)
                Assert.Equal(form.Top + 381, header.Top)
                Assert.Equal(353, App.HostCore.Content.Height)
                Assert.Equal(ChrW(&H25B2).ToString(), header.StateLabel.Text)
                RunAnimation(form)
                Assert.Equal(form.Top + 28, header.Top)
                Assert.Equal(23, App.HostCore.Content.Height)
                Assert.False(App.HostCore.Overlay.Visible)
                Assert.Equal(ChrW(&H25BC).ToString(), header.StateLabel.Text)
            Next
            ' A finished run leaves the header laying out its arrow again.
            header.Width = 260
            Assert.Equal(260, header.StateLabel.Width)
            header.Width = 250
        End Using
    End Sub

    <Fact>
    Sub ExitFadesAndClosesTheMainWindow()
        Dim main As LayoutForm = Global.___zalroto.My.MyProject.Forms.LayoutForm
        main.Show()
        Raise(main.ExitMenuItem, "Click")
        Dim fade As FadingSplashForm = Global.___zalroto.My.MyProject.Forms.FadingSplashForm
        Assert.True(fade.Visible)
        Raise(fade.FadeTimer, "Tick")
        Assert.Equal(0.97, fade.Opacity, 2)
        For tick As Integer = 1 To 100
            If Not fade.FadeTimer.Enabled Then Exit For
            Raise(fade.FadeTimer, "Tick")
        Next
        Assert.Equal(0.0, fade.Opacity)
        Assert.True(main.IsDisposed)
        Assert.True(fade.IsDisposed)
    End Sub

    <Fact>
    Sub AboutLinkOpensTheDialogAndCancelClosesIt()
        Using main As New LayoutForm
            main.Show()
            Raise(main.LinkLabel1, "LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Dim about As MessageDialogForm = Global.___zalroto.My.MyProject.Forms.MessageDialogForm
            Assert.True(about.Visible)
            Raise(about.CancelButton, "Click")
            Assert.True(about.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub AboutOkClosesEvenWhenTheFolderCannotBeOpened()
        Dim folder = Settings.ProgramFilesPath
        Settings.ProgramFilesPath = IO.Path.Combine(folder, "missing", "folder")
        Try
            Using about As New MessageDialogForm
                about.Show()
                Raise(about.OkButton, "Click")
                Assert.True(about.IsDisposed)
            End Using
        Finally
            Settings.ProgramFilesPath = folder
        End Try
    End Sub

End Class
