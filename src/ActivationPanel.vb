Option Explicit On

''' <summary>
''' Handles a request for a new SI number: it generates a number, emails it to an address, then
''' waits for the user to type it back before opening the main form. If auto-login, automated auth
''' or a stored email id applies at load, UnlockTimer locks the inputs and DataLoadWorker looks up
''' the address stored for the product key, then calls BeginActivation itself; otherwise the input
''' area is shown for manual entry. BeginActivation starts MailWorker, whose results come back
''' through the SINooBaru and MailSent fields, and success starts a 60-second CountdownTimer.
''' ProsesGantiSINoo blocks a second request until the mail fails or the countdown ends, and
''' ValidateEntry checks the typed code against SINooBaru.
''' </summary>
Public NotInheritable Class ActivationPanel
    ''' <summary>
    ''' Set on the worker thread in MailWorker_DoWork and read only in RunWorkerCompleted, after the
    ''' work has finished.
    ''' </summary>
    Dim MailSent As Boolean
    Dim SINooBaru As String
    ''' <summary>
    ''' Guard flag: True from the start of a request until the mail fails or the countdown expires.
    ''' </summary>
    Dim ProsesGantiSINoo As Boolean = False
    ''' <summary>
    ''' Start time of the 60-second countdown, read on each CountdownTimer tick.
    ''' </summary>
    Dim WaktuGantiSINoo As DateTime
    Dim MsgSINoo As String
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ActivationPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any one of the three conditions selects the automatic path, which starts its lookup from
        ' the timer tick rather than inside Load.
        If Machines.modG.IsAutoLogin Or Machines.modG.AutomateAuth Or Machines.modG.EmailId <> String.Empty Then
            ProgressOverlay.ShowLogo()
            UnlockTimer.Enabled = True
        Else
            OptionsCheck.Visible = False
            ' Checking the hidden box raises CheckedChanged if it was unchecked, which makes
            ' OptionsPanel visible.
            OptionsCheck.Checked = True
            OptionsCheck.Text = OptionsCheck.Text & " " & ProductKeys.Instance.ProductKey
            ProgressOverlay.SetAutoStartVisible(False)
            InputArea.Visible = True
        End If
    End Sub

    Private Sub SubmitEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ValidateEntry()
    End Sub

    ''' <summary>
    ''' When the overlay's auto-start box is checked, the typed code must match the generated
    ''' number. Otherwise the user must confirm Yes and the stored email id is cleared. Either path
    ''' then shows the main form.
    ''' </summary>
    Public Sub ValidateEntry()
        If ProgressOverlay.AutoStartCheckBox.Checked Then
            ' Empty means no MailWorker run has generated a number yet.
            If SINooBaru = String.Empty Then
                MessageLabel.Text = ResourceStrings.GetString(-1101558385)
                Exit Sub
            End If
            ' Plain string comparison, so a typed "123 " does not match "123".
            If SINooBaru <> CodeBox.Text Then
                MessageLabel.Text = ResourceStrings.GetString(-1101558376)
                Exit Sub
            End If
        Else
            If MessageModule.ShowMessage(ResourceStrings.GetString(-1101558285), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            Machines.modG.EmailId = String.Empty
        End If
        If Machines.modG.AutomateAuth Then
            Machines.modG.Show(ApplicationInstances.GetFormGroup().MainForm())
            Exit Sub
        End If
        Machines.modG.Show(ApplicationInstances.GetFormGroup().MainForm())
    End Sub

    Private Sub OptionsCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsCheck.CheckedChanged
        OptionsPanel.Visible = OptionsCheck.Checked
        MessageLabel.Text = String.Empty
    End Sub

    Private Sub EmailBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmailBox.TextChanged
        MessageLabel.Text = String.Empty
    End Sub

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        BeginActivation()
    End Sub

    Public Sub BeginActivation()
        ' Without this guard a second click would call RunWorkerAsync on a busy worker, which
        ' throws InvalidOperationException.
        If ProsesGantiSINoo = False Then
            ActivateButton.Visible = False
            ProsesGantiSINoo = True
            EmailBox.ReadOnly = True
            OptionsCheck.Enabled = False
            ' Stored trimmed and lowercased, e.g. "  ABC " becomes "abc"; MailWorker sends to this
            ' value.
            Machines.modG.EmailId = LCase(EmailBox.Text.Trim)
            CodeLabel.Visible = False
            CodeBox.Visible = False
            MessageLabel.Text = "Please wait"

            ProgressOverlay.ShowLogo()
            MailWorker.RunWorkerAsync()
        End If
    End Sub

    Private Sub MailWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles MailWorker.DoWork
        ' Generated before sending, so SINooBaru holds a value even when the mail later fails.
        SINooBaru = CStr(Machines.modG.NewSINumber())

        Dim p As New SmtpConfig("mailer@sender.example", "YOUR_SMTP_PASSWORD", "Mailer", 587, True)
        Dim Recipients() As String = {Machines.modG.EmailId}
        Dim Subject As String = "Request Ganti SI Number - " & ProductKeys.Instance.ProductKey
        Dim Body As String = "Request Ganti SI Number " & " - " & SINooBaru
        ' MailWorker_RunWorkerCompleted reads this result on the UI thread.
        MailSent = p.SendMail(Recipients, Subject, Body, Nothing)
    End Sub

    Private Sub MailWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles MailWorker.RunWorkerCompleted
        ProgressOverlay.HideLogo()
        If MailSent = True Then
            ' Setting the text first triggers MessageLabel_TextChanged (maroon), so the colours
            ' set below override it.
            MessageLabel.Text = "Sukses Request SI Number. Silahkan masukan SI Number yang baru"

            CodeLabel.Visible = True
            CodeBox.Visible = True
            MessageLabel.ForeColor = Color.White
            MessageLabel.BackColor = Color.Green
            CodeBox.Focus()
            WaktuGantiSINoo = Now
            ' Each tick now rewrites ActivateButton's text with the time left, replacing the "Ok"
            ' set below.
            CountdownTimer.Enabled = True
            ActivateButton.Text = "Ok"
            ActivateButton.Visible = True
        Else
            ' On failure the inputs become editable again and the guard is cleared so the user can
            ' retry.
            MessageLabel.Text = "Gagal Request SI Number. Refresh aplikasi."
            MessageLabel.ForeColor = Color.White
            MessageLabel.BackColor = Color.Red
            EmailBox.Focus()
            EmailBox.ReadOnly = False
            OptionsCheck.Enabled = True
            ProsesGantiSINoo = False
            CodeLabel.Visible = False
            CodeBox.Visible = False
            ActivateButton.Text = "Submit"
            ActivateButton.Visible = True
        End If
    End Sub

    Private Sub MessageLabel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageLabel.TextChanged
        ' Any non-empty text turns maroon; callers wanting another colour must set BackColor after
        ' the text.
        If Me.MessageLabel.Text = String.Empty Then
            MessageLabel.BackColor = Color.Transparent
        Else
            MessageLabel.BackColor = Color.Maroon
        End If
    End Sub

    Private Sub CountdownTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountdownTimer.Tick
        Dim interval As Integer
        ' Seconds left, with the Double result rounded into an Integer. For example, 14.6 s
        ' elapsed gives 45.4, which becomes 45.
        interval = 60 - Now.Subtract(WaktuGantiSINoo).TotalSeconds
        Select Case interval
            Case Is < 0
                ' On expiry the inputs unlock and the guard clears, so BeginActivation can send a
                ' fresh request.
                CountdownTimer.Enabled = False
                ActivateButton.Text = "Submit"
                EmailBox.ReadOnly = False
                OptionsCheck.Enabled = True
                ProsesGantiSINoo = False
            Case Else
                ' Formats as mm:ss. For interval 45, Int(45/60) is 0 giving "00", the remainder is
                ' 45, and the text is "00:45". For 5 it is "00:05".
                ActivateButton.Text = IIf(Int(interval / 60) < 10, "0", String.Empty) & Int(interval / 60) & ":" & IIf((interval - 60 * Int(interval / 60)) < 10, "0", String.Empty) & interval - 60 * Int(interval / 60)
        End Select
    End Sub

    Private Sub ProgressOverlay_Confirmed() Handles ProgressOverlay.Confirmed
        ' The overlay's confirmation runs the same check as the submit path.
        ValidateEntry()
    End Sub

    Private Sub ProgressOverlay_Closed() Handles ProgressOverlay.Closed
        If Machines.modG.AutomateAuth Then
            Machines.modG.Show(ApplicationInstances.GetFormGroup().EditSettings())
        Else
            Machines.modG.Show(ApplicationInstances.GetFormGroup().EditSettings())
        End If
    End Sub

    Private Sub ProgressOverlay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressOverlay.Load

    End Sub

    Private Sub MessageLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageLabel.Click

    End Sub

    Private Sub DataLoadWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles DataLoadWorker.DoWork
        ' Cleared first so a value from an earlier run can't survive a lookup that finds nothing.
        MsgSINoo = String.Empty
        Dim p As New Cipher
        p.setCryptoLevel = Cipher.CodecMode.Des
        ' The product key is DES-encrypted and its single quotes are doubled before being placed
        ' inside the query text.
        Dim dt As DataTable = SharedHelpers.QueryTable(ResourceStrings.GetString(-1101554957) & SharedHelpers.ServerRootPath & ResourceStrings.GetString(-1101554996) & p.EncryptString(ProductKeys.Instance.ProductKey).Replace("'", "''") & ResourceStrings.GetString(-1101548376))
        If SharedHelpers.HasRows(dt) Then
            Try
                ' Decrypts a column of the first row and splits it on FieldSeparator. Index 3, the
                ' fourth field, becomes the email id. A decryption error or fewer than four fields
                ' lands in the Catch.
                Dim message() As String = p.DecryptString(CStr(dt.Rows(0)(ResourceStrings.GetString(-1101548096)))).Split(CChar(SharedHelpers.FieldSeparator))
                MsgSINoo = message(3)
                Machines.modG.EmailId = MsgSINoo
            Catch ex As Exception
                MsgSINoo = String.Empty
                Machines.modG.EmailId = String.Empty
            End Try
        End If
        ProgressOverlay.EnsureMinimumElapsed(10)
    End Sub

    Private Sub DataLoadWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles DataLoadWorker.RunWorkerCompleted
        ' Empty means no row was found or the record could not be parsed, so no request is sent.
        If Machines.modG.EmailId = String.Empty Then
            MessageLabel.Text = "Permintaan tidak dapat terdata di sistem"
        Else
            EmailBox.Text = Machines.modG.EmailId
            InputArea.Visible = True

            ProgressOverlay.HideLogo()
            ' Starts the mail request to the address found, without user input.
            BeginActivation()
        End If
    End Sub

    Private Sub KeyHostPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KeyHostPanel.Paint

    End Sub

    Private Sub UnlockTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnlockTimer.Tick
        ActivateButton.Visible = False
        EmailBox.ReadOnly = True
        EmailBox.BorderStyle = BorderStyle.None
        ' Disabling itself makes this a one-shot that runs once after the form loads.
        UnlockTimer.Enabled = False
        OptionsBarPanel.Visible = False
        OptionsCheck.Visible = False
        OptionsCheck.Checked = True
        OptionsCheck.Text = OptionsCheck.Text & " " & ProductKeys.Instance.ProductKey
        ' The overlay's auto-start box stays visible only under automated auth, which decides
        ' which ValidateEntry branch runs.
        If Machines.modG.AutomateAuth = False Then
            ProgressOverlay.SetAutoStartVisible(False)
        End If
        WarningLabel.Visible = False
        MessageLabel.Text = "Processing "
        ProgressOverlay.ShowLogo()
        ' DataLoadWorker_RunWorkerCompleted continues the flow once the lookup finishes.
        DataLoadWorker.RunWorkerAsync()
    End Sub

End Class
