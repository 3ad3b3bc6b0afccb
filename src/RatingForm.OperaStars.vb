' Handles the mouse for three rows of five star buttons, OperaSlotP, OperaSlotA and OperaSlotO, so
' that hovering previews a score and clicking records it. A MouseEnter handler on star n gives
' stars 1 through n the star_s_over image and the rest star_s_gray2, then clears the row's redraw
' flag. A MouseLeave handler grays the whole row and sets that flag again. A Click handler calls
' ApplyScore with 3 in every call here, then the row's code (2 for P, 3 for A, 4 for O), then the
' star's position. Each row touches only its own five controls and its own flag.
Partial Public NotInheritable Class RatingForm
    Inherits Form

#Region "Rating"

    ''' <summary>
    ''' Grays OperaSlotP1 through OperaSlotP5 no matter which of them the pointer left, then sets
    ''' _operaRedrawP to True. In this file, only the enter handlers of row P set that flag back to
    ''' False.
    ''' </summary>
    Private Sub OperaSlotP2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = True
    End Sub

    ''' <summary>
    ''' Row P maps to 2 in ApplyScore's second argument, and the third argument is the star's
    ''' position, so the third star of row P sends (3, 2, 3).
    ''' </summary>
    Private Sub OperaSlotP3_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 2, 3)
    End Sub

    ''' <summary>
    ''' Lights the first three stars of the row with star_s_over and leaves the last two gray.
    ''' The lit stars always run left to right from OperaSlotP1, so each enter handler here
    ''' shows a count.
    ''' </summary>
    Private Sub OperaSlotP3_MouseEnter(o As Object, s As EventArgs)
        ' Every enter handler writes all five images, not only the lit ones. So moving from
        ' OperaSlotP5 onto OperaSlotP3 grays stars 4 and 5 here even if no leave handler ran in
        ' between.
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Cleared only after the five images are set. Within this file, the flag stays False from
        ' an enter on row P until the next leave on that row.
        _operaRedrawP = False
    End Sub

    ''' <summary>
    ''' All MouseLeave handlers of a row have the same body, so whichever control raised the event,
    ''' the row ends with five gray stars.
    ''' </summary>
    Private Sub OperaSlotP3_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = True
    End Sub

    ''' <summary>
    ''' Same row code 2 as the other row P clicks; only the last argument changes, here to 4.
    ''' </summary>
    Private Sub OperaSlotP4_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 2, 4)
    End Sub

    ''' <summary>
    ''' Four stars lit: OperaSlotP1 through OperaSlotP4 get star_s_over, only OperaSlotP5 stays
    ''' gray.
    ''' </summary>
    Private Sub OperaSlotP4_MouseEnter(o As Object, s As EventArgs)
        ' Compared with the three-star preview, only OperaSlotP4 turns from gray to lit.
        ' OperaSlotP5 is still written so that a five-star preview shown just before is cleared.
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = False
    End Sub

    ''' <summary>
    ''' Same body as every other row P leave handler; they have to stay identical, or the row's look
    ''' would depend on which star the pointer left.
    ''' </summary>
    Private Sub OperaSlotP4_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = True
    End Sub

    ''' <summary>
    ''' Highest score for row P, sent as ApplyScore(3, 2, 5).
    ''' </summary>
    Private Sub OperaSlotP5_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 2, 5)
    End Sub

    ''' <summary>
    ''' Full row lit: while the pointer is over OperaSlotP5, no star of row P is gray.
    ''' </summary>
    Private Sub OperaSlotP5_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Matches the other row P enter handlers, so a later leave always finds the flag False and
        ' sets it True.
        _operaRedrawP = False
    End Sub

    ''' <summary>
    ''' Grays all five; changing one MouseLeave body means changing the others of the row too, or
    ''' the row will look different depending on which star raised the event.
    ''' </summary>
    Private Sub OperaSlotP5_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawP = True
    End Sub

    ''' <summary>
    ''' Row A uses code 3 in the second argument, one more than row P, so the first star here sends
    ''' (3, 3, 1).
    ''' </summary>
    Private Sub OperaSlotA1_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 1)
    End Sub

    ''' <summary>
    ''' One star lit: only OperaSlotA1 gets star_s_over; OperaSlotA2 through OperaSlotA5 stay gray.
    ''' </summary>
    Private Sub OperaSlotA1_MouseEnter(o As Object, s As EventArgs)
        ' The four gray writes matter when the pointer arrives from a higher star of the row, for
        ' example from OperaSlotA3, whose preview left OperaSlotA2 and OperaSlotA3 lit.
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row A has its own flag, so hovering here leaves _operaRedrawP and _operaRedrawO
        ' unchanged.
        _operaRedrawA = False
    End Sub

    ''' <summary>
    ''' Grays the whole A row and sets _operaRedrawA; its body is the same as the other row A leave
    ''' handlers.
    ''' </summary>
    Private Sub OperaSlotA1_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = True
    End Sub

    ''' <summary>
    ''' Second star of row A, sent as (3, 3, 2).
    ''' </summary>
    Private Sub OperaSlotA2_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 2)
    End Sub

    ''' <summary>
    ''' Two stars lit (OperaSlotA1, OperaSlotA2), three gray.
    ''' </summary>
    Private Sub OperaSlotA2_MouseEnter(o As Object, s As EventArgs)
        ' One step above the one-star preview: OperaSlotA2 is now lit, and OperaSlotA3 through
        ' OperaSlotA5 are rewritten gray.
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = False
    End Sub

    ''' <summary>
    ''' Same five gray writes and flag set as OperaSlotA1_MouseLeave.
    ''' </summary>
    Private Sub OperaSlotA2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = True
    End Sub

    ''' <summary>
    ''' Third star of row A, sent as (3, 3, 3); the click does not change any images itself.
    ''' </summary>
    Private Sub OperaSlotA3_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 3)
    End Sub

    ''' <summary>
    ''' Three stars lit (OperaSlotA1, OperaSlotA2, OperaSlotA3), OperaSlotA4 and OperaSlotA5 gray.
    ''' </summary>
    Private Sub OperaSlotA3_MouseEnter(o As Object, s As EventArgs)
        ' The lit count equals the star's position: three here, matching the 3 this star sends on
        ' click.
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = False
    End Sub

    ''' <summary>
    ''' Resets the row to all gray, whichever star of row A the pointer is leaving.
    ''' </summary>
    Private Sub OperaSlotA3_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = True
    End Sub

    ''' <summary>
    ''' Fourth star of row A, sent as (3, 3, 4).
    ''' </summary>
    Private Sub OperaSlotA4_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 4)
    End Sub

    ''' <summary>
    ''' Four stars lit; OperaSlotA5 is the only gray one.
    ''' </summary>
    Private Sub OperaSlotA4_MouseEnter(o As Object, s As EventArgs)
        ' OperaSlotA5 is written gray explicitly, so leaving the five-star preview for this star
        ' drops exactly one lit star.
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = False
    End Sub

    ''' <summary>
    ''' Same reset as the other row A leave handlers; a change to one must be made to all five.
    ''' </summary>
    Private Sub OperaSlotA4_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = True
    End Sub

    ''' <summary>
    ''' Highest score for row A, sent as (3, 3, 5).
    ''' </summary>
    Private Sub OperaSlotA5_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 5)
    End Sub

    ''' <summary>
    ''' The only row A preview without a gray star.
    ''' </summary>
    Private Sub OperaSlotA5_MouseEnter(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _operaRedrawA = False
    End Sub

    ''' <summary>
    ''' Leaving the fifth star grays all five, the same as leaving any other star of the row.
    ''' </summary>
    Private Sub OperaSlotA5_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawA = True
    End Sub

    ''' <summary>
    ''' Row O uses code 4 in the second argument, so the first star here sends (3, 4, 1).
    ''' </summary>
    Private Sub OperaSlotO1_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 4, 1)
    End Sub

    ''' <summary>
    ''' One star lit: OperaSlotO1 only, the other four gray.
    ''' </summary>
    Private Sub OperaSlotO1_MouseEnter(o As Object, s As EventArgs)
        ' Same pattern as OperaSlotA1_MouseEnter, applied to the O controls.
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row O's own flag; rows P and A are not affected by hovering here.
        _operaRedrawO = False
    End Sub

    ''' <summary>
    ''' Grays OperaSlotO1 through OperaSlotO5 and sets _operaRedrawO to True.
    ''' </summary>
    Private Sub OperaSlotO1_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawO = True
    End Sub

    ''' <summary>
    ''' Second star of row O, sent as (3, 4, 2).
    ''' </summary>
    Private Sub OperaSlotO2_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 4, 2)
    End Sub

    ''' <summary>
    ''' Two stars lit (OperaSlotO1, OperaSlotO2), three gray.
    ''' </summary>
    Private Sub OperaSlotO2_MouseEnter(o As Object, s As EventArgs)
        ' Lights OperaSlotO1 and OperaSlotO2 and rewrites the other three gray, so a larger
        ' preview shown before it is cleared.
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawO = False
    End Sub

    ''' <summary>
    ''' Same body as OperaSlotO1_MouseLeave, so the row ends all gray whichever star the pointer
    ''' leaves.
    ''' </summary>
    Private Sub OperaSlotO2_MouseLeave(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _operaRedrawO = True
    End Sub

    ''' <summary>
    ''' Third star of row O, sent as (3, 4, 3); the row code stays 4 and only the position changes.
    ''' </summary>
    Private Sub OperaSlotO3_Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 4, 3)
    End Sub

#End Region
End Class
