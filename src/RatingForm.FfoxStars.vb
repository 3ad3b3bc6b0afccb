' Drives four rows of five star buttons on the rating form: hovering a star lights part of its
' row, leaving the row greys it, and clicking a star passes a score to ApplyScore. Every click
' handler passes 1, then the row's number (T is 1, P is 2, A is 3, O is 4), then the star's
' position from 1 to 5. That position equals the number of stars the matching enter handler
' lights. Each enter and leave handler assigns all five slots of its row through
' ButtonStyles.SetImage with ButtonStyles.Normal, using star_s_over or star_s_gray2. It then sets
' that row's _ffoxRedraw flag: False after an enter, True after a leave. Rows T and P are greyed
' by handlers that cover the whole row, while rows A and O have a leave handler for each star.
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

#Region "image animation"
    ''' <summary>
    ''' Every hover handler assigns all five slots of its row, so the handler that runs last
    ''' fully decides how the row looks and no image is left over from an earlier handler. The
    ''' MouseLeave handlers put star_s_gray2 on all five slots.
    ''' </summary>
    Private Sub GreyFfoxRowP(ByVal o As Object, ByVal s As EventArgs)
        ' Gives exactly the images and flag value of FfoxRowP_MouseLeave, so the two are
        ' interchangeable as resets for row P; a change made to one must be repeated in the other,
        ' or the row will look different depending on which one ran.
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' True marks that row P was last reset to grey rather than lit by one of its enter
        ' handlers.
        _ffoxRedrawP = True
    End Sub

    ''' <summary>
    ''' Top star of row P passes 1, 2, 5, and five is also the number of stars FfoxSlotP5_MouseEnter
    ''' lights.
    ''' </summary>
    Private Sub FfoxSlotP5_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 2, 5)
    End Sub

    ''' <summary>
    ''' This enter handler puts star_s_over on all five first-row slots.
    ''' </summary>
    Private Sub FfoxSlotP5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' With N equal to 5, no slot in row P is left grey, so the hover shows the same count that
        ' FfoxSlotP5_Click passes as its third argument.
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' False records that row P shows an enter handler's lit pattern; here only
        ' FfoxRowP_MouseLeave and GreyFfoxRowP set it back to True.
        _ffoxRedrawP = False
    End Sub

    ''' <summary>
    ''' Leave handler for all of row P: it repaints all five slots, not only the star the pointer
    ''' left. Example: after FfoxSlotP3_MouseEnter lights P1 to P3, this greys all three.
    ''' </summary>
    Private Sub FfoxRowP_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' If the pointer moves straight to another P star and this runs after that star's enter
        ' handler, the row ends grey with the flag True, because both handlers assign all five
        ' slots.
        _ffoxRedrawP = True
    End Sub

    ''' <summary>
    ''' Lowest star of row A passes a third argument of 1, the same number of stars
    ''' FfoxSlotA1_MouseEnter lights.
    ''' </summary>
    Private Sub FfoxSlotA1_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 3, 1)
    End Sub

    ''' <summary>
    ''' Enter handler number N shows star_s_over on the first N slots and star_s_gray2 on
    ''' the other 5 - N. Here N is 1, so A1 uses star_s_over and A2 to A5 use star_s_gray2.
    ''' </summary>
    Private Sub FfoxSlotA1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' A2 to A5 are greyed here even though a leave handler normally has just done so. This
        ' keeps the row correct when no leave ran before this enter.
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Only _ffoxRedrawA changes; the flags for rows T, P and O keep their values while the
        ' pointer is over row A.
        _ffoxRedrawA = False
    End Sub

    ''' <summary>
    ''' Leave handler for star A1. FfoxSlotA2 to A5 have their own leave handlers with the same
    ''' body, so leaving any A star greys the whole row, not just the stars that star lit.
    ''' </summary>
    Private Sub FfoxSlotA1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Every A leave handler ends with True, so after leaving any A star the flag reads True
        ' until the next A enter handler clears it.
        _ffoxRedrawA = True
    End Sub

    ''' <summary>
    ''' Across the second-row click handlers the first two arguments stay 1 and 3. The third
    ''' rises by one per slot, from 2 in FfoxSlotA2_Click to 5 in FfoxSlotA5_Click.
    ''' </summary>
    Private Sub FfoxSlotA2_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Two stars, matching FfoxSlotA2_MouseEnter, which lights A1 and A2.
        ApplyScore(1, 3, 2)
    End Sub

    ''' <summary>
    ''' Worked case with N equal to 2: A1 and A2 get star_s_over, and A3, A4 and A5 get
    ''' star_s_gray2.
    ''' </summary>
    Private Sub FfoxSlotA2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = False
    End Sub

    ''' <summary>
    ''' Makes the same five assignments as every other A leave handler, so the result does not
    ''' depend on which A star's leave fired.
    ''' </summary>
    Private Sub FfoxSlotA2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = True
    End Sub

    ''' <summary>
    ''' Middle star of row A, so ApplyScore receives 1, 3, 3.
    ''' </summary>
    Private Sub FfoxSlotA3_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 3, 3)
    End Sub

    ''' <summary>
    ''' With N equal to 3, this lights A1 to A3 and greys A4 and A5, the same pattern for which a
    ''' click on FfoxSlotA3 passes 3.
    ''' </summary>
    Private Sub FfoxSlotA3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = False
    End Sub

    ''' <summary>
    ''' A reset identical to the other A leave handlers; the flag ends True whichever A star is
    ''' left.
    ''' </summary>
    Private Sub FfoxSlotA3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = True
    End Sub

    ''' <summary>
    ''' Passes 4 to ApplyScore, one less than FfoxSlotA5_Click.
    ''' </summary>
    Private Sub FfoxSlotA4_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 3, 4)
    End Sub

    ''' <summary>
    ''' With N equal to 4, only A5 stays star_s_gray2.
    ''' </summary>
    Private Sub FfoxSlotA4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = False
    End Sub

    ''' <summary>
    ''' Identical to the A1 to A3 leave handlers. Editing this one without the others would make the
    ''' grey reset depend on which star the pointer left.
    ''' </summary>
    Private Sub FfoxSlotA4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = True
    End Sub

    ''' <summary>
    ''' Top score for row A: 1, 3, 5.
    ''' </summary>
    Private Sub FfoxSlotA5_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 3, 5)
    End Sub

    ''' <summary>
    ''' N is 5, so the whole row shows star_s_over, the same image set the first-row enter
    ''' handler applies.
    ''' </summary>
    Private Sub FfoxSlotA5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _ffoxRedrawA = False
    End Sub

    ''' <summary>
    ''' Last A leave handler. Together with the four above, it gives every A star its own leave
    ''' handler, unlike rows T and P.
    ''' </summary>
    Private Sub FfoxSlotA5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawA = True
    End Sub

    ''' <summary>
    ''' The third-row click handlers pass 1 and 4 as the first two arguments. The third runs
    ''' from 1 in FfoxSlotO1_Click to 5 in FfoxSlotO5_Click.
    ''' </summary>
    Private Sub FfoxSlotO1_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The third argument, 1, equals the single star FfoxSlotO1_MouseEnter lights.
        ApplyScore(1, 4, 1)
    End Sub

    ''' <summary>
    ''' Row O enter handlers follow the same N-star rule as row A, here with N equal to 1, but they
    ''' write _ffoxRedrawO instead of _ffoxRedrawA.
    ''' </summary>
    Private Sub FfoxSlotO1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = False
    End Sub

    ''' <summary>
    ''' Leave handler for one O star, with the same body as the A leave handlers but applied to the
    ''' O slots and flag.
    ''' </summary>
    Private Sub FfoxSlotO1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = True
    End Sub

    ''' <summary>
    ''' Two stars in row O: passes 1, 4, 2.
    ''' </summary>
    Private Sub FfoxSlotO2_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 4, 2)
    End Sub

    ''' <summary>
    ''' With N equal to 2, O1 and O2 are lit and O3 to O5 are grey.
    ''' </summary>
    Private Sub FfoxSlotO2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = False
    End Sub

    ''' <summary>
    ''' Greys all five O slots whichever O star was left, so no partly lit O row remains after a
    ''' leave.
    ''' </summary>
    Private Sub FfoxSlotO2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = True
    End Sub

    ''' <summary>
    ''' Three stars in row O: passes 1, 4, 3.
    ''' </summary>
    Private Sub FfoxSlotO3_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 4, 3)
    End Sub

    ''' <summary>
    ''' With N equal to 3, O1 to O3 are lit and O4 and O5 are grey.
    ''' </summary>
    Private Sub FfoxSlotO3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = False
    End Sub

    ''' <summary>
    ''' The same full-row reset as the other O leave handlers; the flag ends True.
    ''' </summary>
    Private Sub FfoxSlotO3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = True
    End Sub

    ''' <summary>
    ''' Passes 1, 4, 4, one less than FfoxSlotO5_Click.
    ''' </summary>
    Private Sub FfoxSlotO4_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 4, 4)
    End Sub

    ''' <summary>
    ''' With N equal to 4, only O5 stays grey.
    ''' </summary>
    Private Sub FfoxSlotO4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = False
    End Sub

    ''' <summary>
    ''' Greys row O and sets _ffoxRedrawO to True, like the O1 to O3 leave handlers.
    ''' </summary>
    Private Sub FfoxSlotO4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawO = True
    End Sub

    ''' <summary>
    ''' Highest star of row O passes 1, 4, 5. It is the last of the twenty click handlers, which
    ''' together cover positions 1 to 5 in rows 1 to 4.
    ''' </summary>
    Private Sub FfoxSlotO5_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 4, 5)
    End Sub

#End Region

#Region "image animation - top rows"
    ''' <summary>
    ''' The top row (FfoxSlotT1 to T5) stores category 1, slot 1. Its enter handler N lights
    ''' the first N stars; FfoxRowT_MouseLeave greys the row and raises _ffoxRedrawT.
    ''' </summary>
    Private Sub FfoxSlotT1_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Passes 1 as the third argument, matching the single star FfoxSlotT1_MouseEnter lights.
        ApplyScore(1, 1, 1)
    End Sub

    ''' <summary>
    ''' With N equal to 1 for row T, T1 is lit and T2 to T5 are grey, then _ffoxRedrawT is cleared.
    ''' </summary>
    Private Sub FfoxSlotT1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Stays False until FfoxRowT_MouseLeave runs, the only handler here that sets _ffoxRedrawT
        ' to True.
        _ffoxRedrawT = False
    End Sub

    ''' <summary>
    ''' Two stars in row T: passes 1, 1, 2.
    ''' </summary>
    Private Sub FfoxSlotT2_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 1, 2)
    End Sub

    ''' <summary>
    ''' With N equal to 2, T1 and T2 are lit and T3 to T5 are grey.
    ''' </summary>
    Private Sub FfoxSlotT2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawT = False
    End Sub

    ''' <summary>
    ''' Three stars in row T: passes 1, 1, 3.
    ''' </summary>
    Private Sub FfoxSlotT3_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 1, 3)
    End Sub

    ''' <summary>
    ''' With N equal to 3, T1 to T3 are lit and T4 and T5 are grey.
    ''' </summary>
    Private Sub FfoxSlotT3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawT = False
    End Sub

    ''' <summary>
    ''' Passes 1, 1, 4, one less than FfoxSlotT5_Click.
    ''' </summary>
    Private Sub FfoxSlotT4_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 1, 4)
    End Sub

    ''' <summary>
    ''' With N equal to 4, only T5 stays star_s_gray2.
    ''' </summary>
    Private Sub FfoxSlotT4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawT = False
    End Sub

    ''' <summary>
    ''' Top score for row T: 1, 1, 5.
    ''' </summary>
    Private Sub FfoxSlotT5_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 1, 5)
    End Sub

    ''' <summary>
    ''' With N equal to 5, all five T slots are lit and no star_s_gray2 is assigned in this row.
    ''' </summary>
    Private Sub FfoxSlotT5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _ffoxRedrawT = False
    End Sub

    ''' <summary>
    ''' Row T has a single leave handler that greys all five slots, so, unlike rows A and O, its
    ''' reset cannot differ by star.
    ''' </summary>
    Private Sub FfoxRowT_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Set to True only after the grey images are applied, the opposite of the False that every
        ' T enter handler writes.
        _ffoxRedrawT = True
    End Sub

    ''' <summary>
    ''' Stars 1 to 4 of the first row (FfoxSlotP1 to P4) store category 1, slot 2; star 5 is
    ''' FfoxSlotP5_Click and FfoxSlotP5_MouseEnter.
    ''' </summary>
    Private Sub FfoxSlotP1_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Lowest star of row P passes 1, 2, 1.
        ApplyScore(1, 2, 1)
    End Sub

    ''' <summary>
    ''' With N equal to 1, P1 is lit and P2 to P5 are grey; either FfoxRowP_MouseLeave or
    ''' GreyFfoxRowP undoes this.
    ''' </summary>
    Private Sub FfoxSlotP1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawP = False
    End Sub

    ''' <summary>
    ''' Two stars in row P: passes 1, 2, 2.
    ''' </summary>
    Private Sub FfoxSlotP2_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 2, 2)
    End Sub

    ''' <summary>
    ''' With N equal to 2, P1 and P2 are lit and P3 to P5 are grey.
    ''' </summary>
    Private Sub FfoxSlotP2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawP = False
    End Sub

    ''' <summary>
    ''' Three stars in row P: passes 1, 2, 3.
    ''' </summary>
    Private Sub FfoxSlotP3_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 2, 3)
    End Sub

    ''' <summary>
    ''' With N equal to 3, P1 to P3 are lit and P4 and P5 are grey.
    ''' </summary>
    Private Sub FfoxSlotP3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ffoxRedrawP = False
    End Sub

    ''' <summary>
    ''' Passes 1, 2, 4, one step below FfoxSlotP5_Click.
    ''' </summary>
    Private Sub FfoxSlotP4_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(1, 2, 4)
    End Sub

    ''' <summary>
    ''' With N equal to 4, only P5 stays grey.
    ''' </summary>
    Private Sub FfoxSlotP4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Like every P enter handler, this leaves _ffoxRedrawP False until one of the two P reset
        ' handlers runs.
        _ffoxRedrawP = False
    End Sub

#End Region
End Class
