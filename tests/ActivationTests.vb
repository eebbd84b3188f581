Imports System.IO
Imports System.Text.RegularExpressions

Public Class ActivationTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this resets the shared modG login fields
    ''' before every test; as module fields they would otherwise carry over from the test before.
    ''' </summary>
    Public Sub New()
        Home()
        Run(Sub()
                modG.IsAutoLogin = False
                modG.AutomateAuth = False
                modG.EmailId = String.Empty
                modG.AutoAlloc = False
            End Sub)
    End Sub

    ''' <summary>
    ''' AutoAlloc is set before the screen is built, so the new screen sees the requested value, and
    ''' modG.Show then hides every other open form.
    ''' </summary>
    Private Function Open(Optional ByVal autoAlloc As Boolean = False) As ActivationPanel
        Return Run(Function()
                       modG.AutoAlloc = autoAlloc
                       Dim screen As New StartupNotice
                       modG.Show(screen)
                       Return screen.NoticeView
                   End Function)
    End Function

    ''' <summary>
    ''' The SI number of the newest mail the SMTP stand-in received for the address.
    ''' </summary>
    Friend Shared Function MailedNumber(ByVal address As String) As String
        ' Polls the mail folder every 100 ms and gives up with a TimeoutException after 20
        ' seconds.
        Dim folder As String = Path.Combine(RepoRoot, ".run", "mail")
        Dim deadline As Date = Now.AddSeconds(20)
        Do
            ' The SMTP server names files from a yyyyMMddHHmmssfff time stamp, so sorting names
            ' descending puts the newest mail first; matching the To: header skips mails for other
            ' addresses.
            Dim mail As String = Directory.GetFiles(folder).OrderByDescending(Function(f) f).Select(Function(f) File.ReadAllText(f)).FirstOrDefault(Function(m) m.Contains("To: " & address))
            ' The number is the six digits after "SI Number  - " with two spaces; a mail without
            ' that text gives an empty string instead of failing.
            If mail IsNot Nothing Then Return Regex.Match(mail, "SI Number  - (\d{6})").Groups(1).Value
            If Now > deadline Then Throw New TimeoutException(address)
            Threading.Thread.Sleep(100)
        Loop
    End Function

    Private Function Submit(ByVal panel As ActivationPanel, ByVal address As String) As String
        Run(Sub()
                panel.EmailBox.Text = address
                panel.ActivateButton.PerformClick()
            End Sub)
        ' MessageLabel is read only once ActivateButton is visible again, so the test sees the
        ' text shown after the send.
        WaitUntil(Function() panel.ActivateButton.Visible)
        Return Run(Function() panel.MessageLabel.Text)
    End Function

    Friend Shared Function Confirm(ByVal panel As ActivationPanel, ByVal code As String) As String
        Return Run(Function()
                       panel.CodeBox.Text = code
                       panel.ProgressOverlay.MessageButton.PerformClick()
                       Return panel.MessageLabel.Text
                   End Function)
    End Function

    <Fact>
    Public Sub SubmitMailsANewSiNumberThatOpensMainForm()
        Dim panel As ActivationPanel = Open(autoAlloc:=True)
        ' Confirming before any number was requested must show the text for id -1101558385, which
        ' ResourceStrings gives back as those digits.
        Assert.Equal(ResourceStrings.GetString(-1101558385), Confirm(panel, "123456"))
        ' Ticks make the address unique to this run, so MailedNumber cannot pick up a mail left by
        ' an earlier run.
        Dim address As String = "hand" & Now.Ticks & "@lab.example"
        Assert.StartsWith("Sukses Request SI Number", Submit(panel, address))
        Assert.True(Run(Function() panel.CodeBox.Visible AndAlso panel.CountdownTimer.Enabled))
        Confirm(panel, MailedNumber(address))
        Assert.Same(FormOf(Function(g) g.MainForm()), Current())
    End Sub

    <Fact>
    Public Sub ConfirmWithoutTheCodeAsksToContinue()
        Dim panel As ActivationPanel = Open()
        Run(Sub() modG.EmailId = "kept@lab.example")
        ' The first dialog answer, ConfirmButton, keeps the activation screen current; the second,
        ' MessageButton, clears EmailId and moves to MainForm.
        Answer(Of Boolean)(Sub(dialog) dialog.InfoPanel.ConfirmButton.PerformClick(), Function() Confirm(panel, "") IsNot Nothing)
        Assert.Same(panel.ParentForm, Current())
        Answer(Of Boolean)(Sub(dialog) dialog.InfoPanel.MessageButton.PerformClick(), Function() Confirm(panel, "") IsNot Nothing)
        Assert.Equal(String.Empty, modG.EmailId)
        Assert.Same(FormOf(Function(g) g.MainForm()), Current())
    End Sub

    <Fact>
    Public Sub AFailedSendSaysSoAndResetsTheForm()
        Dim panel As ActivationPanel = Open()
        ' An invalid address makes the send fail, and the form returns to its start: button text
        ' Submit, email box editable, code box hidden, options box enabled.
        Assert.Equal("Gagal Request SI Number. Refresh aplikasi.", Submit(panel, "no address"))
        Assert.Equal("Submit|False|False|True", Run(Function() panel.ActivateButton.Text & "|" & panel.EmailBox.ReadOnly & "|" & panel.CodeBox.Visible & "|" & panel.OptionsCheck.Enabled))
    End Sub

    <Fact>
    Public Sub StopGoesBackToTheNetworkScreen()
        Dim panel As ActivationPanel = Open()
        Run(Sub() panel.ProgressOverlay.ConfirmButton.PerformClick())
        Assert.Same(FormOf(Function(g) g.EditSettings()), Current())
    End Sub

    <Fact>
    Public Sub AutomaticLoginWithoutEmailCannotBeFound()
        Run(Sub() modG.AutomateAuth = True)
        ' The Finally restores AutomateAuth, a shared module field, so a failing assertion cannot
        ' leave automatic login on for the tests after it.
        Try
            Dim panel As ActivationPanel = Open()
            WaitUntil(Function() panel.MessageLabel.Text = "Permintaan tidak dapat terdata di sistem")
            Assert.Equal(String.Empty, modG.EmailId)
        Finally
            Run(Sub() modG.AutomateAuth = False)
        End Try
    End Sub
End Class
