''' <summary>
''' Asks the user to confirm: InfoPanel's Confirmed or Closed event stores Yes or No in response and
''' closes the form, so callers read response after the dialog ends.
''' </summary>
Public Class ConfirmForm
    ''' <summary>
    ''' Stays Cancel when the form closes without either panel event firing.
    ''' </summary>
    Public response As MsgBoxResult = MsgBoxResult.Cancel
    Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' Adds the Win32 WS_EX_COMPOSITED extended style so child controls paint
            ' double-buffered together.
            Dim cp = MyBase.CreateParams : cp.ExStyle = cp.ExStyle Or &H2000000 : Return cp
        End Get
    End Property

    Private Sub InfoPanel_Load(sender As Object, e As EventArgs) Handles InfoPanel.Load
        InfoPanel.ExitButton.ForeColor = System.Drawing.Color.Black
        InfoPanel.MessageButton.ForeColor = System.Drawing.Color.Black
        InfoPanel.ConfirmButton.ForeColor = System.Drawing.Color.Black
        MessageLabel.ForeColor = System.Drawing.Color.Black
    End Sub

    Private Sub InfoPanel_Confirmed() Handles InfoPanel.Confirmed
        response = MsgBoxResult.Yes
        Me.Close()
    End Sub

    Private Sub InfoPanel_Closed() Handles InfoPanel.Closed
        response = MsgBoxResult.No
        Me.Close()
    End Sub

    Private Sub MessageLabel_Click(sender As System.Object, e As System.EventArgs) Handles MessageLabel.Click

    End Sub

End Class
