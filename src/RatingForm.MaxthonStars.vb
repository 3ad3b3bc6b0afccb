' Drives the hover preview and the clicks for three rows of five star controls on the rating form.
' Entering a star repaints its whole row: stars up to the hovered one get the highlighted image
' and the rest get the grey one, and the row's flag is cleared. Leaving any star greys the whole
' row and sets the flag again. Each row owns one flag (_maxthonRedrawT, _maxthonRedrawP or
' _maxthonRedrawA), so hovering one row leaves the other rows' flags alone. Clicks pass ApplyScore
' a first argument of 5, a row code (1 for T stars, 2 for P stars, 3 for A stars) and the star's
' position.
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

#Region "star variables controlling VB"

#End Region

#Region "function for star rating each option"

    ''' <summary>
    ''' Entering star N of a row draws stars 1 to N with star_s_over and the rest with star_s_gray2.
    ''' Here N is 1. All five images are set each time, so no star keeps an image from an earlier
    ''' hover.
    ''' </summary>
    Private Sub MaxthonSlotT1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Clearing the flag marks row one as under the pointer. The Leave handlers set it back to
        ' True, so within this file the flag is False from an Enter until the next Leave on row
        ' one.
        _maxthonRedrawT = False

    End Sub
    ''' <summary>
    ''' Leaving any star of row one greys all five stars, whichever star was left. A row's five
    ''' Leave handlers differ only in their names.
    ''' </summary>
    Private Sub MaxthonSlotT1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' The images are already grey before this line, so the flag only records that the pointer
        ' has left the row; it does not cause the grey.
        _maxthonRedrawT = True

    End Sub

    ''' <summary>
    ''' No image changes here. After a click the stars keep whatever the last Enter drew until a
    ''' Leave greys them.
    ''' </summary>
    Private Sub MaxthonSlotT2_Click(ByVal o As Object, ByVal s As EventArgs)

        ' This passes 5, row code 1 and star position 2. The first argument is 5 in every click
        ' handler here, which equals the number of stars in a row.
        ApplyScore(5, 1, 2)
    End Sub

    ''' <summary>
    ''' Star 2 lights two stars. Each later Enter handler lights one more, up to all five for star
    ''' 5.
    ''' </summary>
    Private Sub MaxthonSlotT2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' This is the same flag that star 1's Enter clears. All five stars of a row share one
        ' flag, so moving between stars of one row toggles it instead of keeping a flag per star.
        _maxthonRedrawT = False

    End Sub
    ''' <summary>
    ''' The body matches star 1's Leave exactly. Changing one Leave handler of a row without the
    ''' other four would make the row look different depending on which star the pointer left.
    ''' </summary>
    Private Sub MaxthonSlotT2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawT = True

    End Sub

    ''' <summary>
    ''' Clicking the third star of row one. Like the other clicks, it leaves the images and the
    ''' redraw flag untouched.
    ''' </summary>
    Private Sub MaxthonSlotT3_Click(ByVal o As Object, ByVal s As EventArgs)

        ' The third argument is the star's position counted from MaxthonSlotT1, here 3.
        ApplyScore(5, 1, 3)
    End Sub

    ''' <summary>
    ''' For example, with the pointer on star 3, T1 to T3 are lit and T4 and T5 are grey. If star
    ''' 3's Leave fires before star 4's Enter, the row goes all grey with the flag True, then T1 to
    ''' T4 light up with the flag False.
    ''' </summary>
    Private Sub MaxthonSlotT3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawT = False

    End Sub
    ''' <summary>
    ''' Leaving star 3 greys T1 to T5 even if the pointer goes straight onto star 2 or star 4. The
    ''' Enter of the next star then redraws the row.
    ''' </summary>
    Private Sub MaxthonSlotT3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawT = True

    End Sub

    ''' <summary>
    ''' Clicking the fourth star of row one passes position 4 with row code 1.
    ''' </summary>
    Private Sub MaxthonSlotT4_Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 1, 4)
    End Sub

    ''' <summary>
    ''' Only T5 stays grey here, so moving from star 4 to star 5 changes a single image once the
    ''' intervening Leave has greyed the row.
    ''' </summary>
    Private Sub MaxthonSlotT4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawT = False

    End Sub
    ''' <summary>
    ''' The same full-row grey as the other row-one Leave handlers, so whichever star is left last
    ''' decides nothing about the final look.
    ''' </summary>
    Private Sub MaxthonSlotT4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawT = True

    End Sub

    ''' <summary>
    ''' Star 5 is the highest position passed to ApplyScore, so across these handlers the third
    ''' argument runs from 1 to 5.
    ''' </summary>
    Private Sub MaxthonSlotT5_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row code 1 with position 5. The first two arguments stay the same across every row-one
        ' click.
        ApplyScore(5, 1, 5)
    End Sub

    ''' <summary>
    ''' Every control gets star_s_over, so this is the one row-one Enter that sets no grey image.
    ''' </summary>
    Private Sub MaxthonSlotT5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _maxthonRedrawT = False

    End Sub
    ''' <summary>
    ''' Leaving star 5 resets all five stars, including the four that star 5's Enter had lit.
    ''' </summary>
    Private Sub MaxthonSlotT5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawT = True

    End Sub

    ''' <summary>
    ''' Clicking the first star of row two. Row code 2 tells these stars apart from row one's, since
    ''' both rows use positions 1 to 5.
    ''' </summary>
    Private Sub MaxthonSlotP1_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row code 2 with position 1. Star 1 of row two is the lowest position this row sends.
        ApplyScore(5, 2, 1)
    End Sub

    ''' <summary>
    ''' Row two's five stars are MaxthonSlotP1, MaxthonSlotP2, MaxthonSlotP3, MaxthonSlotP4 and
    ''' MaxthonSlotP5, in that order. The order of these calls decides which controls light for each
    ''' position, so every row-two handler must keep the same order.
    ''' </summary>
    Private Sub MaxthonSlotP1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row two's state is held in _maxthonRedrawP, not _maxthonRedrawT. Swapping them would let
        ' one row's hover state overwrite the other's.
        _maxthonRedrawP = False

    End Sub
    ''' <summary>
    ''' This touches only the P controls and _maxthonRedrawP, so leaving row two never greys row one
    ''' or row three or changes their flags.
    ''' </summary>
    Private Sub MaxthonSlotP1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = True

    End Sub

    ''' <summary>
    ''' Clicking the second star of row two passes position 2. The hover images are left as the last
    ''' Enter set them.
    ''' </summary>
    Private Sub MaxthonSlotP2_Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 2)
    End Sub

    ''' <summary>
    ''' The P counterpart of star 2's Enter in row one: P1 and P2 are lit, and P3 to P5 are grey.
    ''' </summary>
    Private Sub MaxthonSlotP2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = False

    End Sub
    ''' <summary>
    ''' This greys P1 to P5 no matter which star the pointer moves to next. The next Enter in row
    ''' two relights the right count.
    ''' </summary>
    Private Sub MaxthonSlotP2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = True

    End Sub

    ''' <summary>
    ''' Clicking the third star of row two, with row code 2 and position 3.
    ''' </summary>
    Private Sub MaxthonSlotP3_Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 3)
    End Sub

    ''' <summary>
    ''' P1 to P3 are lit and P4 and P5 are grey. Moving from star 3 to star 2, if Leave fires first,
    ''' the row goes grey and then only P1 and P2 light.
    ''' </summary>
    Private Sub MaxthonSlotP3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = False

    End Sub
    ''' <summary>
    ''' The same as every other row-two Leave. Keeping all five identical means the row always ends
    ''' fully grey after the pointer leaves.
    ''' </summary>
    Private Sub MaxthonSlotP3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = True

    End Sub

    ''' <summary>
    ''' Clicking the fourth star of row two passes position 4.
    ''' </summary>
    Private Sub MaxthonSlotP4_Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 4)
    End Sub

    ''' <summary>
    ''' Only P5 is grey here. Each row-two Enter lights exactly as many stars as its own position.
    ''' </summary>
    Private Sub MaxthonSlotP4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = False

    End Sub
    ''' <summary>
    ''' This sets _maxthonRedrawP to True after greying, the same as the other row-two Leave
    ''' handlers.
    ''' </summary>
    Private Sub MaxthonSlotP4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = True

    End Sub

    ''' <summary>
    ''' Clicking the last star of row two passes the highest position, 5, with row code 2.
    ''' </summary>
    Private Sub MaxthonSlotP5_Click(ByVal o As Object, ByVal s As EventArgs)

        ApplyScore(5, 2, 5)
    End Sub

    ''' <summary>
    ''' All five P stars are lit, and no grey image is set.
    ''' </summary>
    Private Sub MaxthonSlotP5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        _maxthonRedrawP = False

    End Sub
    ''' <summary>
    ''' This greys P1 to P5 after a full highlight and marks row two as no longer hovered.
    ''' </summary>
    Private Sub MaxthonSlotP5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawP = True

    End Sub

    ''' <summary>
    ''' Clicking the first star of row three. Row code 3 marks these A stars.
    ''' </summary>
    Private Sub MaxthonSlotA1_Click(ByVal o As Object, ByVal s As EventArgs)

        ' Row code 3 with position 1. It follows the same argument order as the rows above: 5, row
        ' code, position.
        ApplyScore(5, 3, 1)
    End Sub

    ''' <summary>
    ''' Row three's stars are MaxthonSlotA1, MaxthonSlotA2, MaxthonSlotA3, MaxthonSlotA4 and
    ''' MaxthonSlotA5, in that order. As in the other rows, the call order sets which control stands
    ''' for each position.
    ''' </summary>
    Private Sub MaxthonSlotA1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' Entering A1 lights only A1 and greys A2 to A5, the same pattern as star 1 in the other
        ' rows.
        ButtonStyles.SetImage(MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row three keeps its hover state in _maxthonRedrawA.
        _maxthonRedrawA = False

    End Sub
#End Region
End Class
