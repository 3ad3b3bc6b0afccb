Public Class ProxyTests
    Implements IDisposable

    Private Shared ReadOnly Options As ProgressForm = App.HostCore.ProgressForm

    Private Shared Sub OpenProxies()
        Using main As New LayoutForm
            main.Show()
            Raise(main.ProxyMenuItem, "Click")
        End Using
    End Sub

    Private Shared Sub SetRows(ParamArray hosts As String())
        Options.ProxyList.Items.Clear()
        For Each host As String In hosts
            Dim row As New ListViewItem(New String() {"", host, host, "", "", ""})
            row.UseItemStyleForSubItems = False
            Options.ProxyList.Items.Add(row)
        Next
    End Sub

    ''' <summary>Pings every row, running stepDuringRun on the ping window once while it runs.</summary>
    Private Shared Function RunPing(Optional stepDuringRun As Action(Of ReportForm) = Nothing) As ReportForm
        Dim report As ReportForm = Global.___zalroto.My.MyProject.Forms.ReportForm
        ' Posted now, the step runs at the run's first DoEvents, before the first row is pinged.
        If stepDuringRun IsNot Nothing Then Options.BeginInvoke(stepDuringRun, report)
        Raise(Options.PingLink, "LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        Return report
    End Function

    ''' <summary>Puts the shipped rows back after a test that replaced them.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Options.ProxyList.Items.Clear()
        Member(Options, "LoadProxies")
    End Sub

    <Fact>
    Sub ProxiesMenuOpensTheOptionsWindowOnItsProxiesPanelWithTheShippedRows()
        OpenProxies()
        Assert.True(Options.Visible)
        Assert.True(Options.ProxiesPanel.Visible)
        Assert.False(Options.GeneralPanel.Visible)
        Dim lines = IO.File.ReadAllLines(IO.Path.Combine(Settings.ProgramFilesPath, "proxies.txt"))
        Assert.Equal(lines.Length, Options.ProxyList.Items.Count)
        Assert.Equal("localhost", Options.ProxyList.Items(0).SubItems(1).Text)
        Options.Close()
        Assert.False(Options.Visible)
        Assert.False(Options.IsDisposed)
        Assert.False(Options.ProxiesPanel.Visible)
    End Sub

    <Fact>
    Sub PingRunColoursEachTimeAndClosesTheWindow()
        OpenProxies()
        SetRows("localhost", "no-such-host.invalid")
        Dim report = RunPing()
        Dim time = Options.ProxyList.Items(0).SubItems(3)
        Assert.EndsWith(ChrW(31) & "RL", time.Text)
        Assert.Equal(Color.Green, time.ForeColor)
        Dim noReply = Options.ProxyList.Items(1).SubItems(3)
        Assert.Equal(ChrW(0).ToString(), noReply.Text)
        Assert.Equal(Color.Black, noReply.ForeColor)
        Assert.Equal(100, report.ScanProgress.Value)
        Assert.True(report.IsDisposed)
    End Sub

    <Fact>
    Sub StopLinkEndsARunEarly()
        OpenProxies()
        SetRows("localhost", "localhost", "localhost", "localhost", "localhost", "localhost")
        Dim report = RunPing(Sub(r) Raise(r.ActionLinkLabel, "LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)))
        Assert.Equal("", Options.ProxyList.Items(5).SubItems(3).Text)
        Assert.True(report.IsDisposed)
    End Sub

    <Fact>
    Sub CloseWhileRunningIsRefused()
        OpenProxies()
        SetRows("localhost", "localhost", "localhost", "localhost", "localhost", "localhost")
        Dim closedWhileRunning As Boolean = True
        Dim report = RunPing(Sub(r)
                                 r.Close()
                                 closedWhileRunning = r.IsDisposed OrElse Not r.Visible
                             End Sub)
        Assert.False(closedWhileRunning)
        Assert.Equal("", Options.ProxyList.Items(5).SubItems(3).Text)
        Assert.True(report.IsDisposed)
    End Sub

    <Fact>
    Sub ThemeShowsTheLockStateInLabel23()
        Try
            Settings.IsLocked = True
            Options.ApplyTheme()
            Assert.Equal("zQ^]SZ[", Options.Label23.Text)
            Assert.Equal(FontSets.GetHighlightColor(FontSets.ColorGetter), Options.Label23.ForeColor)
            Settings.IsLocked = False
            Options.ApplyTheme()
            Assert.Equal("{VL^]SZ[", Options.Label23.Text)
            Assert.Equal(Color.FromArgb(183, 183, 183), Options.Label23.ForeColor)
        Finally
            Settings.IsLocked = False
        End Try
    End Sub

End Class
