''' <summary>
''' On-screen keypad docked left: each click on a pnKB child is sent as keystrokes to the focused
''' control, and blank-text buttons send backspace.
''' </summary>
Public Class KeyPadControl

    Private Sub KeyPadControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = 124
        Me.Dock = DockStyle.Left
        ' Only direct children of pnKB get the handler.
        For i As Integer = 0 To pnKB.Controls.Count - 1
            AddHandler pnKB.Controls(i).Click, AddressOf Me.KeyButton_Click
        Next
    End Sub

    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        ' Text is read late-bound from sender.
        If sender.Text = "" Then
            SendKeys.Send("{BS}")
            Return
        End If
        ' Text goes through SendKeys syntax, so + ^ % ~ { act as codes.
        SendKeys.Send(sender.Text)
    End Sub

End Class
