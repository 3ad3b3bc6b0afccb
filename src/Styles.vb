' Each module applies the operation named by its last argument to the other arguments.

Public Module ButtonStyles
    Public ReadOnly Normal As Action(Of PictureBox, Image) = Sub(picture, image) picture.Image = image

    Public Sub SetImage(picture As PictureBox, image As Image, operation As Action(Of PictureBox, Image))
        operation(picture, image)
    End Sub
End Module

Public Module ShadowStyles
    Public ReadOnly ColorSetter As Action(Of Label, Color) = Sub(label, colour) label.ForeColor = colour

    Public Sub SetLabelColor(label As Label, colour As Color, operation As Action(Of Label, Color))
        operation(label, colour)
    End Sub
End Module

Public Module FontSets
    Public ReadOnly ColorGetter As Func(Of Color) = Function() Color.DodgerBlue

    Public Function GetHighlightColor(operation As Func(Of Color)) As Color
        Return operation()
    End Function
End Module

Public Module IconSets
    Public ReadOnly [Default] As Action(Of Timer, Integer) = Sub(timer, interval) timer.Interval = interval

    Public Sub SetInterval(timer As Timer, interval As Integer, operation As Action(Of Timer, Integer))
        operation(timer, interval)
    End Sub
End Module

Public Module TimerUtil
    Public ReadOnly Instance As Func(Of Timer, Integer) = Function(timer) timer.Interval

    Public Function GetInterval(timer As Timer, operation As Func(Of Timer, Integer)) As Integer
        Return operation(timer)
    End Function
End Module

Public Module AnimationPresets
    Public ReadOnly [Stop] As Action(Of Timer) = Sub(timer) timer.Stop()

    Public Sub Apply(timer As Timer, operation As Action(Of Timer))
        operation(timer)
    End Sub
End Module
