Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

#Region "Windows 10 settings - star picture box mouseovers"

    ''' <summary>
    ''' Entering greys all five stars, whatever score the row showed, so the row is blank while the
    ''' pointer is over it.
    ''' </summary>
    Private Sub FirstStarEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = True : Return
    End Sub

    Private Sub SelectRating3x3(ByVal o As Object, ByVal s As EventArgs)
        ' The last argument matches the three stars FirstStarLeave leaves highlighted. The middle
        ' 3 is shared by every click handler for the Revision-to-Width row, and every click
        ' handler here passes 6 first.
        Call ApplyScore(6, 3, 3)
    End Sub

    ''' <summary>
    ''' On leave, the first three stars get the highlighted image and the last two stay grey, so the
    ''' row shows three of five.
    ''' </summary>
    Private Sub FirstStarLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = False
    End Sub

#End Region

#Region "Windows 10 settings - star 2 picture box mouseovers"
    ''' <summary>
    ''' This greys the whole Revision-to-Width row, the same as FirstStarEnter.
    ''' </summary>
    Private Sub FirstStarEnterMark(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = True : Return
    End Sub

    Private Sub SelectRating3x4(ByVal o As Object, ByVal s As EventArgs)
        ' Score 4 pairs with FirstStarLeaveMark, which leaves four stars highlighted.
        Call ApplyScore(6, 3, 4)
    End Sub

    ''' <summary>
    ''' Leaving shows four of five highlighted, and only ChromeSlotA5 stays grey.
    ''' </summary>
    Private Sub FirstStarLeaveMark(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = False
    End Sub

#End Region

#Region "Windows 10 settings - star 3 picture box mouseovers"
    ''' <summary>
    ''' This greys the whole Revision-to-Width row, the same as FirstStarEnter.
    ''' </summary>
    Private Sub FirstStarEnterAlt(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = True : Return
    End Sub

    Private Sub SelectRating3x5(ByVal o As Object, ByVal s As EventArgs)
        ' Score 5 pairs with FirstStarLeaveAlt, which highlights all five.
        Call ApplyScore(6, 3, 5)
    End Sub

    ''' <summary>
    ''' Leaving highlights all five stars of the row.
    ''' </summary>
    Private Sub FirstStarLeaveAlt(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _firstStarHovered = False
    End Sub

#End Region

#Region "Windows 10 settings - star 4 picture box mouseovers"
    ''' <summary>
    ''' Although it sits beside SelectRating4x1 and SecondStarLeave, this handler greys the
    ''' Revision-to-Width row and sets _firstStarHovered.
    ''' </summary>
    Private Sub FirstStarEnterBase(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = True : Return
    End Sub

    Private Sub SelectRating4x1(ByVal o As Object, ByVal s As EventArgs)
        ' The middle 4 is shared by every click handler for the Section-to-Branch row. The last
        ' argument counts stars, from 1 here up to 5 in SelectRating4x5.
        Call ApplyScore(6, 4, 1)
    End Sub

    ''' <summary>
    ''' Leaving shows one of five highlighted on the Section-to-Branch row, matching score 1 in
    ''' SelectRating4x1.
    ''' </summary>
    Private Sub SecondStarLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = False
    End Sub

#End Region

#Region "Windows 10 settings - star delicatedata mouseovers"

    ''' <summary>
    ''' This is the same reset as FirstStarEnter, applied to the Section-to-Branch row and tracked
    ''' with _flag23.
    ''' </summary>
    Private Sub SecondStarEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = True : Return
    End Sub

    Private Sub SelectRating4x2(ByVal o As Object, ByVal s As EventArgs)
        ' Score 2 pairs with SecondStarLeaveHover, which leaves two stars highlighted.
        Call ApplyScore(6, 4, 2)
    End Sub

    ''' <summary>
    ''' Leaving shows two of five highlighted.
    ''' </summary>
    Private Sub SecondStarLeaveHover(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = False
    End Sub

#End Region

#Region "Windows 10 settings - star location mouseovers"

    ''' <summary>
    ''' This greys the whole Section-to-Branch row, the same as SecondStarEnter.
    ''' </summary>
    Private Sub SecondStarEnterHover(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = True : Return
    End Sub

    Private Sub SelectRating4x3(ByVal o As Object, ByVal s As EventArgs)
        ' Score 3 pairs with SecondStarLeaveOver.
        Call ApplyScore(6, 4, 3)
    End Sub

    ''' <summary>
    ''' Leaving shows three of five highlighted.
    ''' </summary>
    Private Sub SecondStarLeaveOver(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = False
    End Sub

#End Region

#Region "Windows 10 settings - star terms mouseovers"

    ''' <summary>
    ''' This greys the whole Section-to-Branch row, the same as SecondStarEnter.
    ''' </summary>
    Private Sub SecondStarEnterOver(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = True : Return
    End Sub

    Private Sub SelectRating4x4(ByVal o As Object, ByVal s As EventArgs)
        ' Score 4 pairs with SecondStarLeaveHighlight.
        Call ApplyScore(6, 4, 4)
    End Sub

    ''' <summary>
    ''' Leaving shows four of five highlighted, and only ChromeSlotO5 stays grey.
    ''' </summary>
    Private Sub SecondStarLeaveHighlight(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = False
    End Sub

#End Region

#Region "Windows 10 settings - star aboutme mouseovers"

    ''' <summary>
    ''' This greys the whole Section-to-Branch row, the same as SecondStarEnter.
    ''' </summary>
    Private Sub SecondStarEnterHighlight(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = True : Return
    End Sub

    Private Sub SelectRating4x5(ByVal o As Object, ByVal s As EventArgs)
        ' Score 5 pairs with SecondStarLeaveFocus, which highlights the whole row.
        Call ApplyScore(6, 4, 5)
    End Sub

    ''' <summary>
    ''' Leaving highlights all five stars of the Section-to-Branch row.
    ''' </summary>
    Private Sub SecondStarLeaveFocus(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag23 = False
    End Sub

#End Region

#Region "Windows 10 settings - star 4 mouseovers"

    ''' <summary>
    ''' This greys the whole Section-to-Branch row, the same as SecondStarEnter.
    ''' </summary>
    Private Sub SecondStarEnterFocus(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag23 = True : Return
    End Sub

    ''' <summary>
    ''' Refreshes every star display first, then lets waiting window messages run.
    ''' </summary>
    Private Sub InitializeRatingForm(ByVal o As Object, ByVal s As EventArgs)
        Call UpdateStars()
        Call UpdateStarImages()
        Call UpdateStarImages2()
        Call RefreshStarIcons()
        Call UpdateBuyStars()
        Call UpdateStarImages3()
        ' Runs last, once all six star refresh calls have been made.
        Application.DoEvents()
    End Sub
#End Region

End Class
