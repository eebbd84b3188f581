''' <summary>
''' ORs one fixed extended-style bit into the base form's creation parameters, keeping all existing
''' styles.
''' </summary>
Public Class AboutForm
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or 33554432
            Return cp
        End Get
    End Property
End Class
