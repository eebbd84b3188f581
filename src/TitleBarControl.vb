''' <summary>
''' A title bar user control that docks at the bottom of its form and holds the message, confirm and
''' exit buttons plus an AutoAlloc checkbox. It passes the message and confirm clicks to the host as
''' the Confirmed and Closed events. The message button copies the checkbox into modG.AutoAlloc
''' before raising Confirmed, and load copies that flag back into the checkbox, so the two stay in
''' step. ShowLogo records a start time that EnsureMinimumElapsed later waits against, so ShowLogo
''' must be called first. Exit quits at once when IsCritical is set, and otherwise asks through
''' ShowMessage.
''' </summary>
Public Class TitleBarControl

    ''' <summary>
    ''' Raised when the message button is clicked
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Confirmed As ConfirmHandler

    ''' <summary>
    ''' Delegate for the message button
    ''' </summary>
    ''' <remarks></remarks>
    Public Delegate Sub ConfirmHandler()

    ''' <summary>
    ''' Raised when the confirm button is clicked
    ''' </summary>
    ''' <remarks></remarks>
    Public Event Closed As CloseHandler

    ''' <summary>
    ''' Delegate for the confirm button
    ''' </summary>
    ''' <remarks></remarks>
    Public Delegate Sub CloseHandler()

    ''' <summary>
    ''' Only ShowLogo sets this. Before that it holds Date's default, so the elapsed time is huge
    ''' and EnsureMinimumElapsed never waits.
    ''' </summary>
    Dim tmStart As Date

    ''' <summary>
    ''' When True, the exit button ends the application without asking. ShowMessage sets it for each
    ''' message style.
    ''' </summary>
    Public IsCritical As Boolean = False

    Public Sub ShowLogo()
        LogoPicture.Visible = True
        LogoPicture.Location = New Point(0, TopPanel.Height)
        ' Places the logo just below TopPanel, filling the width left of the exit button. For
        ' example, a width of 400 with a 40-wide exit button gives 360.
        LogoPicture.Size = New Size(Me.Width - ExitButton.Width, ExitButton.Height)

        LogoPicture.BringToFront()
        tmStart = Now
    End Sub

    Public Sub EnsureMinimumElapsed(ByVal MilSec As Integer)

        ' For example, if the logo was shown 300 ms ago and MilSec is 1000, the call sleeps 700 ms
        ' and blocks the calling thread.
        Dim ms As Integer = CInt((Now - tmStart).TotalMilliseconds)

        If ms < MilSec Then
            Threading.Thread.Sleep(MilSec - ms)
        End If

    End Sub

    Public Function IsConfirmVisible() As Boolean
        Return ConfirmButton.Visible
    End Function
    Public Sub SetConfirmVisible(v As Boolean)
        Me.ConfirmButton.Visible = v
    End Sub

    Public Function IsAutoStartVisible() As Boolean
        Return Me.AutoStartCheckBox.Visible
    End Function

    Public Sub SetAutoStartVisible(v As Boolean)
        Me.AutoStartCheckBox.Visible = v
    End Sub

    Public Function IsMessageVisible() As Boolean
        Return Me.MessageButton.Visible
    End Function

    Public Sub SetMessageVisible(v As Boolean)
        Me.MessageButton.Visible = v
    End Sub

    Public Sub HideLogo()
        LogoPicture.Visible = False
    End Sub


    Private Sub MessageButton_Click(sender As Object, e As EventArgs) Handles MessageButton.Click

        ' Stores the choice before raising Confirmed, so handlers already see the current value.
        modG.AutoAlloc = AutoStartCheckBox.Checked
        RaiseEvent Confirmed()
    End Sub

    ''' <summary>
    ''' Close Button to close the appliction
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click

        If Me.IsCritical Then ' closing the application directly
            ' Hides the parent form first, so it vanishes before Application.Exit and End stop the
            ' process.
            Me.ParentForm.Visible = False
            Application.Exit()
            End
        End If

        ' YesNo + DefaultButton2 equals YesNo Or DefaultButton2 because the bits don't overlap, so
        ' ShowMessage focuses Stop. Its response starts as Cancel, and only a result of Yes exits.
        If ShowMessage(My.Resources.strLogoutFromAppl, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            Application.Exit()
            End

        End If
    End Sub

    Private Sub ConfirmButton_Click(sender As Object, e As EventArgs) Handles ConfirmButton.Click
        RaiseEvent Closed()
    End Sub

    ''' <summary>
    ''' Handling Load Event of This User Control
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TitleBarControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fixed height of 88 and bottom docking keep the bar the same size. SendToBack changes
        ' its place in the docking order.
        Me.Height = 88
        Me.SendToBack()
        Me.Dock = DockStyle.Bottom

        ' load value from previous state

        AutoStartCheckBox.Checked = modG.AutoAlloc

    End Sub

    Private Sub AutoStartCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles AutoStartCheckBox.CheckedChanged
        ' Both branches set the same text, so only the colours follow the checked state.
        If sender.Checked Then
            sender.Text = "AutoAlloc"
            sender.BackColor = Color.White
        Else
            sender.Text = "AutoAlloc"
            sender.BackColor = Color.Black
        End If

        sender.ForeColor = IIf(sender.Checked, Color.Green, Color.LightPink)
    End Sub

    Private Sub TitleBarControl_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' While IsAutoLogin is set, each repaint hides the checkbox, so AutoAlloc can't be changed
        ' through it.
        If IsAutoLogin Then
            Me.AutoStartCheckBox.Visible = False
        End If

    End Sub
End Class
