Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises a control's events and calls a form's own members the way the program does.
''' </summary>
Module TestHelpers
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Raises an event through its protected On method, e.g. Raise(star, "Click").</summary>
    Sub Raise(target As Object, eventName As String, Optional args As EventArgs = Nothing)
        Dim t As Type = target.GetType()
        Dim m As MethodInfo = Nothing
        While m Is Nothing
            m = t.GetMethod("On" & eventName, Flags, Nothing, New Type() {If(args, EventArgs.Empty).GetType()}, Nothing)
            If m Is Nothing Then m = t.GetMethod("On" & eventName, Flags)
            t = t.BaseType
        End While
        m.Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>Calls a method or reads a field or property of the object, public or not.</summary>
    Function Member(target As Object, name As String, ParamArray args As Object()) As Object
        Dim field As FieldInfo = target.GetType().GetField(name, Flags)
        If field IsNot Nothing Then Return field.GetValue(target)
        Dim prop As PropertyInfo = target.GetType().GetProperty(name, Flags)
        If prop IsNot Nothing Then Return prop.GetValue(target, Nothing)
        Return target.GetType().GetMethod(name, Flags).Invoke(target, args)
    End Function
End Module
