Partial Public NotInheritable Class RatingForm
    Inherits Form

#Region "Rating"

    ''' <summary>
    ''' Every star handler sets all five images of its row, not just the ones that change, so
    ''' the result never depends on which handler ran before it.
    ''' </summary>
    Private Sub Row2HoverOnA(o As Object, s As EventArgs)
        ' Draws every star in the row with star_s_gray2, whatever score or highlight the row
        ' showed.
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = True
    End Sub

    ''' <summary>
    ''' The second and third arguments are the row and star count in the handler's name; the
    ''' first is 3 in every call in this region. Clicking again replaces the row's score with
    ''' the newer value.
    ''' </summary>
    Private Sub Row2Star3Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 2, 3)
    End Sub

    ''' <summary>
    ''' Lights the first three stars of the row with star_s_over and leaves the last two gray.
    ''' The lit stars always run left to right from OperaSlotP1, so each off handler here
    ''' shows a count.
    ''' </summary>
    Private Sub Row2HoverOffA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Cleared after the redraw, so the flag changes only once the images match the new
        ' state.
        _flag05 = False
    End Sub

    ''' <summary>
    ''' All HoverOn handlers of a row have the same body, so whichever control raised the event,
    ''' the row ends with five gray stars.
    ''' </summary>
    Private Sub Row2HoverOnB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = True
    End Sub

    Private Sub Row2Star4Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 2, 4)
    End Sub

    ''' <summary>
    ''' Four stars lit: Category through Price get star_s_over, only OperaSlotP5 stays gray.
    ''' </summary>
    Private Sub Row2HoverOffB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = False
    End Sub

    Private Sub Row2HoverOnC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = True
    End Sub

    Private Sub Row2Star5Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 2, 5)
    End Sub

    ''' <summary>
    ''' All five stars of the second row are lit.
    ''' </summary>
    Private Sub Row2HoverOffC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag05 = False
    End Sub

    ''' <summary>
    ''' Grays all five; changing one HoverOn body means changing the others of the row too, or
    ''' the row will look different depending on which star raised the event.
    ''' </summary>
    Private Sub Row2HoverOnD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotP1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotP5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag05 = True
    End Sub

    ''' <summary>
    ''' Third row, one star. Each row's score goes to ApplyScore on its own, so rows don't
    ''' overwrite each other.
    ''' </summary>
    Private Sub Row3Star1Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 1)
    End Sub

    ''' <summary>
    ''' One star lit: only OperaSlotA1 gets star_s_over; Quantity through Tag stay gray.
    ''' </summary>
    Private Sub Row3HoverOffA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = False
    End Sub

    ''' <summary>
    ''' Five gray stars for the third row; the order of the calls makes no difference to the
    ''' final images.
    ''' </summary>
    Private Sub Row3HoverOnA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = True
    End Sub

    Private Sub Row3Star2Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 2)
    End Sub

    ''' <summary>
    ''' Two stars lit (Discount, Quantity), three gray.
    ''' </summary>
    Private Sub Row3HoverOffB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = False
    End Sub

    Private Sub Row3HoverOnB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = True
    End Sub

    Private Sub Row3Star3Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 3)
    End Sub

    ''' <summary>
    ''' Three stars lit (Discount, Quantity, Priority), Keyword and Tag gray.
    ''' </summary>
    Private Sub Row3HoverOffC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = False
    End Sub

    Private Sub Row3HoverOnC(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = True
    End Sub

    Private Sub Row3Star4Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 4)
    End Sub

    ''' <summary>
    ''' Four stars lit; OperaSlotA5 is the only gray one.
    ''' </summary>
    Private Sub Row3HoverOffD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = False
    End Sub

    Private Sub Row3HoverOnD(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = True
    End Sub

    Private Sub Row3Star5Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 3, 5)
    End Sub

    ''' <summary>
    ''' All five third-row stars lit.
    ''' </summary>
    Private Sub Row3HoverOffE(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _flag06 = False
    End Sub

    Private Sub Row3HoverOnE(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _flag06 = True
    End Sub

    ''' <summary>
    ''' Fourth row, one star; the row number is the second argument, so copying a handler
    ''' between rows needs that value changed too.
    ''' </summary>
    Private Sub Row4Star1Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 4, 1)
    End Sub

    ''' <summary>
    ''' One star lit: OperaSlotO1 only, the other four gray.
    ''' </summary>
    Private Sub Row4HoverOffA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Uses a differently named flag from the other rows, but the same rule: False after a
        ' lit-prefix redraw.
        _firstStarActive2 = False
    End Sub

    ''' <summary>
    ''' Five gray stars for the fourth row; sets its flag True after the redraw.
    ''' </summary>
    Private Sub Row4HoverOnA(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive2 = True
    End Sub

    Private Sub Row4Star2Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 4, 2)
    End Sub

    ''' <summary>
    ''' Two stars lit (Carrier, Shipment), three gray.
    ''' </summary>
    Private Sub Row4HoverOffB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive2 = False
    End Sub

    Private Sub Row4HoverOnB(o As Object, s As EventArgs)
        ButtonStyles.SetImage(OperaSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(OperaSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _firstStarActive2 = True
    End Sub

    ''' <summary>
    ''' Fourth row, three stars.
    ''' </summary>
    Private Sub Row4Star3Click(o As Object, s As EventArgs)
        Me.ApplyScore(3, 4, 3)
    End Sub

#End Region
End Class
