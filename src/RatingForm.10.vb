Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Two-star preview for row 1, with TagName and Group lit and the other three gray. Every
    ''' preview writes all five images. Moving from a higher star to a lower one therefore clears
    ''' the stars past the new position without a separate reset.
    ''' </summary>
    Private Sub ResetRow1Stars(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = False
    End Sub
    ''' <summary>
    ''' Grays all five stars of row 1 no matter which star was lit. The other row 1 gray-out
    ''' handlers do exactly the same, so their order or pairing with a star does not change the
    ''' result.
    ''' </summary>
    Private Sub SetRow1Flag(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = True
    End Sub
    ''' <summary>
    ''' Clicking changes no images, so the preview last shown stays until a gray-out handler runs.
    ''' The middle argument is the row and the last is the star count; this call records row 1 at
    ''' three stars. The leading 6 is the same in every call.
    ''' </summary>
    Private Sub RateRow1Star3(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 1, 3)
    End Sub
    ''' <summary>
    ''' Three-star preview for row 1, with TagName, Group and Team lit.
    ''' </summary>
    Private Sub ResetRow1Partial(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = False
    End Sub
    Private Sub SetRow1Partial(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = True
    End Sub
    Private Sub RateRow1Star4(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 1, 4)
    End Sub
    ''' <summary>
    ''' Four-star preview for row 1; only Layer stays gray.
    ''' </summary>
    Private Sub ResetRow1Hovered(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = False
    End Sub
    Private Sub SetRow1Hovered(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = True
    End Sub
    Private Sub RateRow1Star5(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 1, 5)
    End Sub
    ''' <summary>
    ''' Five-star preview for row 1, with every star lit.
    ''' </summary>
    Private Sub ResetRow1Full(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag24 = False
    End Sub
    Private Sub SetRow1Full(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag24 = True
    End Sub
    ''' <summary>
    ''' Records row 2 at one star, using the same argument order as the row 1 calls.
    ''' </summary>
    Private Sub RateRow2Star1(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 1)
    End Sub
    ''' <summary>
    ''' One-star preview for row 2, with only Height lit. Row 2 handlers write _flag21, not _flag24,
    ''' so swapping them between rows would leave the other row's flag unchanged.
    ''' </summary>
    Private Sub ResetRow2Stars(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = False
    End Sub
    ''' <summary>
    ''' Gray-out for row 2; it clears all five Height-through-Build images whatever preview was
    ''' showing.
    ''' </summary>
    Private Sub SetRow2Flag(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = True
    End Sub
    Private Sub RateRow2Star2(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 2)
    End Sub
    ''' <summary>
    ''' Two-star preview for row 2, with Height and Color lit.
    ''' </summary>
    Private Sub ResetRow2Partial(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = False
    End Sub
    Private Sub SetRow2Partial(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = True
    End Sub
    Private Sub RateRow2Star3(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 3)
    End Sub
    ''' <summary>
    ''' Three-star preview for row 2, with Height, Color and Model lit.
    ''' </summary>
    Private Sub ResetRow2Alt(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = False
    End Sub
    Private Sub SetRow2Alt(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = True
    End Sub
    Private Sub RateRow2Star4(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 4)
    End Sub
    ''' <summary>
    ''' Four-star preview for row 2; only Build stays gray.
    ''' </summary>
    Private Sub ResetRow2Hovered(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = False
    End Sub
    Private Sub SetRow2Hovered(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = True
    End Sub
    Private Sub RateRow2Star5(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 2, 5)
    End Sub
    ''' <summary>
    ''' Five-star preview for row 2, with every star lit.
    ''' </summary>
    Private Sub ResetRow2Full(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag21 = False
    End Sub
    Private Sub SetRow2Full(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag21 = True
    End Sub
    ''' <summary>
    ''' Records row 3 at one star.
    ''' </summary>
    Private Sub RateRow3Star1(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 3, 1)
    End Sub
    ''' <summary>
    ''' One-star preview for row 3, with only Revision lit. Row 3 handlers write _firstStarHovered
    ''' rather than either row flag.
    ''' </summary>
    Private Sub ResetRow3Stars(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = False
    End Sub
    ''' <summary>
    ''' Gray-out for row 3, which clears Revision through Width and sets _firstStarHovered True.
    ''' </summary>
    Private Sub SetRow3Flag(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = True
    End Sub
    Private Sub RateRow3Star2(ByVal o As Object, ByVal s As EventArgs)
        Me.ApplyScore(6, 3, 2)
    End Sub
    ''' <summary>
    ''' Two-star preview for row 3, with Revision and Serial lit and the other three gray.
    ''' </summary>
    Private Sub ResetRow3Partial(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarHovered = False
    End Sub
End Class
