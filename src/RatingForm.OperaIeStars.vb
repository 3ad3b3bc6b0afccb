' Gives three rows of five image buttons a hover preview and a click action. Entering slot n of a
' row repaints that row so its first n images show star_s_over and the rest star_s_gray2, while
' leaving a slot repaints all five with star_s_gray2. Each row owns one Boolean, _operaRedrawO,
' _ieRedrawT or _ieRedrawP, which its Enter handlers clear and its Leave handlers set. A Click
' handler calls ApplyScore with two numbers fixed for its row (3 and 4 for the Opera row, 2 and 1
' for the IeSlotT row, 2 and 2 for the IeSlotP row), then the slot's position. None of these subs
' has a Handles clause, so each acts only once attached to its control's event.
Partial NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Enter handler repaints all five images of its group. The result therefore never
    ''' depends on what an earlier Enter or Leave left behind; only the last handler to run decides
    ''' the picture.
    ''' </summary>
    Private Sub OperaSlotO3_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ' The number of star_s_over images left after entering is fixed per star and is not taken
        ' from any recorded score. For example, star 1 leaves three, star 2 four and star 3 five.
        ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Slots 4 and 5 are grayed explicitly because Enter can follow Enter with no Leave
        ' between; coming straight from slot 5's Enter, these two lines are what dim the fourth
        ' and fifth images.
        ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Among the handlers here, Enter clears and Leave sets this flag, so after an Enter it
        ' stays False until some Leave of the same row runs.
        _operaRedrawO = False
    End Sub

    ''' <summary>
    ''' Every Leave handler paints all five images of its group with star_s_gray2, whichever star
    ''' was left. Stars in one group differ only in their Enter pattern and their Click
    ''' arguments.
    ''' </summary>
    Private Sub OperaSlotO3_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ' The reset covers every slot, whichever was lit, so a Leave is correct even when the
        ' Enter before it belonged to another slot of the row.
        ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Any of the three Opera Leave handlers sets this flag back to True, since they are
        ' identical.
        _operaRedrawO = True
    End Sub

    ''' <summary>
    ''' Opera row, slot 4: the leading 3 and 4 are the same in every Opera click shown, and only the
    ''' third argument follows the slot.
    ''' </summary>
    Private Sub OperaSlotO4_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' Worked case: OperaSlotO4 gives ApplyScore(3, 4, 4), and OperaSlotO5 gives ApplyScore(3,
        ' 4, 5).
        ApplyScore(3, 4, 4)
    End Sub

    ''' <summary>
    ''' Star 2 differs from star 1 only in OperaSlotO4, which stays star_s_over here, giving four
    ''' lit images instead of three.
    ''' </summary>
    Private Sub OperaSlotO4_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Only slot 5 stays gray for slot 4, so moving from slot 5 to slot 4 dims exactly this one
        ' image.
        ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawO = False
    End Sub

    ''' <summary>
    ''' This handler matches the other Opera Leave handlers line for line, so a change to the
    ''' resting image has to be made in each of them.
    ''' </summary>
    Private Sub OperaSlotO4_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawO = True
    End Sub

    ''' <summary>
    ''' Position 5 is the highest value this row passes to ApplyScore.
    ''' </summary>
    Private Sub OperaSlotO5_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ApplyScore(3, 4, 5)
    End Sub

    ''' <summary>
    ''' Entering the last slot lights the whole row, with no star_s_gray2 left.
    ''' </summary>
    Private Sub OperaSlotO5_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _operaRedrawO = False
    End Sub

    Private Sub OperaSlotO5_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Same flag as the other Opera handlers, so it does not record which slot was left.
        _operaRedrawO = True
    End Sub

    ''' <summary>
    ''' First slot of the IeSlotT row. Its clicks share the leading 2 and 1 with the other T slots,
    ''' and the final 1 is the position.
    ''' </summary>
    Private Sub IeSlotT1_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ApplyScore(2, 1, 1)
    End Sub

    ''' <summary>
    ''' Star 4 opens the second group, and its Enter keeps only IeSlotT1 at star_s_over.
    ''' Stars 5 to 8 each add one more lit image, up to five.
    ''' </summary>
    Private Sub IeSlotT1_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ' T2 to T5 are turned gray so that an Enter arriving straight from a higher slot drops
        ' back to one lit image.
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' The T row has its own flag, so hovering this row never changes the Opera or P flags.
        _ieRedrawT = False
    End Sub

    ''' <summary>
    ''' Leave repaints only the T images, leaving the Opera and P rows as they were.
    ''' </summary>
    Private Sub IeSlotT1_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawT = True
    End Sub

    Private Sub IeSlotT2_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' Same row numbers, 2 and 1, with position 2.
        ApplyScore(2, 1, 2)
    End Sub

    Private Sub IeSlotT2_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ' The split point moves one slot right per position: slot 2 lights T1 and T2 and grays T3
        ' to T5.
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawT = False
    End Sub

    Private Sub IeSlotT2_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawT = True
    End Sub

    Private Sub IeSlotT3_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ApplyScore(2, 1, 3)
    End Sub

    Private Sub IeSlotT3_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ' In every Enter handler here, the number of star_s_over calls equals the slot number.
        ' Slot 3 gives three over and two gray.
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Cleared the same way in every T Enter, so the flag alone cannot show which T slot is
        ' hovered.
        _ieRedrawT = False
    End Sub

    Private Sub IeSlotT3_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Ends every T Leave, whatever slot was left.
        _ieRedrawT = True
    End Sub

    Private Sub IeSlotT4_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' Position 4 of the T row.
        ApplyScore(2, 1, 4)
    End Sub

    Private Sub IeSlotT4_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ' T5 is the only image left gray for slot 4.
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawT = False
    End Sub

    Private Sub IeSlotT4_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawT = True
    End Sub

    Private Sub IeSlotT5_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' Position 5 closes the range 1 to 5 that the T row passes.
        ApplyScore(2, 1, 5)
    End Sub

    Private Sub IeSlotT5_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ' With T5 lit, all five T images show star_s_over and none stay gray.
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _ieRedrawT = False
    End Sub

    Private Sub IeSlotT5_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Restores the T flag after the full-row preview of slot 5.
        _ieRedrawT = True
    End Sub

    Private Sub IeSlotP1_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' P row clicks pass 2 and 2. They share the leading 2 with the T row, so between these two
        ' rows only the second argument differs.
        ApplyScore(2, 2, 1)
    End Sub

    ''' <summary>
    ''' The third group follows the same scheme under _ieRedrawP. Stars 9, 10 and 11 light one, two
    ''' and three images lit.
    ''' </summary>
    Private Sub IeSlotP1_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' P4 and P5 stay gray because only the first slot is entered.
        ButtonStyles.SetImage(Me.IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' This row's own flag; the Opera and T flags are untouched by P handlers.
        _ieRedrawP = False
    End Sub

    ''' <summary>
    ''' Resets P1 to P5 together, matching the T and Opera Leave handlers in shape.
    ''' </summary>
    Private Sub IeSlotP1_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Leave sets the P flag back to True.
        _ieRedrawP = True
    End Sub

    Private Sub IeSlotP2_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' Row numbers 2 and 2 with position 2.
        ApplyScore(2, 2, 2)
    End Sub

    Private Sub IeSlotP2_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Slot 2 grays P3 to P5, so entering it straight from a higher slot dims everything past
        ' the second image.
        ButtonStyles.SetImage(Me.IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _ieRedrawP = False
    End Sub

    Private Sub IeSlotP2_MouseLeave(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Same reset as the P1 Leave, so either slot's Leave brings the row back to all gray.
        _ieRedrawP = True
    End Sub

    Private Sub IeSlotP3_Click(ByVal o As Object, ByVal s As System.EventArgs)
        ' Position 3 of the P row, giving ApplyScore(2, 2, 3).
        ApplyScore(2, 2, 3)
    End Sub

    ''' <summary>
    ''' Only the Enter handler of star 11 is defined here, so this is the last state change for the
    ''' third group in this class.
    ''' </summary>
    Private Sub IeSlotP3_MouseEnter(ByVal o As Object, ByVal s As System.EventArgs)
        ButtonStyles.SetImage(Me.IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ' P4 and P5 are the two images left gray for slot 3, as in the other rows.
        ButtonStyles.SetImage(Me.IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' As in every Enter, the flag is cleared after the images are set and returns to True only
        ' when a P Leave runs.
        _ieRedrawP = False
    End Sub
End Class
