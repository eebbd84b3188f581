Module Program

    ''' <summary>
    '''The main entry point for the application.
    ''' </summary>
    <STAThread> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerHidden()> _
    Sub Main(args() As String)
        AppLauncher.StartApplication(args)
    End Sub
End Module
