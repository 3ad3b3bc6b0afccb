Partial Public NotInheritable Class ProgressForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LLabel14 As HyperlinkLabel

    Public Sub ActivateAfterLoad()
        IsLoaded = True
        Try
            If LoadStep <> 0 Then
                If LoadStep = 1 Then
                    awv()
                    GeneralPanel.Visible = True
                ElseIf LoadStep = 2 Then
                    awv()
                    ProxiesPanel.Visible = True
                ElseIf LoadStep = 3 Then
                    awv()
                    AccessProtectionPanel.Visible = True
                ElseIf LoadStep = 4 Then
                    awv()
                    FolderProtectionPanel.Visible = True
                End If
                LoadStep = 0
            End If
            Tracker.agg(StartupHelper.DecodeString(""), 0)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ActivateBeforeHide()
        IsLoaded = False
        awv()
    End Sub

    Private Sub InitializeLayout(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Hide()
        Try
            Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            Me.SetStyle(ControlStyles.ResizeRedraw, True)
            Me.SetStyle(ControlStyles.UserPaint, True)
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Me.UpdateStyles()
        Catch ex As Exception
        End Try
        AppState.dop(AppState.dom)
        Me.awa(Me)
        Try
            avz(False)
            Picture22.Visible = False
            FolderProtectionPanel.Visible = False
            ProxiesPanel.Visible = False
            AccessProtectionPanel.Visible = False
            GeneralPanel.Visible = True
            Options.__n21e77aab7b6f74fbd7150045()
            Options.zp = he.eee(he.eed)
            fl.eaf(Options.zp, My.Resources.PlaceholderBitmap, StartupHelper.DecodeString("XMPJO"), Nothing, Nothing, fl.eae)
            fl.eaf(Options.zp, My.Resources.liststate_alert, StartupHelper.DecodeString("^SZMK"), Nothing, Nothing, fl.eae)
            fl.eaf(Options.zp, My.Resources.liststate_cross, StartupHelper.DecodeString("\MPLL"), Nothing, Nothing, fl.eae)
            fl.eaf(Options.zp, My.Resources.liststate_done, StartupHelper.DecodeString("[PQZ"), Nothing, Nothing, fl.eae)
            Options.zm = True
            Options.__n425e9f4bd33fe508c4ee905e(StartupHelper.DecodeString(""), 30, HorizontalAlignment.Center)
            Options.__n425e9f4bd33fe508c4ee905e(StartupHelper.DecodeString("q^RZ"), 140, HorizontalAlignment.Left)
            Options.__n425e9f4bd33fe508c4ee905e(StartupHelper.DecodeString("vo" & ChrW(31) & "~[[MZLL"), 205, HorizontalAlignment.Left)
            Options.__n425e9f4bd33fe508c4ee905e(StartupHelper.DecodeString("oPMK"), 50, HorizontalAlignment.Left)
            Options.__n425e9f4bd33fe508c4ee905e(StartupHelper.DecodeString("mZLOPQLZ"), 170, HorizontalAlignment.Left)
            Options.__ncc52a47ca4a422c65cb8808f(False)
            avy()
            ProxiesPanel.Visible = False
            Me.Show()
            axn()
            axc()
            Options.__n101ccf69beaea05215777d0c()
            ApplyTheme()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ApplyTheme()
        If Settings.IsLocked Then
            bo.dnk(Label23, StartupHelper.DecodeString("zQ^]SZ["), bo.dmq)
            Label23.ForeColor = FontSets.GetHighlightColor(FontSets.ColorGetter)
        Else
            bo.dnk(Label23, StartupHelper.DecodeString("{VL^]SZ["), bo.dmq)
            Label23.ForeColor = cq.dql(255, 183, 183, 183, cq.dqk)
        End If
    End Sub

    ''' <summary>
    ''' A close by the user only hides the window, since it is the one options window.
    ''' </summary>
    Private Sub ProgressForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            ActivateBeforeHide()
            Me.Hide()
        End If
    End Sub

    Private Sub LLabel14_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ReportForm.Show()
        ReportForm.PopulateResults()
    End Sub

    Private Sub awv()
        GeneralPanel.Visible = False
        ProxiesPanel.Visible = False
        AccessProtectionPanel.Visible = False
        FolderProtectionPanel.Visible = False
    End Sub

    Private Sub awa(ByVal control As Control)
        Dim doubleBuffered = GetType(Control).GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each child As Control In control.Controls
            doubleBuffered.SetValue(child, True, Nothing)
        Next
    End Sub

    Private Sub avz(ByVal visible As Boolean)
        Picture22.Visible = visible
    End Sub

    ''' <summary>
    ''' Fills the proxy list from proxies.txt beside the program: one proxy a line, the row's text
    ''' and its sub-items 1 to 5 separated by commas.
    ''' </summary>
    Private Sub avy()
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(Settings.ProgramFilesPath, "proxies.txt"))
            If line.Trim() = "" Then Continue For
            Dim fields As String() = line.Split(","c)
            Dim row As New ListViewItem(fields(0).Trim())
            For i As Integer = 1 To 5
                row.SubItems.Add(If(i < fields.Length, fields(i).Trim(), ""))
            Next
            row.UseItemStyleForSubItems = False
            Options.Items.Add(row)
        Next
    End Sub

    Private Sub axn()
        Me.Refresh()
    End Sub

    Private Sub axc()
        Me.Activate()
    End Sub

End Class
