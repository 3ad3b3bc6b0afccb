Partial Public NotInheritable Class RatingForm
    Inherits Form

    ''' <summary>
    ''' Stores one star rating and refreshes that category's label. category picks the category (1
    ''' to 6) and slot picks the slot (1 to 4). Slots 1 to 3 feed the category average; slot 4 is
    ''' kept apart and never enters it.
    ''' </summary>
    Private Sub ApplyScore(ByVal category As Integer, ByVal slot As Integer, ByVal rating As Integer)


        ' Any exception ends the method quietly. A value already stored before the failure stays
        ' stored, even if the average or the label was not updated.
        Try
            ' A category outside 1 to 6 matches no case and changes nothing.
            Select Case category
                Case 1
                    ' A slot outside 1 to 4 stores nothing, but the average, colour and tag
                    ' below are still recomputed.
                    Select Case slot
                        Case 1
                            ' Slots 1 to 4 are the T, P, A and O rows. In category 1, slot 1 is
                            ' _ffoxScoreT and the average is _ffoxAverage. The other categories
                            ' follow the same pattern.
                            _ffoxScoreT = rating
                        Case 2
                            _ffoxScoreP = rating
                        Case 3
                            _ffoxScoreA = rating
                        Case 4
                            _ffoxScoreO = rating
                    End Select
                    ' "/" on Integers gives a Double here, so the average is rounded rather than
                    ' truncated. For example, 4 + 5 + 5 = 14, and 14 / 3 = 4.67, which rounds to
                    ' 5. Slots not yet rated still hold 0, so a single 5 gives 5 / 3 = 1.67, which
                    ' rounds to 2. An Integer sum over 3 never lands on .5, so Math.Round's
                    ' round-half-to-even rule never comes into play.
                    _ffoxAverage = CInt(Math.Round((_ffoxScoreT + _ffoxScoreP + _ffoxScoreA) / 3))
                    ' The label is recoloured only after the average is stored, so it reflects the
                    ' current rating.
                    ShadowStyles.SetLabelColor(LinkLabel2, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    ' The tag is set on every call, including the first rating of the category.
                    LinkLabel2.Tag = StartupHelper.DecodeString("z")
                Case 2
                    Select Case slot
                        Case 1
                            _ieScoreT = rating
                        Case 2
                            _ieScoreP = rating
                        Case 3
                            _ieScoreA = rating
                        Case 4
                            _ieScoreO = rating
                    End Select
                    _ieAverage = CInt(Math.Round((_ieScoreT + _ieScoreP + _ieScoreA) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel3, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel3.Tag = StartupHelper.DecodeString("z")
                Case 3
                    Select Case slot
                        Case 1
                            _operaScoreT = rating
                        Case 2
                            _operaScoreP = rating
                        Case 3
                            _operaScoreA = rating
                        Case 4
                            _operaScoreO = rating
                    End Select
                    _operaAverage = CInt(Math.Round((_operaScoreT + _operaScoreP + _operaScoreA) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel4, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel4.Tag = StartupHelper.DecodeString("z")
                Case 4
                    Select Case slot
                        Case 1
                            _torchScoreT = rating
                        Case 2
                            _torchScoreP = rating
                        Case 3
                            _torchScoreA = rating
                        Case 4
                            _torchScoreO = rating
                    End Select
                    _torchAverage = CInt(Math.Round((_torchScoreT + _torchScoreP + _torchScoreA) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel5, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel5.Tag = StartupHelper.DecodeString("z")
                ' In category 5, slot 1 is _maxthonScoreT and slot 4 is _maxthonScoreO. Only
                ' slots 1 to 3 are averaged into _maxthonAverage.
                Case 5
                    Select Case slot
                        Case 1
                            _maxthonScoreT = rating
                        Case 2
                            _maxthonScoreP = rating
                        Case 3
                            _maxthonScoreA = rating
                        Case 4
                            _maxthonScoreO = rating
                    End Select
                    _maxthonAverage = CInt(Math.Round((_maxthonScoreT + _maxthonScoreP + _maxthonScoreA) / 3))
                    ShadowStyles.SetLabelColor(LinkLabel6, FontSets.GetHighlightColor(FontSets.ColorGetter), ShadowStyles.ColorSetter)
                    LinkLabel6.Tag = StartupHelper.DecodeString("z")
                ' In category 6, _chromeScoreA fills slot 3 and counts toward the average in
                ' _chromeAverage. _chromeScoreO is the separate slot 4 value.
                Case 6
                    Select Case slot
                        Case 1
                            _chromeScoreT = rating
                        Case 2
                            _chromeScoreP = rating
                        Case 3
                            _chromeScoreA = rating
                        Case 4
                            _chromeScoreO = rating
                    End Select
                    _chromeAverage = CInt(Math.Round((_chromeScoreT + _chromeScoreP + _chromeScoreA) / 3))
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
    Private Sub OperaSlotT1_Click(s As Object, e As EventArgs)

        ApplyScore(3, 1, 1)

    End Sub
    ''' <summary>
    ''' On enter, the first row shows the star under the pointer and every star before it as "over",
    ''' and the rest as gray. This handler lights one star; the star-five handler lights all five.
    ''' </summary>
    Private Sub OperaSlotT1_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = False

    End Sub
    ''' <summary>
    ''' On leave, every star in the first row is reset to gray before the flag is raised. This is
    ''' the same for all five stars.
    ''' </summary>
    Private Sub OperaSlotT1_MouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = True

    End Sub
    Private Sub OperaSlotT2_Click(s As Object, e As EventArgs)

        ApplyScore(3, 1, 2)

    End Sub
    Private Sub OperaSlotT2_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = False

    End Sub
    Private Sub OperaSlotT2_MouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = True

    End Sub
    Private Sub OperaSlotT3_Click(s As Object, e As EventArgs)

        ApplyScore(3, 1, 3)

    End Sub
    Private Sub OperaSlotT3_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = False

    End Sub
    Private Sub OperaSlotT3_MouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = True

    End Sub
    Private Sub OperaSlotT4_Click(s As Object, e As EventArgs)

        ApplyScore(3, 1, 4)

    End Sub
    Private Sub OperaSlotT4_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = False

    End Sub
    Private Sub OperaSlotT4_MouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = True

    End Sub
    Private Sub OperaSlotT5_Click(s As Object, e As EventArgs)

        ApplyScore(3, 1, 5)

    End Sub
    Private Sub OperaSlotT5_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _operaRedrawT = False

    End Sub
    Private Sub OperaSlotT5_MouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawT = True

    End Sub
    ''' <summary>
    ''' Star six starts the second row and writes category 3, slot 2. Its rating counts from 1
    ''' again, not from 6.
    ''' </summary>
    Private Sub OperaSlotP1_Click(s As Object, e As EventArgs)

        ApplyScore(3, 2, 1)

    End Sub
    ''' <summary>
    ''' The second row uses its own five images and _operaRedrawP, so it never alters the first
    ''' row's stars.
    ''' </summary>
    Private Sub OperaSlotP1_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = False

    End Sub
    Private Sub OperaSlotP1_MouseLeave(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = True

    End Sub
    Private Sub OperaSlotP2_Click(s As Object, e As EventArgs)

        ApplyScore(3, 2, 2)

    End Sub
    Private Sub OperaSlotP2_MouseEnter(s As Object, e As EventArgs)

        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = False

    End Sub
End Class
