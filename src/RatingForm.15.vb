Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub UpdateBuyStars()

        If _flag20 Then
            If _contactRatingLevel > 4 Then
                ButtonStyles.ApplyImage(ContactStar5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ContactStar5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 3 Then
                ButtonStyles.ApplyImage(ContactStar4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ContactStar4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 2 Then
                ButtonStyles.ApplyImage(ContactStar3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ContactStar3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 1 Then
                ButtonStyles.ApplyImage(ContactStar2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ContactStar2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _contactRatingLevel > 0 Then
                ButtonStyles.ApplyImage(ContactStar1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ContactStar1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag17 Then
            If _counter21 > 4 Then
                ButtonStyles.ApplyImage(RankStar5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(RankStar5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 3 Then
                ButtonStyles.ApplyImage(HoursTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(HoursTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 2 Then
                ButtonStyles.ApplyImage(ShiftTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ShiftTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 1 Then
                ButtonStyles.ApplyImage(StageTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(StageTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter21 > 0 Then
                ButtonStyles.ApplyImage(RankTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(RankTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _firstGroupHovered Then
            If _counter22 > 4 Then
                ButtonStyles.ApplyImage(ScoreTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(ScoreTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 3 Then
                ButtonStyles.ApplyImage(LevelTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(LevelTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 2 Then
                ButtonStyles.ApplyImage(PhaseTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(PhaseTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 1 Then
                ButtonStyles.ApplyImage(DaysTextBox, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(DaysTextBox, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter22 > 0 Then
                ButtonStyles.ApplyImage(LevelStar1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.ApplyImage(LevelStar1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If

        If _flag19 Then
            If _counter24 > 0 And _buyRatingLevel = 0 Then
                If _counter24 > 4 Then
                    ButtonStyles.ApplyImage(BuyStar5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 3 Then
                    ButtonStyles.ApplyImage(BuyStar4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 2 Then
                    ButtonStyles.ApplyImage(BuyStar3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 1 Then
                    ButtonStyles.ApplyImage(BuyStar2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter24 > 0 Then
                    ButtonStyles.ApplyImage(BuyStar1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If _buyRatingLevel > 4 Then
                    ButtonStyles.ApplyImage(BuyStar5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 3 Then
                    ButtonStyles.ApplyImage(BuyStar4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 2 Then
                    ButtonStyles.ApplyImage(BuyStar3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 1 Then
                    ButtonStyles.ApplyImage(BuyStar2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _buyRatingLevel > 0 Then
                    ButtonStyles.ApplyImage(BuyStar1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.ApplyImage(BuyStar1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
