Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Greys all five primary stars and sets _flag13. This file has no handler that lights a
    ''' primary star or sets _flag13 back to False.
    ''' </summary>
    Private Sub EnablePrimaryHighlight(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag13 = True
    End Sub

    ''' <summary>
    ''' The five primary handlers all pass 4 and 3 as the first two arguments. Only the third
    ''' changes, running from 1 in One to 5 in Five.
    ''' </summary>
    Private Sub ApplyPrimaryRatingOne(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 1)
    End Sub

    ''' <summary>
    ''' Lights secondary star 1, greys stars 2 to 5 and clears _flag14. Each ClearSecondaryHighlight
    ''' handler lights stars 1 through its letter's position: A lights one star, C three and E all
    ''' five.
    ''' </summary>
    Private Sub ClearSecondaryHighlightA(o As Object, s As EventArgs)
        ' Writes all five stars, not only the lit one. Moving down from a higher star to star 1
        ' then greys stars 2 to 5 again; if only star 1 were set, the stars above it would keep
        ' their last image.
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Every secondary lighting handler sets _flag14 to False, and every secondary greying
        ' handler sets it to True. In this file, _flag14 is True exactly when the secondary row
        ' was last greyed.
        _flag14 = False
    End Sub

    ''' <summary>
    ''' Greys every secondary star and sets _flag14. SetSecondaryHighlightA to E are identical, so
    ''' the row greys the same way whichever star was last pointed at.
    ''' </summary>
    Private Sub SetSecondaryHighlightA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = True
    End Sub

    Private Sub ApplyPrimaryRatingTwo(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 2)
    End Sub

    Private Sub ClearSecondaryHighlightB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = False
    End Sub

    Private Sub SetSecondaryHighlightB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = True
    End Sub

    Private Sub ApplyPrimaryRatingThree(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 3)
    End Sub

    ''' <summary>
    ''' Lights stars 1 to 3 and greys 4 and 5. For example, going from E (five lit) to C greys stars
    ''' 4 and 5, which leaves exactly three stars lit.
    ''' </summary>
    Private Sub ClearSecondaryHighlightC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = False
    End Sub

    Private Sub SetSecondaryHighlightC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = True
    End Sub

    Private Sub ApplyPrimaryRatingFour(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 4)
    End Sub

    Private Sub ClearSecondaryHighlightD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = False
    End Sub

    Private Sub SetSecondaryHighlightD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = True
    End Sub

    Private Sub ApplyPrimaryRatingFive(o As Object, s As EventArgs)
        Me.ApplyScore(4, 3, 5)
    End Sub

    Private Sub ClearSecondaryHighlightE(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag14 = False
    End Sub

    Private Sub SetSecondaryHighlightE(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag14 = True
    End Sub

    ''' <summary>
    ''' The secondary handlers pass 4 and 4, so they differ from the primary ones only in the second
    ''' argument. The third argument again runs from 1 to 5.
    ''' </summary>
    Private Sub ApplySecondaryRatingOne(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 1)
    End Sub

    ''' <summary>
    ''' Does for the tertiary row what ClearSecondaryHighlightA does for the secondary row: lights
    ''' star 1, greys stars 2 to 5 and clears _flag15.
    ''' </summary>
    Private Sub ClearTertiaryHighlightA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' _flag15 follows the same rule as _flag14: it is False after any tertiary lighting
        ' handler and True after any tertiary greying handler.
        _flag15 = False
    End Sub

    ''' <summary>
    ''' Greys all tertiary stars and sets _flag15. SetTertiaryHighlightA to E are identical, so
    ''' greying does not depend on the star last pointed at.
    ''' </summary>
    Private Sub SetTertiaryHighlightA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = True
    End Sub

    Private Sub ApplySecondaryRatingTwo(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 2)
    End Sub

    Private Sub ClearTertiaryHighlightB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = False
    End Sub

    Private Sub SetTertiaryHighlightB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = True
    End Sub

    Private Sub ApplySecondaryRatingThree(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 3)
    End Sub

    Private Sub ClearTertiaryHighlightC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = False
    End Sub

    Private Sub SetTertiaryHighlightC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = True
    End Sub

    Private Sub ApplySecondaryRatingFour(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 4)
    End Sub

    Private Sub ClearTertiaryHighlightD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = False
    End Sub

    Private Sub SetTertiaryHighlightD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = True
    End Sub

    Private Sub ApplySecondaryRatingFive(o As Object, s As EventArgs)
        Me.ApplyScore(4, 4, 5)
    End Sub

    ''' <summary>
    ''' Lights all five tertiary stars, so no star in the row is grey after this handler.
    ''' </summary>
    Private Sub ClearTertiaryHighlightE(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag15 = False
    End Sub

    Private Sub SetTertiaryHighlightE(o As Object, s As EventArgs)
        ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag15 = True
    End Sub

    ''' <summary>
    ''' The tertiary handler passes 5 and 1 as its first two arguments, unlike the 4-and-3 and
    ''' 4-and-4 pairs used by the rows above.
    ''' </summary>
    Private Sub ApplyTertiaryRatingOne(o As Object, s As EventArgs)
        Me.ApplyScore(5, 1, 1)
    End Sub

End Class
