' Gives three rows of five star buttons on RatingForm a hover preview and turns a click into a
' score. Each MouseEnter handler repaints its whole row through ButtonStyles.SetImage and clears
' that row's redraw flag. Each MouseLeave handler repaints the row gray and sets the flag, and
' each Click handler passes a fixed triple of numbers to ApplyScore. In this file,
' _maxthonRedrawA, _maxthonRedrawO and _chromeRedrawT are each written only by their own row's
' enter and leave handlers, so the rows share no state. The handlers carry no Handles clause, so
' they run only once they are attached to the controls' events with AddHandler.
Imports System.Security.Cryptography
Imports System.DirectoryServices.AccountManagement
Imports System.Management

Partial Public NotInheritable Class RatingForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Restores the first row to its resting look and then sets _maxthonRedrawA to True, so the
    ''' flag reads True whenever the row has just been left.
    ''' </summary>
    Private Sub MaxthonSlotA1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ' MaxthonSlotA2, MaxthonSlotA3, MaxthonSlotA4 and MaxthonSlotA5 take star images just as
        ' MaxthonSlotA1 does, and in this order they make up the first row. The enter handlers
        ' light them in the same order, so the two lists must stay aligned. Every leave handler
        ' grays all five, whichever star was left.
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Every first-row enter handler sets this flag back to False, so its value follows
        ' whichever of the row's handlers ran last.
        _maxthonRedrawA = True
    End Sub

    Private Sub MaxthonSlotA2_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The triple is (5, 3, position). The 5 is shared by both Maxthon rows, the 3 marks the
        ' first row, and the last argument is the clicked star's place, so this second star sends
        ' 2. ApplyScore decides what the numbers mean.
        ApplyScore(5, 3, 2)
    End Sub

    Private Sub MaxthonSlotA2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' An enter handler lights a run of stars from the start of the row with star_s_over and
        ' grays the rest, up to the star the pointer entered. This one
        ' lights two.
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' This handler writes all five images, so its preview holds even if the neighbouring
        ' star's leave handler ran just before it. If a leave handler runs after it instead, the
        ' row ends fully gray with the flag True.
        _maxthonRedrawA = False
    End Sub

    ''' <summary>
    ''' Has the same effect as MaxthonSlotA1_MouseLeave. A change to the resting look has to be made
    ''' in all five first-row leave handlers.
    ''' </summary>
    Private Sub MaxthonSlotA2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawA = True
    End Sub

    Private Sub MaxthonSlotA3_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Clicking the third star sends (5, 3, 3).
        ApplyScore(5, 3, 3)
    End Sub

    Private Sub MaxthonSlotA3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' Lights three stars, the first through MaxthonSlotA3.
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' The trace for k = 3 gives over, over, over, gray, gray, and the flag is cleared last.
        _maxthonRedrawA = False

    End Sub

    Private Sub MaxthonSlotA3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawA = True

    End Sub

    ''' <summary>
    ''' The position argument 4 matches the four stars that MaxthonSlotA4_MouseEnter lights, so the
    ''' hover preview and the recorded score agree.
    ''' </summary>
    Private Sub MaxthonSlotA4_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(5, 3, 4)
    End Sub

    Private Sub MaxthonSlotA4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' Lights four stars and leaves only MaxthonSlotA5 gray.
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawA = False

    End Sub

    ''' <summary>
    ''' Makes the same repaint as the other first-row leave handlers and does not check which star
    ''' held the pointer.
    ''' </summary>
    Private Sub MaxthonSlotA4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawA = True
    End Sub

    ''' <summary>
    ''' The top position of the first row sends (5, 3, 5). Keep the last argument equal to the
    ''' number of stars the matching enter handler lights.
    ''' </summary>
    Private Sub MaxthonSlotA5_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(5, 3, 5)
    End Sub

    ''' <summary>
    ''' This is the highest preview: all five buttons get star_s_over, so there is no gray tail to
    ''' write.
    ''' </summary>
    Private Sub MaxthonSlotA5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_over, ButtonStyles.Normal)
        _maxthonRedrawA = False

    End Sub

    Private Sub MaxthonSlotA5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ' Same as the other first-row leave handlers. The row goes fully gray until the pointer
        ' enters a star again.
        ButtonStyles.SetImage(Me.MaxthonSlotA1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotA5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawA = True
    End Sub

    ''' <summary>
    ''' In the second Maxthon row the first argument stays 5 and the middle one becomes 4, so star
    ''' one here sends (5, 4, 1).
    ''' </summary>
    Private Sub MaxthonSlotO1_Click(ByVal o As Object, ByVal s As EventArgs)
        ApplyScore(5, 4, 1)
    End Sub

    ''' <summary>
    ''' Only MaxthonSlotO1 takes star_s_over and the other four stay gray, which matches the
    ''' position 1 sent by MaxthonSlotO1_Click.
    ''' </summary>
    Private Sub MaxthonSlotO1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' Only _maxthonRedrawO changes here. The first row's flag and images are left alone, so
        ' hovering one row never repaints another.
        _maxthonRedrawO = False
    End Sub

    ''' <summary>
    ''' Sets _maxthonRedrawO to True once the row is gray, just as _maxthonRedrawA is set for the
    ''' first row.
    ''' </summary>
    Private Sub MaxthonSlotO1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ' The second-row leave handlers are identical. Each grays all five stars no matter which
        ' one was left.
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = True
    End Sub

    Private Sub MaxthonSlotO2_Click(ByVal o As Object, ByVal s As EventArgs)
        ' Second row, second star: (5, 4, 2).
        ApplyScore(5, 4, 2)
    End Sub

    ''' <summary>
    ''' Two stars lit: MaxthonSlotO1 and MaxthonSlotO2 show star_s_over, and MaxthonSlotO3 through
    ''' MaxthonSlotO5 show star_s_gray2.
    ''' </summary>
    Private Sub MaxthonSlotO2_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = False
    End Sub

    Private Sub MaxthonSlotO2_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = True
    End Sub

    Private Sub MaxthonSlotO3_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The middle argument is constant across the row; only the last one changes from one click
        ' handler to the next, here to 3.
        ApplyScore(5, 4, 3)
    End Sub

    ''' <summary>
    ''' The trace for the middle star is over, over, over, gray, gray, the same pattern
    ''' MaxthonSlotA3_MouseEnter applies to the first row.
    ''' </summary>
    Private Sub MaxthonSlotO3_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = False
    End Sub

    Private Sub MaxthonSlotO3_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = True
    End Sub

    Private Sub MaxthonSlotO4_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The fourth star of the second row sends (5, 4, 4).
        ApplyScore(5, 4, 4)
    End Sub

    Private Sub MaxthonSlotO4_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' Lights four stars and leaves MaxthonSlotO5 gray.
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = False
    End Sub

    ''' <summary>
    ''' Like every leave handler of this row, it ends with _maxthonRedrawO set to True after all
    ''' five images are gray.
    ''' </summary>
    Private Sub MaxthonSlotO4_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = True
    End Sub

    Private Sub MaxthonSlotO5_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The row's highest value, (5, 4, 5).
        ApplyScore(5, 4, 5)
    End Sub

    ''' <summary>
    ''' All five stars are lit, which matches the 5 sent by MaxthonSlotO5_Click.
    ''' </summary>
    Private Sub MaxthonSlotO5_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_over, ButtonStyles.Normal)
        _maxthonRedrawO = False
    End Sub

    Private Sub MaxthonSlotO5_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.MaxthonSlotO1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.MaxthonSlotO5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _maxthonRedrawO = True
    End Sub

    Private Sub ChromeSlotT1_Click(ByVal o As Object, ByVal s As EventArgs)
        ' For the Chrome row the first argument changes to 6 and the row argument is 1, so
        ' ChromeSlotT1 sends (6, 1, 1). The leading number is what sets this row's clicks apart
        ' from the Maxthon rows.
        ApplyScore(6, 1, 1)
    End Sub

    Private Sub ChromeSlotT1_MouseEnter(ByVal o As Object, ByVal s As EventArgs)
        ' In this order these five controls are the third row's stars, lit from ChromeSlotT1
        ' onward.
        ButtonStyles.SetImage(Me.ChromeSlotT1, My.Resources.star_s_over, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ' _chromeRedrawT belongs to this row alone and is cleared on enter, just as the Maxthon
        ' rows clear their own flags.
        _chromeRedrawT = False
    End Sub

    ''' <summary>
    ''' Grays the third row and sets _chromeRedrawT to True, the same resting state the Maxthon
    ''' leave handlers restore for their rows.
    ''' </summary>
    Private Sub ChromeSlotT1_MouseLeave(ByVal o As Object, ByVal s As EventArgs)
        ButtonStyles.SetImage(Me.ChromeSlotT1, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT2, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT3, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT4, My.Resources.star_s_gray2, ButtonStyles.Normal)
        ButtonStyles.SetImage(Me.ChromeSlotT5, My.Resources.star_s_gray2, ButtonStyles.Normal)
        _chromeRedrawT = True
    End Sub

    Private Sub ChromeSlotT2_Click(ByVal o As Object, ByVal s As EventArgs)
        ' The second Chrome star sends (6, 1, 2). The position argument again counts from 1 at
        ' ChromeSlotT1.
        ApplyScore(6, 1, 2)
    End Sub

End Class
