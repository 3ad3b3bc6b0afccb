Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Redraws the four star rows from their scores. A row is touched only when its flag is set.
    ''' Rows whose flag is False keep whatever images they last showed, so clearing a flag freezes
    ''' that row rather than blanking it.
    ''' </summary>
    Private Sub RefreshStarIcons()
        ' Row one is gated by _firstStarActive and reads _counter20.
        If _firstStarActive Then
            ' Star k lights when the score is greater than k - 1, that is, at least k. A score of
            ' 3 lights stars 1 to 3 and greys stars 4 and 5. Scores above 5 light all five, and
            ' zero or negative scores grey all five.
            If _counter20 > 4 Then
                ' Every star in an enabled row is set on every call, so calling again with
                ' unchanged scores gives the same images. The order from star 5 down to star 1 has
                ' no effect, because each star depends only on the score.
                ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter20 > 3 Then
                ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter20 > 2 Then
                ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter20 > 1 Then
                ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter20 > 0 Then
                ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        ' Row two is gated by _flag13 and reads _counter16.
        If _flag13 Then
            If _counter16 > 4 Then
                ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter16 > 3 Then
                ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter16 > 2 Then
                ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter16 > 1 Then
                ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter16 > 0 Then
                ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        ' Row three is gated by _flag14 and reads _counter17.
        If _flag14 Then
            If _counter17 > 4 Then
                ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter17 > 3 Then
                ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter17 > 2 Then
                ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter17 > 1 Then
                ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _counter17 > 0 Then
                ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        ' Row four is gated by _flag15 and reads one of two counters, chosen on the next line.
        If _flag15 Then
            ' Row four uses _counter19 only when _counter19 is positive and _counter18 is still
            ' zero. Any nonzero _counter18, even a negative one, takes precedence. When both are
            ' zero, the Else branch runs and all five stars turn grey. VB "And" evaluates both
            ' sides, which does no harm here because both are plain comparisons.
            If _counter19 > 0 And _counter18 = 0 Then
                If _counter19 > 4 Then
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter19 > 3 Then
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter19 > 2 Then
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter19 > 1 Then
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter19 > 0 Then
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                ' Both branches use the same thresholds and differ only in which counter they
                ' read.
                If _counter18 > 4 Then
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter18 > 3 Then
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter18 > 2 Then
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter18 > 1 Then
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _counter18 > 0 Then
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub
End Class
