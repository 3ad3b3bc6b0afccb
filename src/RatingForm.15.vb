Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub UpdateBuyStars()

        If _flag20 Then
            If _contactRatingLevel > 4 Then
                ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 3 Then
                ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 2 Then
                ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 1 Then
                ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 0 Then
                ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag17 Then
            If _counter21 > 4 Then
                ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 3 Then
                ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 2 Then
                ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 1 Then
                ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 0 Then
                ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _firstGroupHovered Then
            If _counter22 > 4 Then
                ButtonStyles.SetImage(MaxthonSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 3 Then
                ButtonStyles.SetImage(MaxthonSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 2 Then
                ButtonStyles.SetImage(MaxthonSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 1 Then
                ButtonStyles.SetImage(MaxthonSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 0 Then
                ButtonStyles.SetImage(MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag19 Then
            If _counter24 > 0 And _buyRatingLevel = 0 Then
                If _counter24 > 4 Then
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 3 Then
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 2 Then
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 1 Then
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 0 Then
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _buyRatingLevel > 4 Then
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 3 Then
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 2 Then
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 1 Then
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 0 Then
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

    Private Sub UpdateStarImages3()

        If _flag24 Then
            If _categoryOneScore > 4 Then
                ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryOneScore > 3 Then
                ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryOneScore > 2 Then
                ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryOneScore > 1 Then
                ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryOneScore > 0 Then
                ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag21 Then
            If _categoryTwoScore > 4 Then
                ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryTwoScore > 3 Then
                ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryTwoScore > 2 Then
                ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryTwoScore > 1 Then
                ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _categoryTwoScore > 0 Then
                ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _firstStarHovered Then
            If _bonusRating > 4 Then
                ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _bonusRating > 3 Then
                ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _bonusRating > 2 Then
                ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _bonusRating > 1 Then
                ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _bonusRating > 0 Then
                ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(ChromeSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag23 Then
            If _counter29 > 0 And _categoryFourScore = 0 Then
                If _counter29 > 4 Then
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter29 > 3 Then
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter29 > 2 Then
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter29 > 1 Then
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter29 > 0 Then
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _categoryFourScore > 4 Then
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _categoryFourScore > 3 Then
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _categoryFourScore > 2 Then
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _categoryFourScore > 1 Then
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _categoryFourScore > 0 Then
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(ChromeSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
