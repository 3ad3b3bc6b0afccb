Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form

    Private Sub UpdateStarImages2()
        If Me._flag08 Then
            If Me._counter10 > 4 Then
                ButtonStyles.djt(Me.WeightTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.WeightTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter10 > 3 Then
                ButtonStyles.djt(Me.TrackingTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.TrackingTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter10 > 2 Then
                ButtonStyles.djt(Me.OrderTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.OrderTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter10 > 1 Then
                ButtonStyles.djt(Me.RefundTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.RefundTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter10 > 0 Then
                ButtonStyles.djt(Me.BalanceTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.BalanceTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
        End If
        If Me._flag05 Then
            If Me._counter06 > 4 Then
                ButtonStyles.djt(Me.TaxTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.TaxTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter06 > 3 Then
                ButtonStyles.djt(Me.PriceTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.PriceTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter06 > 2 Then
                ButtonStyles.djt(Me.StatusTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.StatusTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter06 > 1 Then
                ButtonStyles.djt(Me.CommentTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.CommentTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter06 > 0 Then
                ButtonStyles.djt(Me.CategoryTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.CategoryTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
        End If
        If Me._flag06 Then
            If Me._counter07 > 4 Then
                ButtonStyles.djt(Me.TagTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.TagTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter07 > 3 Then
                ButtonStyles.djt(Me.KeywordTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.KeywordTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter07 > 2 Then
                ButtonStyles.djt(Me.PriorityTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.PriorityTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter07 > 1 Then
                ButtonStyles.djt(Me.QuantityTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.QuantityTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
            If Me._counter07 > 0 Then
                ButtonStyles.djt(Me.DiscountTextBox, My.Resources.star_s_over, ButtonStyles.djn)
            Else
                ButtonStyles.djt(Me.DiscountTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
            End If
        End If
        If Me._firstStarActive2 Then
            If Me._counter09 > 0 And Me._counter08 = 0 Then
                If Me._counter09 > 4 Then
                    ButtonStyles.djt(Me.TotalTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.TotalTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter09 > 3 Then
                    ButtonStyles.djt(Me.PaymentTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.PaymentTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter09 > 2 Then
                    ButtonStyles.djt(Me.InvoiceTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.InvoiceTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter09 > 1 Then
                    ButtonStyles.djt(Me.ShipmentTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.ShipmentTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter09 > 0 Then
                    ButtonStyles.djt(Me.CarrierTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.CarrierTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
            Else
                If Me._counter08 > 4 Then
                    ButtonStyles.djt(Me.TotalTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.TotalTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter08 > 3 Then
                    ButtonStyles.djt(Me.PaymentTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.PaymentTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter08 > 2 Then
                    ButtonStyles.djt(Me.InvoiceTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.InvoiceTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter08 > 1 Then
                    ButtonStyles.djt(Me.ShipmentTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.ShipmentTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
                If Me._counter08 > 0 Then
                    ButtonStyles.djt(Me.CarrierTextBox, My.Resources.star_s_over, ButtonStyles.djn)
                Else
                    ButtonStyles.djt(Me.CarrierTextBox, My.Resources.star_s_gray2, ButtonStyles.djn)
                End If
            End If
        End If
    End Sub

End Class
