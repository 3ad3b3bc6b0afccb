Public Class LayoutFormTests

    <Fact>
    Sub MainWindowOpens()
        Using form As New LayoutForm
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.True(form.IsHandleCreated)
        End Using
    End Sub

End Class
