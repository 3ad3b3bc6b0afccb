Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("___zalroto.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

    End Module

    ''' <summary>
    ''' Loads an assembly that the runtime cannot find from the program's folder.
    ''' </summary>
    Friend Module AssemblyResolver

        Private _initialized As Boolean

        Friend Sub Initialize()
            If _initialized Then Return
            _initialized = True
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf Resolve
        End Sub

        Private Function Resolve(sender As Object, e As ResolveEventArgs) As Global.System.Reflection.Assembly
            Dim file As String = Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, New Global.System.Reflection.AssemblyName(e.Name).Name & ".dll")
            If Global.System.IO.File.Exists(file) Then Return Global.System.Reflection.Assembly.LoadFrom(file)
            Return Nothing
        End Function

    End Module

End Namespace
