' Drives the hover and click behaviour of rows of five star buttons on the rating form. Entering
' star k of the TorchSlotA or TorchSlotO row sets stars 1 to k of that row to star_s_over and the
' rest to star_s_gray2. Leaving any star of a row sets all five to star_s_gray2. Each of these
' handlers also sets that row's _torchRedraw flag, and TorchSlotP5_MouseLeave does the same for
' the TorchSlotP row. Clicks pass a fixed pair of arguments for the row, plus the star's position,
' to ApplyScore. The handlers have no Handles clause, so they run only once attached, for example
' with AddHandler.
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Greys all five primary stars and sets _torchRedrawP. This file has no handler that lights a
    ''' primary star or sets _torchRedrawP back to False.
    ''' </summary>
    Private Sub TorchSlotP5_MouseLeave(o As Object, s As EventArgs)
        ' Only the TorchSlotP controls are changed here; the A and O rows and their flags keep
        ' whatever their own handlers last set. The image is star_s_gray2, the same one the A and
        ' O leave handlers use, so a greyed P row matches a greyed A or O row.
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' _torchRedrawP plays the same part for the P row that _torchRedrawA and _torchRedrawO
        ' play for theirs: it is True once the row has been greyed.
        _torchRedrawP = True
    End Sub

    ''' <summary>
    ''' Each A click passes 4 and 3 as its first two arguments and the star's position as the third,
    ''' so A1 to A5 send 1 to 5. For example, clicking star 2 calls ApplyScore(4, 3, 2). A click
    ''' changes no images and leaves _torchRedrawA as it was.
    ''' </summary>
    Private Sub TorchSlotA1_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 1)
    End Sub

    ''' <summary>
    ''' Lights secondary star 1, greys stars 2 to 5 and clears _torchRedrawA. Each TorchSlotA enter
    ''' handler lights stars 1 through its own: star 1 lights one star, star 3 three and star 5 all
    ''' five.
    ''' </summary>
    Private Sub TorchSlotA1_MouseEnter(o As Object, s As EventArgs)
        ' All five stars are set, not only the one entered, so the number lit depends only on
        ' which star the pointer entered and never on what the row showed before.
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Every secondary lighting handler sets _torchRedrawA to False, and every secondary greying
        ' handler sets it to True. In this file, _torchRedrawA is True exactly when the secondary
        ' row was last greyed.
        _torchRedrawA = False
    End Sub

    ''' <summary>
    ''' Greys every secondary star and sets _torchRedrawA. TorchSlotA1_MouseLeave to
    ''' TorchSlotA5_MouseLeave are identical, so the row greys the same way whichever star was last
    ''' pointed at.
    ''' </summary>
    Private Sub TorchSlotA1_MouseLeave(o As Object, s As EventArgs)
        ' Greying all five stars rather than only the lit ones lets one handler serve any earlier
        ' state. After TorchSlotA4_MouseEnter has lit four stars, for example, this still leaves
        ' none lit.
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = True
    End Sub

    ''' <summary>
    ''' Uses the same 4, 3 pair as every other A click. Only the third argument tells the stars
    ''' apart, so attaching this handler to a different control changes the value that star sends.
    ''' </summary>
    Private Sub TorchSlotA2_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 2)
    End Sub

    ''' <summary>
    ''' Lights stars 1 and 2 and greys 3 to 5. Coming from TorchSlotA4 with four lit, A3 and A4 turn
    ''' grey, which leaves exactly two lit.
    ''' </summary>
    Private Sub TorchSlotA2_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = False
    End Sub

    ''' <summary>
    ''' A copy of TorchSlotA1_MouseLeave. Any change to how the row greys has to be made in all five
    ''' A leave handlers, or the row will grey differently depending on which star the pointer left.
    ''' </summary>
    Private Sub TorchSlotA2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = True
    End Sub

    ''' <summary>
    ''' Sends 3 as the third argument, with the A row pair 4, 3.
    ''' </summary>
    Private Sub TorchSlotA3_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 3)
    End Sub

    ''' <summary>
    ''' Lights stars 1 to 3 and greys 4 and 5. For example, going from star 5 (five lit) to star 3
    ''' greys stars 4 and 5, which leaves exactly three stars lit.
    ''' </summary>
    Private Sub TorchSlotA3_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = False
    End Sub

    ''' <summary>
    ''' Greys stars 4 and 5 as well, although TorchSlotA3_MouseEnter left them grey already. They
    ''' are set to star_s_gray2 again, so they look the same and the code stays identical across the
    ''' leave handlers.
    ''' </summary>
    Private Sub TorchSlotA3_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = True
    End Sub

    ''' <summary>
    ''' Sends 4 as the third argument, with the A row pair 4, 3.
    ''' </summary>
    Private Sub TorchSlotA4_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 4)
    End Sub

    ''' <summary>
    ''' Star k lights k stars and greys 5 minus k. Here that is four lit and only TorchSlotA5 grey.
    ''' </summary>
    Private Sub TorchSlotA4_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = False
    End Sub

    ''' <summary>
    ''' Identical to the other A leave handlers: all five grey and _torchRedrawA True.
    ''' </summary>
    Private Sub TorchSlotA4_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = True
    End Sub

    ''' <summary>
    ''' Sends 5, the highest position in the row, as the third argument, with the A row pair 4, 3.
    ''' </summary>
    Private Sub TorchSlotA5_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 5)
    End Sub

    ''' <summary>
    ''' The only A enter handler that sets no star to star_s_gray2, so afterwards all five A stars
    ''' show star_s_over and _torchRedrawA is False.
    ''' </summary>
    Private Sub TorchSlotA5_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _torchRedrawA = False
    End Sub

    ''' <summary>
    ''' Like every A leave handler, this sets _torchRedrawA to True after greying. Whichever A star
    ''' the pointer leaves, the flag ends True.
    ''' </summary>
    Private Sub TorchSlotA5_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawA = True
    End Sub

    ''' <summary>
    ''' The O row passes 4 as the second argument where the A row passes 3, while the first argument
    ''' stays 4 for both. O star k therefore calls ApplyScore(4, 4, k), and this star calls
    ''' ApplyScore(4, 4, 1).
    ''' </summary>
    Private Sub TorchSlotO1_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 1)
    End Sub

    ''' <summary>
    ''' Does for the tertiary row what TorchSlotA1_MouseEnter does for the secondary row: lights
    ''' star 1, greys stars 2 to 5 and clears _torchRedrawO.
    ''' </summary>
    Private Sub TorchSlotO1_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' _torchRedrawO follows the same rule as _torchRedrawA: it is False after any tertiary
        ' lighting handler and True after any tertiary greying handler.
        _torchRedrawO = False
    End Sub

    ''' <summary>
    ''' Greys all tertiary stars and sets _torchRedrawO. TorchSlotO1_MouseLeave to
    ''' TorchSlotO5_MouseLeave are identical, so greying does not depend on the star last pointed
    ''' at.
    ''' </summary>
    Private Sub TorchSlotO1_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = True
    End Sub

    ''' <summary>
    ''' Sends 2 as the third argument, with the O row pair 4, 4.
    ''' </summary>
    Private Sub TorchSlotO2_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 2)
    End Sub

    ''' <summary>
    ''' Lights O1 and O2 only. No A or P control is touched, so hovering the O row leaves the other
    ''' rows and their flags unchanged.
    ''' </summary>
    Private Sub TorchSlotO2_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = False
    End Sub

    ''' <summary>
    ''' Identical to the other O leave handlers: all five grey and _torchRedrawO True.
    ''' </summary>
    Private Sub TorchSlotO2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = True
    End Sub

    ''' <summary>
    ''' Sends 3 as the third argument, with the O row pair 4, 4.
    ''' </summary>
    Private Sub TorchSlotO3_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 3)
    End Sub

    ''' <summary>
    ''' Moving from O1 (one lit) to O3 turns O2 and O3 to star_s_over and keeps O4 and O5 grey,
    ''' which leaves three lit.
    ''' </summary>
    Private Sub TorchSlotO3_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = False
    End Sub

    ''' <summary>
    ''' Greys O4 and O5 too, although they were already star_s_gray2, which keeps this handler the
    ''' same as the other four.
    ''' </summary>
    Private Sub TorchSlotO3_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = True
    End Sub

    ''' <summary>
    ''' Sends 4 as the third argument, with the O row pair 4, 4.
    ''' </summary>
    Private Sub TorchSlotO4_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 4)
    End Sub

    ''' <summary>
    ''' Four O stars lit and only O5 grey, following the k lit and 5 minus k grey rule.
    ''' </summary>
    Private Sub TorchSlotO4_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = False
    End Sub

    ''' <summary>
    ''' Greys all five O stars whichever was lit, then sets _torchRedrawO to True.
    ''' </summary>
    Private Sub TorchSlotO4_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = True
    End Sub

    ''' <summary>
    ''' Sends 5, the top position in the O row, as the third argument, with the O row pair 4, 4.
    ''' </summary>
    Private Sub TorchSlotO5_Click(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 5)
    End Sub

    ''' <summary>
    ''' The only O enter handler that greys nothing: all five O stars show star_s_over and
    ''' _torchRedrawO becomes False.
    ''' </summary>
    Private Sub TorchSlotO5_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _torchRedrawO = False
    End Sub

    ''' <summary>
    ''' Same as the other O leave handlers, so the row ends fully grey with _torchRedrawO True
    ''' whichever star was left.
    ''' </summary>
    Private Sub TorchSlotO5_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _torchRedrawO = True
    End Sub

    ''' <summary>
    ''' Passes 5, 1, 1, so its first argument differs from the 4 that every Torch click passes. Like
    ''' those clicks, it changes no images or flags and only forwards its three arguments to
    ''' ApplyScore.
    ''' </summary>
    Private Sub MaxthonSlotT1_Click(o As Object, s As EventArgs)
        Me.ApplyScore(5, 1, 1)
    End Sub

End Class
