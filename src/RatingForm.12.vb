Partial NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub UpdateStars()

        If _flag04 Then
            If _counter05 > 4 Then
                ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter05 > 3 Then
                ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter05 > 2 Then
                ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter05 > 1 Then
                ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter05 > 0 Then
                ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _firstRowLit Then
            If _counter01 > 4 Then
                ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter01 > 3 Then
                ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter01 > 2 Then
                ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter01 > 1 Then
                ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter01 > 0 Then
                ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag02 Then
            If _counter02 > 4 Then
                ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter02 > 3 Then
                ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter02 > 2 Then
                ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter02 > 1 Then
                ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter02 > 0 Then
                ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(FfoxSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag03 Then
            If _counter04 > 0 And _counter03 = 0 Then
                If _counter04 > 4 Then
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter04 > 3 Then
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter04 > 2 Then
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter04 > 1 Then
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter04 > 0 Then
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _counter03 > 4 Then
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter03 > 3 Then
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter03 > 2 Then
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter03 > 1 Then
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter03 > 0 Then
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(FfoxSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

    Private Sub UpdateStarImages() 'Desenha as estrelas

        If _flag12 Then
            If _counter15 > 4 Then
                ButtonStyles.SetImage(IeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 3 Then
                ButtonStyles.SetImage(IeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 2 Then
                ButtonStyles.SetImage(IeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 1 Then
                ButtonStyles.SetImage(IeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter15 > 0 Then
                ButtonStyles.SetImage(IeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag09 Then
            If _counter11 > 4 Then
                ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 3 Then
                ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 2 Then
                ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 1 Then
                ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter11 > 0 Then
                ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag10 Then
            If _counter12 > 4 Then
                ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 3 Then
                ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 2 Then
                ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 1 Then
                ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter12 > 0 Then
                ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(IeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _firstGroupLocked Then
            If _counter14 > 0 And _counter13 = 0 Then
                If _counter14 > 4 Then
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 3 Then
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 2 Then
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 1 Then
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter14 > 0 Then
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _counter13 > 4 Then
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 3 Then
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 2 Then
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 1 Then
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter13 > 0 Then
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(IeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
