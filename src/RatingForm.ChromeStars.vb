' Drives hover previews and clicks for three five-star rows on the rating form, grouped by the
' ChromeSlotT, ChromeSlotP and ChromeSlotA prefixes. Each MouseEnter handler repaints all five
' images of its row, lighting slots up to the hovered one with star_s_over and graying the rest
' with star_s_gray2, then sets that row's redraw flag False. Each MouseLeave handler grays the
' whole row and sets the flag True. Click handlers pass a row number and star count to ApplyScore,
' always with 6 first, and touch neither images nor flags. When the pointer slides from one star
' to the next, the row shows the new preview only if the old star's leave runs before the new
' star's enter, since a late leave would gray everything.
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Two-star preview for row 1, with ChromeSlotT1 and ChromeSlotT2 lit and the other three gray.
    ''' Every preview writes all five images. Moving from a higher star to a lower one therefore
    ''' clears the stars past the new position without a separate reset.
    ''' </summary>
    Private Sub ChromeSlotT2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' Lit slots are written before gray ones, but each call targets a different control, so
        ' the order of these five calls does not change the final picture.
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' The flag is written last, after all five images are in place; only _chromeRedrawT is
        ' touched, so rows 2 and 3 keep their flags during a row 1 hover.
        _chromeRedrawT = False
    End Sub
    ''' <summary>
    ''' Grays the row regardless of which star was hovered or whether a click happened, so the leave
    ''' handlers of one row are interchangeable in effect.
    ''' </summary>
    Private Sub ChromeSlotT2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' True here is the counterpart of the False set by every row 1 enter handler, so after any
        ' enter followed by its leave the flag is back to True.
        _chromeRedrawT = True
    End Sub
    ''' <summary>
    ''' Has no Handles clause, like every handler in this file, so it runs only once attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub ChromeSlotT3_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Arguments follow the pattern shared by every click here: 6, then the row (1 for T, 2 for
        ' P, 3 for A), then the star's position in its row, so ChromeSlotT3 gives (6, 1, 3).
        Me.ApplyScore(6, 1, 3)
    End Sub
    ''' <summary>
    ''' Three-star preview for row 1, with ChromeSlotT1, ChromeSlotT2 and ChromeSlotT3 lit.
    ''' </summary>
    Private Sub ChromeSlotT3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawT = False
    End Sub
    ''' <summary>
    ''' Example: moving from star 3 to star 2 runs this leave, which grays all five and sets the
    ''' flag True, then ChromeSlotT2_MouseEnter lights slots 1 and 2 and sets it False again.
    ''' </summary>
    Private Sub ChromeSlotT3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawT = True
    End Sub
    ''' <summary>
    ''' Same call shape as ChromeSlotT3_Click, with 4 as the star count.
    ''' </summary>
    Private Sub ChromeSlotT4_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 1, 4)
    End Sub
    ''' <summary>
    ''' Four-star preview for row 1; only ChromeSlotT5 stays gray.
    ''' </summary>
    Private Sub ChromeSlotT4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawT = False
    End Sub
    ''' <summary>
    ''' Identical body to the other row 1 leave handlers; any change to the gray image or the flag
    ''' must be repeated in each of them to keep the row consistent.
    ''' </summary>
    Private Sub ChromeSlotT4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawT = True
    End Sub
    ''' <summary>
    ''' Highest star count in row 1; the third argument runs from 3 to 5 across the row 1 clicks
    ''' shown.
    ''' </summary>
    Private Sub ChromeSlotT5_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 1, 5)
    End Sub
    ''' <summary>
    ''' Full preview: the only row 1 enter handler that writes star_s_over to all five slots and
    ''' star_s_gray2 to none.
    ''' </summary>
    Private Sub ChromeSlotT5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' After this, the flag stays False until a row 1 leave handler runs; clicking does not
        ' reset it.
        _chromeRedrawT = False
    End Sub
    ''' <summary>
    ''' Clears the full five-star preview; nothing here restores a score chosen by an earlier click,
    ''' so the row ends gray as far as this file goes.
    ''' </summary>
    Private Sub ChromeSlotT5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Leaves _chromeRedrawP and _chromeRedrawA untouched even when the pointer exits row 1
        ' into another row.
        _chromeRedrawT = True
    End Sub
    ''' <summary>
    ''' Row 2 clicks mirror row 1 but with 2 as the second argument; the star count is still the
    ''' slot's position, so P1 gives (6, 2, 1).
    ''' </summary>
    Private Sub ChromeSlotP1_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 1)
    End Sub
    ''' <summary>
    ''' One-star preview for row 2, with only ChromeSlotP1 lit. Row 2 handlers write _chromeRedrawP,
    ''' not _chromeRedrawT, so swapping them between rows would leave the other row's flag
    ''' unchanged.
    ''' </summary>
    Private Sub ChromeSlotP1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' Lowest preview: one lit slot and four gray ones, still written as five full calls so a
        ' leftover higher preview cannot survive.
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = False
    End Sub
    ''' <summary>
    ''' Gray-out for row 2; it clears all five ChromeSlotP images whatever preview was
    ''' showing.
    ''' </summary>
    Private Sub ChromeSlotP1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = True
    End Sub
    ''' <summary>
    ''' Sends (6, 2, 2); no image or flag changes happen here, so any repaint after a click depends
    ''' on ApplyScore or a following mouse event.
    ''' </summary>
    Private Sub ChromeSlotP2_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 2)
    End Sub
    ''' <summary>
    ''' Two-star preview for row 2, with ChromeSlotP1 and ChromeSlotP2 lit.
    ''' </summary>
    Private Sub ChromeSlotP2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = False
    End Sub
    ''' <summary>
    ''' Same five gray writes as ChromeSlotP1_MouseLeave, ending with _chromeRedrawP True.
    ''' </summary>
    Private Sub ChromeSlotP2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = True
    End Sub
    ''' <summary>
    ''' Star count 3 for row 2, matching the three slots lit by ChromeSlotP3_MouseEnter.
    ''' </summary>
    Private Sub ChromeSlotP3_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 3)
    End Sub
    ''' <summary>
    ''' Three-star preview for row 2, with ChromeSlotP1, ChromeSlotP2 and ChromeSlotP3 lit.
    ''' </summary>
    Private Sub ChromeSlotP3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = False
    End Sub
    ''' <summary>
    ''' Example: leaving star 3 of row 2 for star 4 first runs this, graying all five, then
    ''' ChromeSlotP4_MouseEnter lights slots 1 to 4.
    ''' </summary>
    Private Sub ChromeSlotP3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = True
    End Sub
    ''' <summary>
    ''' Star count 4 for row 2.
    ''' </summary>
    Private Sub ChromeSlotP4_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 4)
    End Sub
    ''' <summary>
    ''' Four-star preview for row 2; only ChromeSlotP5 stays gray.
    ''' </summary>
    Private Sub ChromeSlotP4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = False
    End Sub
    ''' <summary>
    ''' Ends with _chromeRedrawP True regardless of the preview being cleared.
    ''' </summary>
    Private Sub ChromeSlotP4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = True
    End Sub
    ''' <summary>
    ''' Top score for row 2: (6, 2, 5).
    ''' </summary>
    Private Sub ChromeSlotP5_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 5)
    End Sub
    ''' <summary>
    ''' Full row 2 preview with all five ChromeSlotP images set to star_s_over.
    ''' </summary>
    Private Sub ChromeSlotP5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        ' Only enter handlers set _chromeRedrawP False; it stays False until a row 2 leave handler
        ' runs.
        _chromeRedrawP = False
    End Sub
    ''' <summary>
    ''' Last of the row 2 gray-outs; its body matches the four other row 2 leave handlers.
    ''' </summary>
    Private Sub ChromeSlotP5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawP = True
    End Sub
    ''' <summary>
    ''' Row 3 clicks use 3 as the second argument, so ChromeSlotA1 gives (6, 3, 1).
    ''' </summary>
    Private Sub ChromeSlotA1_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 3, 1)
    End Sub
    ''' <summary>
    ''' One-star preview for row 3, with only ChromeSlotA1 lit. Row 3 handlers write _chromeRedrawA
    ''' rather than either row flag.
    ''' </summary>
    Private Sub ChromeSlotA1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' False marks a row 3 preview as showing until a row 3 leave handler sets _chromeRedrawA
        ' back to True.
        _chromeRedrawA = False
    End Sub
    ''' <summary>
    ''' Gray-out for row 3, which clears ChromeSlotA1 through ChromeSlotA5 and sets _chromeRedrawA
    ''' True.
    ''' </summary>
    Private Sub ChromeSlotA1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = True
    End Sub
    ''' <summary>
    ''' Sends (6, 3, 2), matching the two slots lit by ChromeSlotA2_MouseEnter.
    ''' </summary>
    Private Sub ChromeSlotA2_Click(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 3, 2)
    End Sub
    ''' <summary>
    ''' Two-star preview for row 3, with ChromeSlotA1 and ChromeSlotA2 lit and the other three gray.
    ''' </summary>
    Private Sub ChromeSlotA2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Row 3 uses its own flag, so hovering here does not change the flag of row 1 or row 2.
        _chromeRedrawA = False
    End Sub
End Class
