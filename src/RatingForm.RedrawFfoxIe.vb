Partial NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub RedrawFfoxStars()

        If _ffoxRedrawT Then
            If _ffoxScoreT > 4 Then
                ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreT > 3 Then
                ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreT > 2 Then
                ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreT > 1 Then
                ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreT > 0 Then
                ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _ffoxRedrawP Then
            If _ffoxScoreP > 4 Then
                ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreP > 3 Then
                ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreP > 2 Then
                ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreP > 1 Then
                ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreP > 0 Then
                ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _ffoxRedrawA Then
            If _ffoxScoreA > 4 Then
                ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreA > 3 Then
                ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreA > 2 Then
                ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreA > 1 Then
                ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ffoxScoreA > 0 Then
                ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _ffoxRedrawO Then
            If _ffoxAverage > 0 And _ffoxScoreO = 0 Then
                If _ffoxAverage > 4 Then
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxAverage > 3 Then
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxAverage > 2 Then
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxAverage > 1 Then
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxAverage > 0 Then
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _ffoxScoreO > 4 Then
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxScoreO > 3 Then
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxScoreO > 2 Then
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxScoreO > 1 Then
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ffoxScoreO > 0 Then
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

    Private Sub RedrawIeStars() 'Desenha as estrelas

        If _ieRedrawT Then
            If _ieScoreT > 4 Then
                ButtonStyles.SetImage(IeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreT > 3 Then
                ButtonStyles.SetImage(IeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreT > 2 Then
                ButtonStyles.SetImage(IeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreT > 1 Then
                ButtonStyles.SetImage(IeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreT > 0 Then
                ButtonStyles.SetImage(IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _ieRedrawP Then
            If _ieScoreP > 4 Then
                ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreP > 3 Then
                ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreP > 2 Then
                ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreP > 1 Then
                ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreP > 0 Then
                ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _ieRedrawA Then
            If _ieScoreA > 4 Then
                ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreA > 3 Then
                ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreA > 2 Then
                ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreA > 1 Then
                ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _ieScoreA > 0 Then
                ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _ieRedrawO Then
            If _ieAverage > 0 And _ieScoreO = 0 Then
                If _ieAverage > 4 Then
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieAverage > 3 Then
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieAverage > 2 Then
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieAverage > 1 Then
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieAverage > 0 Then
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _ieScoreO > 4 Then
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieScoreO > 3 Then
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieScoreO > 2 Then
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieScoreO > 1 Then
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _ieScoreO > 0 Then
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
