''' <summary>
''' Form whose window gets the composited extended style, so the form and its labels repaint
''' double-buffered with less flicker.
''' </summary>
Public Class SecondaryForm
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Starting from the base parameters keeps the class, style and other settings Windows
            ' Forms already chose.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Sub FirstDetailLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FirstDetailLabel.Click

    End Sub

    Private Sub SecondDetailLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SecondDetailLabel.Click

    End Sub

    Private Sub ThirdDetailLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ThirdDetailLabel.Click

    End Sub

    Private Sub HeadingLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HeadingLabel.Click

    End Sub
End Class
