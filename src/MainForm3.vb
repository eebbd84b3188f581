''' <summary>
''' Form created with composited painting to reduce flicker in its child controls.
''' </summary>
Public Class MainForm3
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' OR keeps base styles, adding WS_EX_COMPOSITED.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub FirstDetailLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FirstDetailLabel.Click

    End Sub
End Class
