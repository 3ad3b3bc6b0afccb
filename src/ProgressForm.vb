Partial Public NotInheritable Class ProgressForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents PingLink As HyperlinkLabel

    Public Sub ActivateAfterLoad()
        IsLoaded = True
        Try
            If LoadStep <> 0 Then
                If LoadStep = 1 Then
                    HidePanels()
                    GeneralPanel.Visible = True
                ElseIf LoadStep = 2 Then
                    HidePanels()
                    ProxiesPanel.Visible = True
                ElseIf LoadStep = 3 Then
                    HidePanels()
                    AccessProtectionPanel.Visible = True
                ElseIf LoadStep = 4 Then
                    HidePanels()
                    FolderProtectionPanel.Visible = True
                End If
                LoadStep = 0
            End If
            Tracker.TrackPage(StartupHelper.DecodeString(""), 0)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ActivateBeforeHide()
        IsLoaded = False
        HidePanels()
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
        Application.DoEvents()
        Me.EnableDoubleBuffering(Me)
        Try
            ShowLoader(False)
            LoaderPicture.Visible = False
            FolderProtectionPanel.Visible = False
            ProxiesPanel.Visible = False
            AccessProtectionPanel.Visible = False
            GeneralPanel.Visible = True
            ProxyList.BeginUpdate()
            ProxyList.SmallImageList = New ImageList
            ProxyList.SmallImageList.Images.Add(StartupHelper.DecodeString("XMPJO"), My.Resources.PlaceholderBitmap)
            ProxyList.SmallImageList.Images.Add(StartupHelper.DecodeString("^SZMK"), My.Resources.liststate_alert)
            ProxyList.SmallImageList.Images.Add(StartupHelper.DecodeString("\MPLL"), My.Resources.liststate_cross)
            ProxyList.SmallImageList.Images.Add(StartupHelper.DecodeString("[PQZ"), My.Resources.liststate_done)
            ProxyList.FullRowSelect = True
            ProxyList.Columns.Add(StartupHelper.DecodeString(""), 30, HorizontalAlignment.Center)
            ProxyList.Columns.Add(StartupHelper.DecodeString("q^RZ"), 140, HorizontalAlignment.Left)
            ProxyList.Columns.Add(StartupHelper.DecodeString("vo" & ChrW(31) & "~[[MZLL"), 205, HorizontalAlignment.Left)
            ProxyList.Columns.Add(StartupHelper.DecodeString("oPMK"), 50, HorizontalAlignment.Left)
            ProxyList.Columns.Add(StartupHelper.DecodeString("mZLOPQLZ"), 170, HorizontalAlignment.Left)
            ProxyList.MultiSelect = False
            LoadProxies()
            ProxiesPanel.Visible = False
            Me.Show()
            Me.Refresh()
            Me.Activate()
            ProxyList.EndUpdate()
            ApplyTheme()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ApplyTheme()
        If Settings.IsLocked Then
            Label23.Text = StartupHelper.DecodeString("zQ^]SZ[")
            Label23.ForeColor = FontSets.GetHighlightColor(FontSets.ColorGetter)
        Else
            Label23.Text = StartupHelper.DecodeString("{VL^]SZ[")
            Label23.ForeColor = Color.FromArgb(255, 183, 183, 183)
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

    Private Sub PingLink_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ReportForm.Show()
        ReportForm.PopulateResults()
    End Sub

    Private Sub HidePanels()
        GeneralPanel.Visible = False
        ProxiesPanel.Visible = False
        AccessProtectionPanel.Visible = False
        FolderProtectionPanel.Visible = False
    End Sub

    Private Sub EnableDoubleBuffering(ByVal control As Control)
        Dim doubleBuffered = GetType(Control).GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each child As Control In control.Controls
            doubleBuffered.SetValue(child, True, Nothing)
        Next
    End Sub

    Private Sub ShowLoader(ByVal visible As Boolean)
        LoaderPicture.Visible = visible
    End Sub

    ''' <summary>
    ''' Fills the proxy list from proxies.txt beside the program: one proxy a line, the row's text
    ''' and its sub-items 1 to 5 separated by commas.
    ''' </summary>
    Private Sub LoadProxies()
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(Settings.ProgramFilesPath, "proxies.txt"))
            If line.Trim() = "" Then Continue For
            Dim fields As String() = line.Split(","c)
            Dim row As New ListViewItem(fields(0).Trim())
            For i As Integer = 1 To 5
                row.SubItems.Add(If(i < fields.Length, fields(i).Trim(), ""))
            Next
            row.UseItemStyleForSubItems = False
            ProxyList.Items.Add(row)
        Next
    End Sub

End Class
