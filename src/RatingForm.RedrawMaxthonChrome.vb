Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub RedrawMaxthonStars()

        If _maxthonRedrawT Then
            If _maxthonScoreT > 4 Then
                ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreT > 3 Then
                ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreT > 2 Then
                ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreT > 1 Then
                ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreT > 0 Then
                ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _maxthonRedrawP Then
            If _maxthonScoreP > 4 Then
                ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreP > 3 Then
                ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreP > 2 Then
                ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreP > 1 Then
                ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreP > 0 Then
                ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _maxthonRedrawA Then
            If _maxthonScoreA > 4 Then
                ButtonStyles.SetImage(MaxthonSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreA > 3 Then
                ButtonStyles.SetImage(MaxthonSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreA > 2 Then
                ButtonStyles.SetImage(MaxthonSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreA > 1 Then
                ButtonStyles.SetImage(MaxthonSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _maxthonScoreA > 0 Then
                ButtonStyles.SetImage(MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _maxthonRedrawO Then
            If _maxthonAverage > 0 And _maxthonScoreO = 0 Then
                If _maxthonAverage > 4 Then
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonAverage > 3 Then
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonAverage > 2 Then
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonAverage > 1 Then
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonAverage > 0 Then
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _maxthonScoreO > 4 Then
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonScoreO > 3 Then
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonScoreO > 2 Then
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonScoreO > 1 Then
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _maxthonScoreO > 0 Then
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

    Private Sub RedrawChromeStars()

        If _chromeRedrawT Then
            If _chromeScoreT > 4 Then
                ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreT > 3 Then
                ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreT > 2 Then
                ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreT > 1 Then
                ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreT > 0 Then
                ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _chromeRedrawP Then
            If _chromeScoreP > 4 Then
                ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreP > 3 Then
                ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreP > 2 Then
                ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreP > 1 Then
                ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreP > 0 Then
                ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _chromeRedrawA Then
            If _chromeScoreA > 4 Then
                ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreA > 3 Then
                ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreA > 2 Then
                ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreA > 1 Then
                ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _chromeScoreA > 0 Then
                ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _chromeRedrawO Then
            If _chromeAverage > 0 And _chromeScoreO = 0 Then
                If _chromeAverage > 4 Then
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeAverage > 3 Then
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeAverage > 2 Then
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeAverage > 1 Then
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeAverage > 0 Then
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _chromeScoreO > 4 Then
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeScoreO > 3 Then
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeScoreO > 2 Then
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeScoreO > 1 Then
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _chromeScoreO > 0 Then
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
