Partial Public NotInheritable Class ReportForm

    Dim isFinished As Boolean
    Dim dragOffset As Point
    Dim isDragging As Boolean
    Dim stopRequested As Boolean
    Dim isUpdating As Boolean 'listview1 is auto-changing


    Private Sub ReportForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If isFinished = False Then
            e.Cancel = True
            stopRequested = True
        End If
    End Sub


    Private Sub ClosePicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClosePicture.Click
        stopRequested = True
    End Sub

    Private Sub ClosePicture_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles ClosePicture.MouseEnter
        ClosePicture.Image = My.Resources.close_o
    End Sub

    Private Sub ClosePicture_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ClosePicture.MouseLeave
        ClosePicture.Image = My.Resources.close_n
    End Sub

    Private Sub ReportForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.Left Then isDragging = False
    End Sub

    Public Sub PopulateResults()
        Dim doneCount As Integer
        Dim items As Object
        Dim item As ListViewItem
        Dim info As String
        Dim pendingItem, resultItem As ListViewItem
        Dim latency As String

        Try
            isUpdating = True
            stopRequested = False
            isFinished = False
            ScanProgress.Value = 0
            doneCount = 0

            items = App.HostCore.ProgressForm.ProxyList.GetItems()
            For Each item In items
                Application.DoEvents()
                Try
                    If stopRequested Then Exit For

                    info = item.SubItems(4).Text
                    item.SubItems(3).Text = ""
                    item.SubItems(3).ForeColor = Color.Gray

                    pendingItem = New ListViewItem
                    pendingItem.Text = item.Text
                    pendingItem.SubItems.Add(item.SubItems(1).Text)
                    pendingItem.SubItems.Add(item.SubItems(2).Text)
                    pendingItem.SubItems.Add("")
                    pendingItem.SubItems.Add(item.SubItems(4).Text)
                    pendingItem.SubItems.Add(item.SubItems(5).Text)
                    pendingItem.SubItems(3).ForeColor = Color.Gray
                    App.HostCore.ProgressForm.ProxyList.SetItem(item.Index, pendingItem)
                    Application.DoEvents()

                    resultItem = New ListViewItem
                    resultItem.Text = item.Text
                    resultItem.SubItems.Add(item.SubItems(1).Text)
                    resultItem.SubItems.Add(item.SubItems(2).Text)
                    Try
                        latency = Settings.GetPing(item.SubItems(1).Text)
                        If latency = StartupHelper.DecodeString(ChrW(0)) Then
                            resultItem.SubItems.Add(latency)
                            resultItem.SubItems(3).ForeColor = Color.Black
                        ElseIf CDbl(latency) < 300 Then
                            resultItem.SubItems.Add(latency & StartupHelper.DecodeString(ChrW(31) & "RL"))
                            resultItem.SubItems(3).ForeColor = Color.Green
                        ElseIf CDbl(latency) < 500 Then
                            resultItem.SubItems.Add(latency & StartupHelper.DecodeString(ChrW(31) & "RL"))
                            resultItem.SubItems(3).ForeColor = Color.Orange
                        Else
                            resultItem.SubItems.Add(latency & StartupHelper.DecodeString(ChrW(31) & "RL"))
                            resultItem.SubItems(3).ForeColor = Color.Red
                        End If
                    Catch ex As Exception
                        resultItem.SubItems.Add(StartupHelper.DecodeString(ChrW(0)))
                        resultItem.SubItems(3).ForeColor = Color.Black
                    End Try
                    resultItem.SubItems.Add(item.SubItems(4).Text)
                    resultItem.SubItems.Add(item.SubItems(5).Text)
                    App.HostCore.ProgressForm.ProxyList.SetItem(item.Index, resultItem)

                    doneCount = doneCount + 1
                    ScanProgress.Value = CInt(Math.Round(100 / items.Count * doneCount))
                    Application.DoEvents()
                Catch ex As Exception
                End Try
            Next

            isUpdating = False
            isFinished = True
        Catch ex As Exception
        End Try

        Me.Close()     'return and close previous form

    End Sub

    Private Sub ActionLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ActionLinkLabel.LinkClicked
        stopRequested = True
    End Sub


End Class
