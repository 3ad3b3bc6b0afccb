Public Class RatingFormTests

    Private Shared ReadOnly Browsers As String() = {"Ffox", "Ie", "Opera", "Torch", "Maxthon", "Chrome"}

    Private Shared Function Star(form As RatingForm, browser As String, slot As String, number As Integer) As StarPictureBox
        Return Member(form, browser & "Slot" & slot & number)
    End Function

    Private Shared Function IsLit(picture As StarPictureBox) As Boolean
        Return DirectCast(picture.Image, Bitmap).GetPixel(8, 8) = ___zalroto.My.Resources.star_s_over.GetPixel(8, 8)
    End Function

    ''' <summary>The number of lit stars in a row, checking that they are stars 1 to that number.</summary>
    Private Shared Function LitCount(form As RatingForm, browser As String, slot As String) As Integer
        Dim count As Integer = 0
        For k As Integer = 1 To 5
            If IsLit(Star(form, browser, slot, k)) Then
                Assert.Equal(k - 1, count)
                count = k
            End If
        Next
        Return count
    End Function

    ''' <summary>Clicks a star as a person does: enter it, click, leave, then one refresh tick.</summary>
    Private Shared Sub Rate(form As RatingForm, browser As String, slot As String, number As Integer)
        Dim picture = Star(form, browser, slot, number)
        Raise(picture, "MouseEnter")
        Raise(picture, "Click")
        Raise(picture, "MouseLeave")
        Raise(form.RateRefreshTimer, "Tick")
    End Sub

    ''' <summary>Moves the pointer across a row, so the refresh redraws it from now on.</summary>
    Private Shared Sub Pass(form As RatingForm, browser As String, slot As String)
        Raise(Star(form, browser, slot, 1), "MouseEnter")
        Raise(Star(form, browser, slot, 1), "MouseLeave")
    End Sub

    <Fact>
    Sub TrayMenuOpensTheWindowAndAClickStoresTheRating()
        Dim form As RatingForm = Global.___zalroto.My.MyProject.Forms.RatingForm
        Using main As New LayoutForm
            main.Show()
            Raise(main.BrowserRatingMenuItem, "Click")
        End Using
        Assert.True(form.Visible)
        Assert.NotEqual(FontSets.GetHighlightColor(FontSets.ColorGetter), form.LinkLabel4.ForeColor)
        Rate(form, "Opera", "P", 3)
        Assert.Equal(3, LitCount(form, "Opera", "P"))
        Assert.Equal(FontSets.GetHighlightColor(FontSets.ColorGetter), form.LinkLabel4.ForeColor)
        form.Close()
    End Sub

    <Fact>
    Sub EnteringStarKLightsStarsOneToKAndLeavingGreysTheRow()
        Using form As New RatingForm
            For Each browser As String In Browsers
                For Each slot As String In {"T", "P", "A", "O"}
                    For k As Integer = 1 To 5
                        Raise(Star(form, browser, slot, k), "MouseEnter")
                        Assert.True(k = LitCount(form, browser, slot), browser & slot & k)
                        Raise(Star(form, browser, slot, k), "MouseLeave")
                        Assert.True(0 = LitCount(form, browser, slot), browser & slot & k)
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Sub EveryStarStoresItsOwnRating()
        Using form As New RatingForm
            For Each browser As String In Browsers
                For Each slot As String In {"T", "P", "A", "O"}
                    For k As Integer = 5 To 1 Step -1
                        Rate(form, browser, slot, k)
                        Assert.True(k = LitCount(form, browser, slot), browser & slot & k)
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Sub OverallRowShowsTheRoundedAverageUntilItIsRated()
        Using form As New RatingForm
            Pass(form, "Ffox", "O")
            Rate(form, "Ffox", "T", 2)
            Rate(form, "Ffox", "P", 3)
            Assert.Equal(2, LitCount(form, "Ffox", "O"))
            Rate(form, "Ffox", "A", 5)
            Assert.Equal(3, LitCount(form, "Ffox", "O"))
            Rate(form, "Ffox", "O", 1)
            Assert.Equal(1, LitCount(form, "Ffox", "O"))
            Assert.Equal(FontSets.GetHighlightColor(FontSets.ColorGetter), form.LinkLabel2.ForeColor)
        End Using
    End Sub

    <Fact>
    Sub ChromeRowsAndAverageRedraw()
        Using form As New RatingForm
            Pass(form, "Chrome", "O")
            Rate(form, "Chrome", "A", 4)
            Assert.Equal(4, LitCount(form, "Chrome", "A"))
            Assert.Equal(1, LitCount(form, "Chrome", "O"))
            Assert.Equal(FontSets.GetHighlightColor(FontSets.ColorGetter), form.LinkLabel7.ForeColor)
        End Using
    End Sub

End Class
