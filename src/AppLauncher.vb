''' <summary>
''' Runs the application only after registering assembly resolution and handling the command line.
''' </summary>
Public Module AppLauncher
    Public Sub StartApplication(ByVal args() As String)
        AssemblyLoader.RegisterAssemblyResolver()
        MessageModule.HandleCommandLine()
        My.Application.Run(args)
    End Sub
End Module
