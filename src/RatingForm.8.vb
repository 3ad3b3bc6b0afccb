Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

#Region "star variables controlling VB"

#End Region

#Region "function for star rating each option"

    ''' <summary>
    ''' Leaving star N of a row draws stars 1 to N with star_s_over and the rest with star_s_gray2.
    ''' Here N is 1. All five images are set each time, so no star keeps an image from an earlier
    ''' hover.
    ''' </summary>
    Private Sub RowOneStar1Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = False

    End Sub
    ''' <summary>
    ''' Entering any star of row one greys all five stars, whichever star was entered. A row's five
    ''' Enter handlers differ only in their names.
    ''' </summary>
    Private Sub RowOneStar1Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = True

    End Sub

    ''' <summary>
    ''' In every click handler the first argument to ApplyScore is 5. The last two are a row and a
    ''' position one past the clicked star; for example, star 1 of row one sends (5, 1, 2).
    ''' </summary>
    Private Sub RowOneStar1Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 1, 2)
    End Sub

    ''' <summary>
    ''' Star 2 lights two stars. Each later Leave handler lights one more, up to all five for star
    ''' 5.
    ''' </summary>
    Private Sub RowOneStar2Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = False

    End Sub
    Private Sub RowOneStar2Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = True

    End Sub

    Private Sub RowOneStar2Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 1, 3)
    End Sub

    Private Sub RowOneStar3Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = False

    End Sub
    Private Sub RowOneStar3Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = True

    End Sub

    Private Sub RowOneStar3Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 1, 4)
    End Sub

    Private Sub RowOneStar4Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = False

    End Sub
    Private Sub RowOneStar4Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = True

    End Sub

    Private Sub RowOneStar4Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 1, 5)
    End Sub

    Private Sub RowOneStar5Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag20 = False

    End Sub
    Private Sub RowOneStar5Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag20 = True

    End Sub

    ''' <summary>
    ''' Here the pair moves to the next row's first position. Star 5 of row one sends (5, 2, 1) and
    ''' star 5 of row two sends (5, 3, 1).
    ''' </summary>
    Private Sub RowOneStar5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 1)
    End Sub

    ''' <summary>
    ''' Row two's five stars are MaxthonSlotP1, MaxthonSlotP2, MaxthonSlotP3, MaxthonSlotP4 and
    ''' MaxthonSlotP5, in that order. The order of these calls decides which controls light for each
    ''' position, so every row-two handler must keep the same order.
    ''' </summary>
    Private Sub RowTwoStar1Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row two's state is held in _flag17, not _flag20. Swapping them would let one row's hover
        ' state overwrite the other's.
        _flag17 = False

    End Sub
    Private Sub RowTwoStar1Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = True

    End Sub

    Private Sub RowTwoStar1Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 2)
    End Sub

    Private Sub RowTwoStar2Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = False

    End Sub
    Private Sub RowTwoStar2Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = True

    End Sub

    Private Sub RowTwoStar2Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 3)
    End Sub

    Private Sub RowTwoStar3Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = False

    End Sub
    Private Sub RowTwoStar3Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = True

    End Sub

    Private Sub RowTwoStar3Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 4)
    End Sub

    Private Sub RowTwoStar4Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = False

    End Sub
    Private Sub RowTwoStar4Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = True

    End Sub

    Private Sub RowTwoStar4Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 5)
    End Sub

    Private Sub RowTwoStar5Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag17 = False

    End Sub
    Private Sub RowTwoStar5Enter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag17 = True

    End Sub

    Private Sub RowTwoStar5Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 3, 1)
    End Sub

    ''' <summary>
    ''' Row three's stars are MaxthonSlotA1, MaxthonSlotA2, MaxthonSlotA3, MaxthonSlotA4 and
    ''' MaxthonSlotA5, in that order. As in the other rows, the call order sets which control stands
    ''' for each position.
    ''' </summary>
    Private Sub RowThreeStar1Leave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row three keeps its hover state in _firstGroupHovered.
        _firstGroupHovered = False

    End Sub
#End Region
End Class
