Namespace My.Resources

    ''' <summary>
    ''' The program's string resources (My/Resources.resx).
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Machines.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The question asked before the program closes.
        ''' </summary>
        Friend ReadOnly Property strLogoutFromAppl() As String
            Get
                Return ResourceManager.GetString("strLogoutFromAppl")
            End Get
        End Property

        ''' <summary>
        ''' The map of embedded assemblies: Base64 name, resource, Base64 file name for each.
        ''' </summary>
        Friend ReadOnly Property EmbeddedAssemblies() As String
            Get
                Return ResourceManager.GetString("EmbeddedAssemblies")
            End Get
        End Property
    End Module
End Namespace
