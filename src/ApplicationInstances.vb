''' <summary>
''' Hands out the group of the program's screens.
''' </summary>
Public Module ApplicationInstances
    Public Function GetFormGroup() As FormGroup
        Return New FormGroup
    End Function
End Module

''' <summary>
''' Each member names a screen by its role and returns that form's default instance.
''' </summary>
Public NotInheritable Class FormGroup
    Public Function MainForm() As Form
        Return My.Forms.MainForm
    End Function

    Public Function EditSettings() As Form
        Return My.Forms.MainForm2
    End Function

    Public Function SyncConnection() As Form
        Return My.Forms.MainForm2
    End Function

    Public Function SyncResults() As Form
        Return My.Forms.MainForm3
    End Function

    Public Function SyncCriteria() As Form
        Return My.Forms.MainForm3
    End Function

    Public Function AuthForm() As Form
        Return My.Forms.StartupNotice
    End Function

    Public Function AutoAuthForm() As Form
        Return My.Forms.StartupNotice
    End Function
End Class
