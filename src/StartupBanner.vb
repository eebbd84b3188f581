''' <summary>
''' Returns the inherited window creation parameters with one extra extended style bit set.
''' </summary>
Public Class StartupBanner
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or keeps every extended style the base class already set.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property
End Class
