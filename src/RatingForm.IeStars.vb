' Turns three rows of five star controls into a hover-preview rating input, with the rows labelled
' 2, 3 and 4 in the row comments and backed by the P, A and O controls in that order. Each
' MouseEnter handler assigns star_s_over to stars 1 through N of its row and star_s_gray2 to the
' rest, and each MouseLeave handler assigns star_s_gray2 to all five, without reading any prior
' state. Each Click handler repaints nothing and only calls ApplyScore with 2, the row number and
' the star's position. Each row owns one Boolean, _ieRedrawP, _ieRedrawA or _ieRedrawO, which the
' row's Enter handlers set to False and its Leave handlers set to True, in both cases after the
' images are assigned.
Partial Public NotInheritable Class RatingForm
    Inherits Form

#Region "Star Rate Hover Events"


    '
    ' Row 2 Star Hovers
    '
    Private Sub IeSlotP3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Leaving any star paints all five of the row's stars with star_s_gray2. Every handler
        ' rewrites the whole row, so the row's look depends only on which handler ran last, never
        ' on earlier state.
        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' True is written only by Leave handlers and False only by Enter handlers, so after any
        ' row 2 hover event the flag tells which kind ran last: here, True after a leave.
        _ieRedrawP = True

    End Sub

    ''' <summary>
    ''' Like every handler in this file, it has no Handles clause, so it runs only once attached to
    ''' an event with AddHandler; an unattached star shows no preview and sends no score.
    ''' </summary>
    Private Sub IeSlotP4_Click(ByVal o As Object, ByVal s As EventArgs)

        ' The middle 2 is the row, matching the Row 2 comment, and 4 is this star's position; the
        ' leading 2 is the same in every ApplyScore call here, so only the last two values tell
        ' the stars apart.
        ApplyScore(2, 2, 4)

    End Sub

    Private Sub IeSlotP4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' Entering a star paints the first N controls of the row with star_s_over and the rest with
        ' star_s_gray2, where N is that star's score. The five controls keep the same order in
        ' every handler of the row, so that order is the star order. Reordering the calls in one
        ' handler shifts which stars light. Here N is 4, matching the score from IeSlotP4_Click,
        ' so only IeSlotP5 stays gray.
        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Set after the five images, so when this Enter handler returns, the row 2 picture and the
        ' False flag describe the same hover.
        _ieRedrawP = False

    End Sub

    ''' <summary>
    ''' Gives the same result as IeSlotP3_MouseLeave: the star the pointer left does not matter,
    ''' since all five go gray whatever the previous preview was.
    ''' </summary>
    Private Sub IeSlotP4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawP = True

    End Sub

    Private Sub IeSlotP5_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Score 5 is the highest a row sends; copying this handler for a new star means changing
        ' both this value and the count of star_s_over lines in its Enter handler so the two keep
        ' matching.
        ApplyScore(2, 2, 5)

    End Sub

    Private Sub IeSlotP5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' N is 5 here, so all five controls get star_s_over, matching the score of 5 from
        ' IeSlotP5_Click.
        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Stays False until some row 2 Leave handler runs; a click on IeSlotP5 in between leaves
        ' it unchanged because Click handlers touch no flag.
        _ieRedrawP = False

    End Sub

    ''' <summary>
    ''' Clears the full five-star preview painted by IeSlotP5_MouseEnter back to five gray stars.
    ''' </summary>
    Private Sub IeSlotP5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawP = True

    End Sub

    '
    ' Row 3 Star Hovers
    '
    Private Sub IeSlotA1_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Example: the pointer enters IeSlotA1, one star lights, and a click here passes row 3
        ' with score 1, the smallest value row 3 sends.
        ApplyScore(2, 3, 1)

    End Sub

    Private Sub IeSlotA1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' Row 3 has its own five controls, from IeSlotA1 as star 1 to IeSlotA5 as
        ' star 5. Entering the first star lights one and leaves four gray.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Only row 3 handlers write _ieRedrawA, so hovering row 2 or row 4 leaves it as it was.
        _ieRedrawA = False

    End Sub

    Private Sub IeSlotA1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ' The row 3 Leave handlers repaint the same way as row 2, but record the hover in
        ' _ieRedrawA, not _ieRedrawP.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawA = True

    End Sub

    Private Sub IeSlotA2_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row 3, score 2; the score equals the count of star_s_over images in IeSlotA2_MouseEnter.
        ApplyScore(2, 3, 2)

    End Sub

    Private Sub IeSlotA2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 2, IeSlotA1 and IeSlotA2 light and the other three stay gray.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawA = False

    End Sub

    Private Sub IeSlotA2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ' Identical repaint to IeSlotA1_MouseLeave; afterwards row 3 shows no lit star, whichever
        ' star was entered before.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawA = True

    End Sub

    Private Sub IeSlotA3_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row 3, score 3, matching the three lit stars of IeSlotA3_MouseEnter.
        ApplyScore(2, 3, 3)

    End Sub

    Private Sub IeSlotA3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 3, IeSlotA1, IeSlotA2 and IeSlotA3 light, and IeSlotA4 and IeSlotA5 stay gray.
        ' This matches the score of 3 passed by IeSlotA3_Click.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawA = False

    End Sub

    Private Sub IeSlotA3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawA = True

    End Sub

    Private Sub IeSlotA4_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Example: hovering IeSlotA4 lights IeSlotA1 to IeSlotA4, and clicking passes 3 as row and
        ' 4 as score, so what the user saw and what is sent agree.
        ApplyScore(2, 3, 4)

    End Sub

    Private Sub IeSlotA4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 4, only IeSlotA5 stays gray.
        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' False here; a later leave from any row 3 star sets it back to True and grays all five.
        _ieRedrawA = False

    End Sub

    Private Sub IeSlotA4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawA = True

    End Sub

    Private Sub IeSlotA5_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Highest score on row 3.
        ApplyScore(2, 3, 5)

    End Sub

    ''' <summary>
    ''' N is 5, so none of row 3 stays gray and the preview matches score 5 from IeSlotA5_Click.
    ''' </summary>
    Private Sub IeSlotA5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _ieRedrawA = False

    End Sub

    Private Sub IeSlotA5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' True again after the full-row clear, as in each row 3 Leave handler.
        _ieRedrawA = True

    End Sub

    '
    ' Row 4 Star Hovers
    '
    Private Sub IeSlotO1_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4 passes 4 as its middle value, and the last value runs from 1 at IeSlotO1 to 5 at
        ' IeSlotO5.
        ApplyScore(2, 4, 1)

    End Sub

    Private Sub IeSlotO1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4 runs from IeSlotO1 as star 1 to IeSlotO5 as star 5. Entering the first
        ' star lights IeSlotO1 alone.
        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row 4 hover state is recorded in _ieRedrawO, so any reader of it is seeing row 4
        ' activity.
        _ieRedrawO = False

    End Sub

    ''' <summary>
    ''' Named for the row rather than a star, but its body matches IeSlotO2_MouseLeave and
    ''' IeSlotO3_MouseLeave line for line: all five O controls go gray and _ieRedrawO turns True.
    ''' </summary>
    Private Sub IeRowO_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawO = True

    End Sub

    Private Sub IeSlotO2_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4, score 2, agreeing with the two lit stars in IeSlotO2_MouseEnter.
        ApplyScore(2, 4, 2)

    End Sub

    Private Sub IeSlotO2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 2, IeSlotO1 and IeSlotO2 light.
        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row 4 Enter handlers set only _ieRedrawO and leave the row 2 and row 3 flags alone.
        _ieRedrawO = False

    End Sub

    ''' <summary>
    ''' Clears row 4 exactly as IeRowO_MouseLeave does.
    ''' </summary>
    Private Sub IeSlotO2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawO = True

    End Sub

    Private Sub IeSlotO3_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4, score 3.
        ApplyScore(2, 4, 3)

    End Sub

    Private Sub IeSlotO3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ' With N = 3, IeSlotO1, IeSlotO2 and IeSlotO3 light, and IeSlotO4 and IeSlotO5 stay gray.
        ' This matches the score of 3 from IeSlotO3_Click.
        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawO = False

    End Sub

    ''' <summary>
    ''' Same full gray repaint; the three lit stars from IeSlotO3_MouseEnter go back to
    ''' star_s_gray2.
    ''' </summary>
    Private Sub IeSlotO3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawO = True

    End Sub

    Private Sub IeSlotO4_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Score 4 on row 4. The enter picture for a score of N lights the first N controls of this
        ' row.
        ApplyScore(2, 4, 4)

    End Sub

    ''' <summary>
    ''' N is 4: IeSlotO1 to IeSlotO4 light and IeSlotO5 stays gray, matching score 4 from
    ''' IeSlotO4_Click.
    ''' </summary>
    Private Sub IeSlotO4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawO = False

    End Sub

    Private Sub IeSlotO5_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row 4, score 5, the highest this row sends.
        ApplyScore(2, 4, 5)

    End Sub

    ''' <summary>
    ''' N is 5, so all of row 4 lights; like the other Enter handlers, it sets _ieRedrawO to False
    ''' after the images.
    ''' </summary>
    Private Sub IeSlotO5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)

        ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _ieRedrawO = False

    End Sub

#End Region

End Class
