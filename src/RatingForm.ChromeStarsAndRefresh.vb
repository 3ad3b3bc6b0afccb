Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

#Region "ChromeSlotA3 star"

    ''' <summary>
    ''' Leaving greys all five stars, whatever score the row showed.
    ''' </summary>
    Private Sub ChromeSlotA2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = True
    End Sub

    Private Sub ChromeSlotA3_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The last argument matches the three stars ChromeSlotA3_MouseEnter leaves highlighted. The
        ' middle 3 is shared by every click handler for the ChromeSlotA row, and every click handler
        ' here passes 6 first.
        Call ApplyScore(6, 3, 3)
    End Sub

    ''' <summary>
    ''' On enter, the first three stars get the highlighted image and the last two stay grey, so the
    ''' row shows three of five.
    ''' </summary>
    Private Sub ChromeSlotA3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = False
    End Sub

#End Region

#Region "ChromeSlotA4 star"
    ''' <summary>
    ''' This greys the whole ChromeSlotA row, the same as ChromeSlotA2_MouseLeave.
    ''' </summary>
    Private Sub ChromeSlotA3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = True
    End Sub

    Private Sub ChromeSlotA4_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Score 4 pairs with ChromeSlotA4_MouseEnter, which leaves four stars highlighted.
        Call ApplyScore(6, 3, 4)
    End Sub

    ''' <summary>
    ''' Entering shows four of five highlighted, and only ChromeSlotA5 stays grey.
    ''' </summary>
    Private Sub ChromeSlotA4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = False
    End Sub

#End Region

#Region "ChromeSlotA5 star"
    ''' <summary>
    ''' This greys the whole ChromeSlotA row, the same as ChromeSlotA2_MouseLeave.
    ''' </summary>
    Private Sub ChromeSlotA4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = True
    End Sub

    Private Sub ChromeSlotA5_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Score 5 pairs with ChromeSlotA5_MouseEnter, which highlights all five.
        Call ApplyScore(6, 3, 5)
    End Sub

    ''' <summary>
    ''' Entering highlights all five stars of the row.
    ''' </summary>
    Private Sub ChromeSlotA5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _chromeRedrawA = False
    End Sub

#End Region

#Region "ChromeSlotO1 star"
    ''' <summary>
    ''' This handler greys the ChromeSlotA row and sets _chromeRedrawA.
    ''' </summary>
    Private Sub ChromeSlotA5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawA = True
    End Sub

    Private Sub ChromeSlotO1_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The middle 4 is shared by every click handler for the ChromeSlotO row. The last
        ' argument counts stars, from 1 here up to 5 in ChromeSlotO5_Click.
        Call ApplyScore(6, 4, 1)
    End Sub

    ''' <summary>
    ''' Entering shows one of five highlighted on the ChromeSlotO row, matching score 1 in
    ''' ChromeSlotO1_Click.
    ''' </summary>
    Private Sub ChromeSlotO1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = False
    End Sub

#End Region

#Region "ChromeSlotO2 star"

    ''' <summary>
    ''' This is the same reset as ChromeSlotA2_MouseLeave, applied to the ChromeSlotO row and
    ''' tracked with _chromeRedrawO.
    ''' </summary>
    Private Sub ChromeSlotO1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = True
    End Sub

    Private Sub ChromeSlotO2_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Score 2 pairs with ChromeSlotO2_MouseEnter, which leaves two stars highlighted.
        Call ApplyScore(6, 4, 2)
    End Sub

    ''' <summary>
    ''' Entering shows two of five highlighted.
    ''' </summary>
    Private Sub ChromeSlotO2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = False
    End Sub

#End Region

#Region "ChromeSlotO3 star"

    ''' <summary>
    ''' This greys the whole ChromeSlotO row, the same as ChromeSlotO1_MouseLeave.
    ''' </summary>
    Private Sub ChromeSlotO2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = True
    End Sub

    Private Sub ChromeSlotO3_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Score 3 pairs with ChromeSlotO3_MouseEnter.
        Call ApplyScore(6, 4, 3)
    End Sub

    ''' <summary>
    ''' Entering shows three of five highlighted.
    ''' </summary>
    Private Sub ChromeSlotO3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = False
    End Sub

#End Region

#Region "ChromeSlotO4 star"

    ''' <summary>
    ''' This greys the whole ChromeSlotO row, the same as ChromeSlotO1_MouseLeave.
    ''' </summary>
    Private Sub ChromeSlotO3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = True
    End Sub

    Private Sub ChromeSlotO4_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Score 4 pairs with ChromeSlotO4_MouseEnter.
        Call ApplyScore(6, 4, 4)
    End Sub

    ''' <summary>
    ''' Entering shows four of five highlighted, and only ChromeSlotO5 stays grey.
    ''' </summary>
    Private Sub ChromeSlotO4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = False
    End Sub

#End Region

#Region "ChromeSlotO5 star"

    ''' <summary>
    ''' This greys the whole ChromeSlotO row, the same as ChromeSlotO1_MouseLeave.
    ''' </summary>
    Private Sub ChromeSlotO4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = True
    End Sub

    Private Sub ChromeSlotO5_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Score 5 pairs with ChromeSlotO5_MouseEnter, which highlights the whole row.
        Call ApplyScore(6, 4, 5)
    End Sub

    ''' <summary>
    ''' Entering highlights all five stars of the ChromeSlotO row.
    ''' </summary>
    Private Sub ChromeSlotO5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _chromeRedrawO = False
    End Sub

#End Region

#Region "Row greying and refresh"

    ''' <summary>
    ''' This greys the whole ChromeSlotO row, the same as ChromeSlotO1_MouseLeave.
    ''' </summary>
    Private Sub ChromeSlotO5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        Call ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        Call ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawO = True
    End Sub

    ''' <summary>
    ''' Refreshes every star display first, then lets waiting window messages run.
    ''' </summary>
    Private Sub RateRefreshTimer_Tick(ByVal o As Object, ByVal s As EventArgs)
        Call RedrawFfoxStars()
        Call RedrawIeStars()
        Call RedrawOperaStars()
        Call RedrawTorchStars()
        Call RedrawMaxthonStars()
        Call RedrawChromeStars()
        ' Runs last, once all six star refresh calls have been made.
        Application.DoEvents()
    End Sub
#End Region

End Class
