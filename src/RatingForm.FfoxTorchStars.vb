' Drives the hover preview and click scoring for rows of five star buttons on the rating form.
' Entering star N of a TorchSlotT or TorchSlotP row repaints all five stars of that row, giving
' stars 1 to N star_s_over and the rest star_s_gray2, then clears the row's redraw flag. The Leave
' handlers grey all five stars and set the flag back to True. Clicks call ApplyScore with a fixed
' 4, the row number (1 for TorchSlotT, 2 for TorchSlotP) and the star number. Each row has its own
' flag (_ffoxRedrawO, _torchRedrawT or _torchRedrawP), and no handler touches another row's stars
' or flag.
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lights all five FfoxSlotO stars.
    ''' </summary>
    Private Sub FfoxSlotO5_MouseEnter(o As Object, s As EventArgs)
        ' The five calls go from star 1 to star 5, all with star_s_over, so hovering this star
        ' previews a full row of five lit stars.
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Cleared after the repaint, matching the order in FfoxSlotO5_MouseLeave.
        _ffoxRedrawO = False
    End Sub
    ''' <summary>
    ''' Reverses FfoxSlotO5_MouseEnter by setting every star that method lit back to star_s_gray2,
    ''' so Enter followed by Leave ends with the whole row grey.
    ''' </summary>
    Private Sub FfoxSlotO5_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Set only after the fifth image is grey. In every handler in this file, a True flag goes
        ' with an all-grey row and a False flag goes with a preview on screen.
        _ffoxRedrawO = True
    End Sub

    ''' <summary>
    ''' Every ApplyScore call here passes 4 as the first argument. The second and third follow the
    ''' star's name: TorchSlotT1_Click passes row 1, star 1.
    ''' </summary>
    Private Sub TorchSlotT1_Click(o As Object, s As EventArgs)
        ApplyScore(4, 1, 1)
    End Sub
    ''' <summary>
    ''' Every TorchSlotTN_MouseEnter handler sets all five stars, not only star N. If star 4 was lit
    ''' before, stars 2 to 4 must go back to grey or the row keeps showing the longer score. Stars 1
    ''' to N get star_s_over and the rest star_s_gray2: star 3 gives three lit and two grey.
    ''' </summary>
    Private Sub TorchSlotT1_MouseEnter(o As Object, s As EventArgs)
        ' Star 1 gives the shortest preview, one star_s_over and four star_s_gray2. Moving down to
        ' star 1 from any higher star greys stars 2 to 5.
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Cleared after the five SetImage calls, in the same order as FfoxSlotO5_MouseEnter. Every
        ' Enter handler of this row clears _torchRedrawT, and every Leave handler sets it.
        _torchRedrawT = False
    End Sub
    ''' <summary>
    ''' Every Leave handler of a row greys all five stars whichever star it is named for, so
    ''' TorchSlotT1_MouseLeave to TorchSlotT5_MouseLeave have the same effect. Only the Enter
    ''' handlers differ by star.
    ''' </summary>
    Private Sub TorchSlotT1_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' The Leave handlers are the only place in this file where _torchRedrawT becomes True, and
        ' they set it only once the row is fully grey.
        _torchRedrawT = True
    End Sub

    Private Sub TorchSlotT2_Click(o As Object, s As EventArgs)
        ' Row 1, star 2. The third argument matches the number of stars that
        ' TorchSlotT2_MouseEnter lights, so the click records the two-star preview shown under the
        ' pointer.
        ApplyScore(4, 1, 2)
    End Sub
    Private Sub TorchSlotT2_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ' The line between lit and grey moves one star right in each handler. Here stars 3 to 5
        ' are grey, so coming from a four-star preview this call greys stars 3 and 4.
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawT = False
    End Sub
    ''' <summary>
    ''' The sender o is never read, which is why the star number in the name of a Leave handler
    ''' makes no difference to what it does.
    ''' </summary>
    Private Sub TorchSlotT2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawT = True
    End Sub

    Private Sub TorchSlotT3_Click(o As Object, s As EventArgs)
        ' ApplyScore(4, 1, 3) matches the three lit stars that TorchSlotT3_MouseEnter shows while
        ' the pointer rests on this star.
        ApplyScore(4, 1, 3)
    End Sub
    Private Sub TorchSlotT3_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Star 3 is the last lit star. Stars 4 and 5 are then set grey, so the preview reads three
        ' of five.
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawT = False
    End Sub
    Private Sub TorchSlotT3_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawT = True
    End Sub

    Private Sub TorchSlotT4_Click(o As Object, s As EventArgs)
        ' In ApplyScore(4, 1, 4) the first 4 is the fixed value every call passes, and the last 4
        ' is the star number.
        ApplyScore(4, 1, 4)
    End Sub
    Private Sub TorchSlotT4_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Only star 5 stays grey. Moving on to TorchSlotT5 lights it as well, and leaving greys
        ' all five.
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawT = False
    End Sub
    Private Sub TorchSlotT4_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawT = True
    End Sub

    Private Sub TorchSlotT5_Click(o As Object, s As EventArgs)
        ' Star 5 passes the highest star number, ApplyScore(4, 1, 5), which matches the full
        ' preview from TorchSlotT5_MouseEnter.
        ApplyScore(4, 1, 5)
    End Sub
    Private Sub TorchSlotT5_MouseEnter(o As Object, s As EventArgs)
        ' Star 5 is the only Enter handler in this row that lights every star. It is the highest
        ' preview this row can show.
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _torchRedrawT = False
    End Sub
    ''' <summary>
    ''' Greys all five stars again after the full preview from TorchSlotT5_MouseEnter.
    ''' </summary>
    Private Sub TorchSlotT5_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' As in the other Leave handlers, the flag is set after the images so that True goes with
        ' an all-grey row.
        _torchRedrawT = True
    End Sub


    ''' <summary>
    ''' Row 2 calls pass 2 as the second argument.
    ''' </summary>
    Private Sub TorchSlotP1_Click(o As Object, s As EventArgs)
        ApplyScore(4, 2, 1)
    End Sub
    ''' <summary>
    ''' Same pattern as the TorchSlotT row: stars 1 to N get star_s_over and the rest star_s_gray2,
    ''' and all five are set every time. Entering star 2 after star 4 lit greys stars 3 and 4 again.
    ''' </summary>
    Private Sub TorchSlotP1_MouseEnter(o As Object, s As EventArgs)
        ' This row writes only to the TorchSlotP buttons and _torchRedrawP, so hovering here
        ' leaves any TorchSlotT preview as it is.
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawP = False
    End Sub
    ''' <summary>
    ''' Does the same all-grey reset as the TorchSlotT Leave handlers, and sets _torchRedrawP only
    ''' after the fifth star is grey.
    ''' </summary>
    Private Sub TorchSlotP1_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawP = True
    End Sub

    Private Sub TorchSlotP2_Click(o As Object, s As EventArgs)
        ' ApplyScore(4, 2, 2) differs from TorchSlotT2_Click's ApplyScore(4, 1, 2) only in the row
        ' argument.
        ApplyScore(4, 2, 2)
    End Sub
    Private Sub TorchSlotP2_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Cleared after the repaint, like every Enter handler in both Torch rows.
        _torchRedrawP = False
    End Sub
    Private Sub TorchSlotP2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawP = True
    End Sub

    Private Sub TorchSlotP3_Click(o As Object, s As EventArgs)
        ' Three stars in the second row give ApplyScore(4, 2, 3).
        ApplyScore(4, 2, 3)
    End Sub
    Private Sub TorchSlotP3_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' This value holds until one of the TorchSlotP Leave handlers sets _torchRedrawP back to
        ' True.
        _torchRedrawP = False
    End Sub
    Private Sub TorchSlotP3_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawP = True
    End Sub

    Private Sub TorchSlotP4_Click(o As Object, s As EventArgs)
        ' Row 2, star 4 gives ApplyScore(4, 2, 4), where the fixed first 4 and the star number
        ' happen to match.
        ApplyScore(4, 2, 4)
    End Sub
    Private Sub TorchSlotP4_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Star 5 stays grey here, so a four-star preview shows four star_s_over images and one
        ' star_s_gray2.
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawP = False
    End Sub
    Private Sub TorchSlotP4_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawP = True
    End Sub

    Private Sub TorchSlotP5_Click(o As Object, s As EventArgs)
        ' The highest star number for row 2, ApplyScore(4, 2, 5), matching the five lit stars from
        ' TorchSlotP5_MouseEnter.
        ApplyScore(4, 2, 5)
    End Sub
    ''' <summary>
    ''' As in the TorchSlotT row, star 5 lights all five TorchSlotP stars.
    ''' </summary>
    Private Sub TorchSlotP5_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Cleared as in every other Enter handler in this file. The TorchSlotP Leave handlers are
        ' what set _torchRedrawP back to True.
        _torchRedrawP = False
    End Sub

End Class
