Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub RedrawOperaStars()
        If Me._operaRedrawT Then
            If Me._operaScoreT > 4 Then
                ButtonStyles.SetImage(Me.OperaSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreT > 3 Then
                ButtonStyles.SetImage(Me.OperaSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreT > 2 Then
                ButtonStyles.SetImage(Me.OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreT > 1 Then
                ButtonStyles.SetImage(Me.OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreT > 0 Then
                ButtonStyles.SetImage(Me.OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        If Me._operaRedrawP Then
            If Me._operaScoreP > 4 Then
                ButtonStyles.SetImage(Me.OperaSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreP > 3 Then
                ButtonStyles.SetImage(Me.OperaSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreP > 2 Then
                ButtonStyles.SetImage(Me.OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreP > 1 Then
                ButtonStyles.SetImage(Me.OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreP > 0 Then
                ButtonStyles.SetImage(Me.OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        If Me._operaRedrawA Then
            If Me._operaScoreA > 4 Then
                ButtonStyles.SetImage(Me.OperaSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreA > 3 Then
                ButtonStyles.SetImage(Me.OperaSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreA > 2 Then
                ButtonStyles.SetImage(Me.OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreA > 1 Then
                ButtonStyles.SetImage(Me.OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._operaScoreA > 0 Then
                ButtonStyles.SetImage(Me.OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        If Me._operaRedrawO Then
            If Me._operaAverage > 0 And Me._operaScoreO = 0 Then
                If Me._operaAverage > 4 Then
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaAverage > 3 Then
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaAverage > 2 Then
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaAverage > 1 Then
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaAverage > 0 Then
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If Me._operaScoreO > 4 Then
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaScoreO > 3 Then
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaScoreO > 2 Then
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaScoreO > 1 Then
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._operaScoreO > 0 Then
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
