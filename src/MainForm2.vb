''' <summary>
''' Adds the WS_EX_COMPOSITED window style, double-buffering painting of the form and its children.
''' </summary>
Public Class MainForm2
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp = MyBase.CreateParams : cp.ExStyle = cp.ExStyle Or &H2000000 : Return cp
        End Get
    End Property
End Class
