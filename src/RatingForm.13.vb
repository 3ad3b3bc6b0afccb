Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub UpdateStarImages2()
        If Me._flag08 Then
            If Me._counter10 > 4 Then
                ButtonStyles.SetImage(Me.OperaSlotT5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter10 > 3 Then
                ButtonStyles.SetImage(Me.OperaSlotT4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter10 > 2 Then
                ButtonStyles.SetImage(Me.OperaSlotT3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter10 > 1 Then
                ButtonStyles.SetImage(Me.OperaSlotT2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter10 > 0 Then
                ButtonStyles.SetImage(Me.OperaSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        If Me._flag05 Then
            If Me._counter06 > 4 Then
                ButtonStyles.SetImage(Me.OperaSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter06 > 3 Then
                ButtonStyles.SetImage(Me.OperaSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter06 > 2 Then
                ButtonStyles.SetImage(Me.OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter06 > 1 Then
                ButtonStyles.SetImage(Me.OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter06 > 0 Then
                ButtonStyles.SetImage(Me.OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        If Me._flag06 Then
            If Me._counter07 > 4 Then
                ButtonStyles.SetImage(Me.OperaSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter07 > 3 Then
                ButtonStyles.SetImage(Me.OperaSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter07 > 2 Then
                ButtonStyles.SetImage(Me.OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter07 > 1 Then
                ButtonStyles.SetImage(Me.OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
            If Me._counter07 > 0 Then
                ButtonStyles.SetImage(Me.OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
            Else
                ButtonStyles.SetImage(Me.OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
            End If
        End If
        If Me._firstStarActive2 Then
            If Me._counter09 > 0 And Me._counter08 = 0 Then
                If Me._counter09 > 4 Then
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter09 > 3 Then
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter09 > 2 Then
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter09 > 1 Then
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter09 > 0 Then
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            Else
                If Me._counter08 > 4 Then
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter08 > 3 Then
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter08 > 2 Then
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter08 > 1 Then
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
                If Me._counter08 > 0 Then
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
                Else
                    ButtonStyles.SetImage(Me.OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
                End If
            End If
        End If
    End Sub

End Class
