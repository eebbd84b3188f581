''' <summary>
''' Builds its window from the base creation parameters with one extra extended-style bit ORed in.
''' </summary>
Public Class MainForm
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or 33554432
            Return cp
        End Get
    End Property
End Class
