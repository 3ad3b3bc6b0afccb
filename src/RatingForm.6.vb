Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike the per-star handlers of the other rows, this lights all five FfoxSlotO stars
    ''' whichever star was left, so this row always shows the full five after a Leave.
    ''' </summary>
    Private Sub LeaveGroupOne(o As Object, s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Cleared after the repaint, matching the order in EnterGroupOne.
        _flag03 = False
    End Sub
    Private Sub EnterGroupOne(o As Object, s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' The flag is set only after all five images are applied, so it turns True once the whole
        ' row is grey.
        _flag03 = True
    End Sub

    ''' <summary>
    ''' Every ApplyScore call here passes 4 as the first argument. The second and third follow the
    ''' handler's name: ApplyRow1Star1 passes row 1, star 1. ApplyRow1 handlers are numbered from 1
    ''' while the star handlers beside them are named GroupTwo, so keep the numbers passed as they
    ''' are when renaming either set.
    ''' </summary>
    Private Sub ApplyRow1Star1(o As Object, s As EventArgs)
        ApplyScore(4, 1, 1)
    End Sub
    ''' <summary>
    ''' Every LeaveGroupTwoStarN handler sets all five stars, not only star N. If star 4 was lit
    ''' before, stars 2 to 4 must go back to grey or the row keeps showing the longer score. Stars 1
    ''' to N get star_s_over and the rest star_s_gray2: star 3 gives three lit and two grey.
    ''' </summary>
    Private Sub LeaveGroupTwoStar1(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = False
    End Sub
    ''' <summary>
    ''' Every Enter handler of a row greys all five stars whichever star it is named for, so
    ''' EnterGroupTwoStar1 to EnterGroupTwoStar5 have the same effect. Only the Leave handlers
    ''' differ by star.
    ''' </summary>
    Private Sub EnterGroupTwoStar1(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = True
    End Sub

    Private Sub ApplyRow1Star2(o As Object, s As EventArgs)
        ApplyScore(4, 1, 2)
    End Sub
    Private Sub LeaveGroupTwoStar2(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = False
    End Sub
    Private Sub EnterGroupTwoStar2(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = True
    End Sub

    Private Sub ApplyRow1Star3(o As Object, s As EventArgs)
        ApplyScore(4, 1, 3)
    End Sub
    Private Sub LeaveGroupTwoStar3(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = False
    End Sub
    Private Sub EnterGroupTwoStar3(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = True
    End Sub

    Private Sub ApplyRow1Star4(o As Object, s As EventArgs)
        ApplyScore(4, 1, 4)
    End Sub
    Private Sub LeaveGroupTwoStar4(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = False
    End Sub
    Private Sub EnterGroupTwoStar4(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = True
    End Sub

    Private Sub ApplyRow1Star5(o As Object, s As EventArgs)
        ApplyScore(4, 1, 5)
    End Sub
    Private Sub LeaveGroupTwoStar5(o As Object, s As EventArgs)
        ' Star 5 is the only Leave handler in this row that lights every star. It is the highest
        ' preview this row can show.
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _firstStarActive = False
    End Sub
    Private Sub EnterGroupTwoStar5(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive = True
    End Sub


    ''' <summary>
    ''' Row 2 calls pass 2 as the second argument and sit beside the GroupThree star handlers. The
    ''' same numbering offset as row 1 applies.
    ''' </summary>
    Private Sub ApplyRow2Star1(o As Object, s As EventArgs)
        ApplyScore(4, 2, 1)
    End Sub
    ''' <summary>
    ''' Same pattern as the GroupTwo row: stars 1 to N get star_s_over and the rest star_s_gray2,
    ''' and all five are set every time. Leaving star 2 after star 4 lit greys stars 3 and 4 again.
    ''' </summary>
    Private Sub LeaveGroupThreeStar1(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = False
    End Sub
    Private Sub EnterGroupThreeStar1(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = True
    End Sub

    Private Sub ApplyRow2Star2(o As Object, s As EventArgs)
        ApplyScore(4, 2, 2)
    End Sub
    Private Sub LeaveGroupThreeStar2(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = False
    End Sub
    Private Sub EnterGroupThreeStar2(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = True
    End Sub

    Private Sub ApplyRow2Star3(o As Object, s As EventArgs)
        ApplyScore(4, 2, 3)
    End Sub
    Private Sub LeaveGroupThreeStar3(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = False
    End Sub
    Private Sub EnterGroupThreeStar3(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = True
    End Sub

    Private Sub ApplyRow2Star4(o As Object, s As EventArgs)
        ApplyScore(4, 2, 4)
    End Sub
    Private Sub LeaveGroupThreeStar4(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = False
    End Sub
    Private Sub EnterGroupThreeStar4(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = True
    End Sub

    Private Sub ApplyRow2Star5(o As Object, s As EventArgs)
        ApplyScore(4, 2, 5)
    End Sub
    ''' <summary>
    ''' As in the GroupTwo row, star 5 lights all five GroupThree stars.
    ''' </summary>
    Private Sub LeaveGroupThreeStar5(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag13 = False
    End Sub

End Class
