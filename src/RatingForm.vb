Partial Public NotInheritable Class RatingForm
    Inherits Form

    ''' <summary>
    ''' Stores one star rating and refreshes that category's label. is_Number picks the category (1
    ''' to 6) and is_Type picks the slot (1 to 4). Slots 1 to 3 feed the category average; slot 4 is
    ''' kept apart and never enters it.
    ''' </summary>
    Private Sub ApplyScore(ByVal is_Number As Integer, ByVal is_Type As Integer, ByVal is_rating As Integer)


        ' Any exception ends the method quietly. A value already stored before the failure stays
        ' stored, even if the average or the label was not updated.
        Try
            ' An is_Number outside 1 to 6 matches no case and changes nothing.
            Select Case is_Number
                Case 1
                    ' An is_Type outside 1 to 4 stores nothing, but the average, colour and tag
                    ' below are still recomputed.
                    Select Case is_Type
                        Case 1
                            ' The fields are not numbered in slot order. In category 1, slot 1 is
                            ' _counter05 and the average is _counter04. The other categories
                            ' follow the same shifted pattern.
                            _counter05 = is_rating
                        Case 2
                            _counter01 = is_rating
                        Case 3
                            _counter02 = is_rating
                        Case 4
                            _counter03 = is_rating
                    End Select
                    ' "/" on Integers gives a Double here, so the average is rounded rather than
                    ' truncated. For example, 4 + 5 + 5 = 14, and 14 / 3 = 4.67, which rounds to
                    ' 5. Slots not yet rated still hold 0, so a single 5 gives 5 / 3 = 1.67, which
                    ' rounds to 2. An Integer sum over 3 never lands on .5, so Math.Round's
                    ' round-half-to-even rule never comes into play.
                    _counter04 = CInt(Math.Round((_counter05 + _counter01 + _counter02) / 3))
                    ' The label is recoloured only after the average is stored, so it reflects the
                    ' current rating.
                    ShadowStyles.SetLabelColor(LinkLabel2, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    ' The tag is set on every call, including the first rating of the category.
                    LinkLabel2.Tag = StartupHelper.DecodeString("z")
                Case 2
                    Select Case is_Type
                        Case 1
                            _counter15 = is_rating
                        Case 2
                            _counter11 = is_rating
                        Case 3
                            _counter12 = is_rating
                        Case 4
                            _counter13 = is_rating
                    End Select
                    _counter14 = CInt(Math.Round((_counter15 + _counter11 + _counter12) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel3, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel3.Tag = StartupHelper.DecodeString("z")
                Case 3
                    Select Case is_Type
                        Case 1
                            _counter10 = is_rating
                        Case 2
                            _counter06 = is_rating
                        Case 3
                            _counter07 = is_rating
                        Case 4
                            _counter08 = is_rating
                    End Select
                    _counter09 = CInt(Math.Round((_counter10 + _counter06 + _counter07) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel4, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel4.Tag = StartupHelper.DecodeString("z")
                Case 4
                    Select Case is_Type
                        Case 1
                            _counter20 = is_rating
                        Case 2
                            _counter16 = is_rating
                        Case 3
                            _counter17 = is_rating
                        Case 4
                            _counter18 = is_rating
                    End Select
                    _counter19 = CInt(Math.Round((_counter20 + _counter16 + _counter17) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel5, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel5.Tag = StartupHelper.DecodeString("z")
                ' In category 5, slot 1 is _contactRatingLevel and slot 4 is _buyRatingLevel. Only
                ' slots 1 to 3 are averaged into _counter24.
                Case 5
                    Select Case is_Type
                        Case 1
                            _contactRatingLevel = is_rating
                        Case 2
                            _counter21 = is_rating
                        Case 3
                            _counter22 = is_rating
                        Case 4
                            _buyRatingLevel = is_rating
                    End Select
                    _counter24 = CInt(Math.Round((_contactRatingLevel + _counter21 + _counter22) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel6, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel6.Tag = StartupHelper.DecodeString("z")
                ' In category 6, _bonusRating fills slot 3 and counts toward the average in
                ' _counter29. _categoryFourScore is the separate slot 4 value.
                Case 6
                    Select Case is_Type
                        Case 1
                            _categoryOneScore = is_rating
                        Case 2
                            _categoryTwoScore = is_rating
                        Case 3
                            _bonusRating = is_rating
                        Case 4
                            _categoryFourScore = is_rating
                    End Select
                    _counter29 = CInt(Math.Round((_categoryOneScore + _categoryTwoScore + _bonusRating) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel7, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel7.Tag = StartupHelper.DecodeString("z")
            End Select
        Catch ye As Exception
            ' The caller gets no sign that the update failed.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Star one of the first row sets category 3, slot 1, to 1. Stars two to five set the same slot
    ''' to 2 to 5.
    ''' </summary>
    Private Sub SelectScoreOne(s As Object, e As EventArgs)

        ApplyScore(3, 1, 1)

    End Sub
    ''' <summary>
    ''' On leave, the first row shows the star under the pointer and every star before it as "over",
    ''' and the rest as gray. This handler lights one star; the star-five handler lights all five.
    ''' </summary>
    Private Sub OnStarOneMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = False

    End Sub
    ''' <summary>
    ''' On enter, every star in the first row is reset to gray before the flag is raised. This is
    ''' the same for all five stars.
    ''' </summary>
    Private Sub OnStarOneMouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = True

    End Sub
    Private Sub SelectScoreTwo(s As Object, e As EventArgs)

        ApplyScore(3, 1, 2)

    End Sub
    Private Sub OnStarTwoMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = False

    End Sub
    Private Sub OnStarTwoMouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = True

    End Sub
    Private Sub SelectScoreThree(s As Object, e As EventArgs)

        ApplyScore(3, 1, 3)

    End Sub
    Private Sub OnStarThreeMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = False

    End Sub
    Private Sub OnStarThreeMouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = True

    End Sub
    Private Sub SelectScoreFour(s As Object, e As EventArgs)

        ApplyScore(3, 1, 4)

    End Sub
    Private Sub OnStarFourMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = False

    End Sub
    Private Sub OnStarFourMouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = True

    End Sub
    Private Sub SelectScoreFive(s As Object, e As EventArgs)

        ApplyScore(3, 1, 5)

    End Sub
    Private Sub OnStarFiveMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag08 = False

    End Sub
    Private Sub OnStarFiveMouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag08 = True

    End Sub
    ''' <summary>
    ''' Star six starts the second row and writes category 3, slot 2. Its rating counts from 1
    ''' again, not from 6.
    ''' </summary>
    Private Sub SelectScoreSix(s As Object, e As EventArgs)

        ApplyScore(3, 2, 1)

    End Sub
    ''' <summary>
    ''' The second row uses its own five images and _flag05, so it never alters the first row's
    ''' stars.
    ''' </summary>
    Private Sub OnStarSixMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = False

    End Sub
    Private Sub OnStarSixMouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = True

    End Sub
    Private Sub SelectScoreSeven(s As Object, e As EventArgs)

        ApplyScore(3, 2, 2)

    End Sub
    Private Sub OnStarSevenMouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = False

    End Sub
End Class
