' Repaints up to four rows of five star buttons on the rating form. Each row has its own Boolean
' flag and its own score, and a row whose flag is False keeps whatever images it already had. For
' each slot number N from 1 to 5, the code sets the Normal-state image through
' ButtonStyles.SetImage to star_s_over when the row's value is greater than N - 1 and to
' star_s_gray2 otherwise. The fourth row can fall back to a second value when its own score is
' still zero.
Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The rows are handled one after another and share no state, so each flag can be raised on its
    ''' own. Inside a row, slots are visited from 5 down to 1, but each slot is decided only by its
    ''' own threshold, so reordering them would not change the result.
    ''' </summary>
    Private Sub RedrawTorchStars()
        ' Row one is gated by _torchRedrawT and reads _torchScoreT.
        If _torchRedrawT Then
            ' The thresholds 4, 3, 2, 1 and 0 mean slot N lights when the score is at least N for
            ' whole numbers. For example, _torchScoreT = 3 fails the tests for slots 5 and 4,
            ' which turn grey, and passes for slots 3, 2 and 1, which light. A score of 5 or more
            ' lights all five. Zero or a negative score greys all five.
            If _torchScoreT > 4 Then
                ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreT > 3 Then
                ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreT > 2 Then
                ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreT > 1 Then
                ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            ' Slot 1 tests against 0, so any positive score lights at least one star.
            If _torchScoreT > 0 Then
                ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        ' Row two is gated by _torchRedrawP and reads _torchScoreP.
        If _torchRedrawP Then
            ' Same mapping as the first row. For example, _torchScoreP = 1 passes only this slot-1
            ' test at the bottom of the block, so only TorchSlotP1 lights.
            If _torchScoreP > 4 Then
                ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreP > 3 Then
                ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreP > 2 Then
                ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreP > 1 Then
                ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreP > 0 Then
                ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        ' Row three is gated by _torchRedrawA and reads _torchScoreA.
        If _torchRedrawA Then
            ' Same mapping again. For example, _torchScoreA = 5 passes every test here, so all
            ' five A slots light.
            If _torchScoreA > 4 Then
                ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreA > 3 Then
                ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreA > 2 Then
                ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreA > 1 Then
                ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If _torchScoreA > 0 Then
                ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(TorchSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        ' Row four is gated by _torchRedrawO and reads one of two counters, chosen on the next line.
        If _torchRedrawO Then
            ' Row four uses _torchAverage only when _torchAverage is positive and _torchScoreO is
            ' still zero. Any nonzero _torchScoreO, even a negative one, takes precedence. When both
            ' are zero, the Else branch runs and all five stars turn grey. VB "And" evaluates both
            ' sides, which does no harm here because both are plain comparisons.
            If _torchAverage > 0 And _torchScoreO = 0 Then
                ' In this branch _torchAverage drives the row with the same thresholds as a score.
                ' For example, _torchAverage = 2 with _torchScoreO = 0 lights TorchSlotO1 and
                ' TorchSlotO2 and greys O3 to O5.
                If _torchAverage > 4 Then
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchAverage > 3 Then
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchAverage > 2 Then
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchAverage > 1 Then
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchAverage > 0 Then
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                ' This branch draws from _torchScoreO even when _torchAverage is positive. For
                ' example, _torchScoreO = 4 with _torchAverage = 5 shows four stars, not five. A
                ' negative _torchScoreO greys the whole row whatever the average is. A zero score
                ' with a zero or negative average also reaches this branch and greys every slot.
                If _torchScoreO > 4 Then
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchScoreO > 3 Then
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchScoreO > 2 Then
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If _torchScoreO > 1 Then
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(TorchSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                ' As in the other rows, the slot 1 test lights the first star for any positive
                ' _torchScoreO.
                If _torchScoreO > 0 Then
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ' None of the four flags is cleared in this method, so they stay as they were.
                    ' A later call repaints the same rows again unless other code resets them.
                    ButtonStyles.SetImage(TorchSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub
End Class
