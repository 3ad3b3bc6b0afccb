Public Module AppState
    Public ReadOnly Faulted As Action = Sub() IsFaulted = True
    Public IsFaulted As Boolean

    Public Sub SetState(operation As Action)
        operation()
    End Sub
End Module

Public Module ErrorHandler
    Public ReadOnly [Default] As Action(Of Exception) = Sub(ex) Diagnostics.Trace.WriteLine(ex)

    Public Sub Report(ex As Exception, operation As Action(Of Exception))
        operation(ex)
    End Sub
End Module

Public Module StartupHelper
    ''' <summary>
    ''' The program's own strings are kept as they are written; nothing decodes them.
    ''' </summary>
    Public Function DecodeString(s As String) As String
        Return s
    End Function
End Module
