Partial Public NotInheritable Class RatingForm
    Inherits Form

#Region "Star Rate Hover Events"


    '
    ' Row 2 Star Hovers
    '
    Private Sub OnRow2PrimaryEnter(ByVal o As Object, ByVal s As EventArgs)

        ' Entering any star paints all five of the row's stars with star_s_gray2. Every handler
        ' rewrites the whole row, so the row's look depends only on which handler ran last, never
        ' on earlier state.
        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag09 = True

    End Sub

    Private Sub OnRow2Star4Click(ByVal o As Object, ByVal s As EventArgs)

        ' The last argument is the score, 1 to 5, and the middle one matches the row in the
        ' handler's name. The first argument is 2 in every handler here.
        ApplyScore(2, 2, 4)

    End Sub

    Private Sub OnRow2PrimaryLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Leaving a star paints the first N controls of the row with star_s_over and the rest with
        ' star_s_gray2, where N is that star's score. The five controls keep the same order in
        ' every handler of the row, so that order is the star order. Reordering the calls in one
        ' handler shifts which stars light. Here N is 4, matching the score from OnRow2Star4Click,
        ' so only IeSlotP5 stays gray.
        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag09 = False

    End Sub

    Private Sub OnRow2SecondEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag09 = True

    End Sub

    Private Sub OnRow2Star5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 2, 5)

    End Sub

    Private Sub OnRow2SecondLeave(ByVal o As Object, ByVal s As EventArgs)

        ' N is 5 here, so all five controls get star_s_over, matching the score of 5 from
        ' OnRow2Star5Click.
        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag09 = False

    End Sub

    Private Sub OnRow2ThirdEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag09 = True

    End Sub

    '
    ' Row 3 Star Hovers
    '
    Private Sub OnRow3Star1Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 1)

    End Sub

    Private Sub OnRow3PrimaryLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Row 3 has its own five controls, from IeSlotA1 as star 1 to IeSlotA5 as
        ' star 5. Leaving the first star lights one and leaves four gray.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = False

    End Sub

    Private Sub OnRow3PrimaryEnter(ByVal o As Object, ByVal s As EventArgs)

        ' The row 3 Enter handlers repaint the same way as row 2, but record the hover in _flag10,
        ' not _flag09.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star2Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 2)

    End Sub

    Private Sub OnRow3SecondLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 2, IeSlotA1 and IeSlotA2 light and the other three stay gray.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = False

    End Sub

    Private Sub OnRow3SecondEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star3Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 3)

    End Sub

    Private Sub OnRow3ThirdLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 3, FirstName, Country and Street light, and Email and Address stay gray. This
        ' matches the score of 3 passed by OnRow3Star3Click.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = False

    End Sub

    Private Sub OnRow3ThirdEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star4Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 4)

    End Sub

    Private Sub OnRow3FourthLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 4, only IeSlotA5 stays gray.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = False

    End Sub

    Private Sub OnRow3FourthEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = True

    End Sub

    Private Sub OnRow3Star5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 3, 5)

    End Sub

    Private Sub OnRow3FifthLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 5, every control in the row lights.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag10 = False

    End Sub

    Private Sub OnRow3FifthEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag10 = True

    End Sub

    '
    ' Row 4 Star Hovers
    '
    Private Sub OnRow4Star1Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 1)

    End Sub

    Private Sub OnRow4PrimaryLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4 runs from IeSlotO1 as star 1 to IeSlotO5 as star 5. Leaving the first
        ' star lights IeSlotO1 alone.
        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row 4 hover state is recorded here rather than in a _flag field, so any reader of
        ' _firstGroupLocked is seeing row 4 activity.
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4PrimaryEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstGroupLocked = True

    End Sub

    Private Sub OnRow4Star2Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 2)

    End Sub

    Private Sub OnRow4SecondLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 2, IeSlotO1 and IeSlotO2 light.
        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4SecondEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstGroupLocked = True

    End Sub

    Private Sub OnRow4Star3Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 3)

    End Sub

    Private Sub OnRow4ThirdLeave(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 3, Fax, JobTitle and Company light, and Password and MiddleName stay gray. This
        ' matches the score of 3 from OnRow4Star3Click.
        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4ThirdEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstGroupLocked = True

    End Sub

    Private Sub OnRow4Star4Click(ByVal o As Object, ByVal s As EventArgs)

        ' Score 4 on row 4. The leave picture for a score of N lights the first N controls of this
        ' row.
        ApplyScore(2, 4, 4)

    End Sub

    Private Sub OnRow4FourthLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstGroupLocked = False

    End Sub

    Private Sub OnRow4Star5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(2, 4, 5)

    End Sub

    Private Sub OnRow4FifthLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _firstGroupLocked = False

    End Sub

#End Region

End Class
