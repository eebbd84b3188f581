''' <summary>
''' Confirming in ResultView opens Machines.modG over MainForm with YamahaSet on when EnableCheck is
''' ticked, and otherwise posts a notice in MessageLabel, whose background turns maroon whenever it
''' holds text.
''' </summary>
Public NotInheritable Class MainView2

    Private Sub ResultView_Load(sender As System.Object, e As System.EventArgs) Handles ResultView.Load

    End Sub

    Private Sub ResultView_Confirmed() Handles ResultView.Confirmed
        ' Clearing the label first makes MessageLabel_TextChanged reset its colour to transparent,
        ' so an earlier notice disappears on a successful confirm.
        MessageLabel.Text = String.Empty
        If EnableCheck.Checked Then
            Machines.modG.YamahaSet = True
            Machines.modG.Show(My.Forms.MainForm)
        Else
            MessageLabel.Text = "Notice! you have to select ip"
        End If
    End Sub

    Private Sub MessageLabel_TextChanged(sender As Object, e As System.EventArgs) Handles MessageLabel.TextChanged
        If MessageLabel.Text <> String.Empty Then
            MessageLabel.BackColor = Color.Maroon
        Else
            MessageLabel.BackColor = Color.Transparent
        End If
    End Sub
End Class
