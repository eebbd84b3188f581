''' <summary>
''' Returns the inherited window creation parameters with one extra extended style bit set.
''' </summary>
Public Class StartupNotice
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or adds this bit without clearing the base class's existing extended styles.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property
End Class
