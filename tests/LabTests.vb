Imports Npgsql

Public Class LabTests
    Public Sub New()
        ' Each test starts with T_LabService holding exactly one row, then returns to the main
        ' screen.
        Using connection As New NpgsqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("Machines").ConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand("DELETE FROM T_LabService; INSERT INTO T_LabService VALUES (@id, 'sql-ab', 1433, 'lab', 'secret')", connection)
                ' The id is stored encrypted, so the "AB-12" that the Log test reads back shows
                ' that the program decrypts it.
                command.Parameters.AddWithValue("id", New Cipher(Cipher.CodecMode.Standard).EncryptString("AB-12"))
                command.ExecuteNonQuery()
            End Using
        End Using
        Home()
    End Sub

    ''' <summary>
    ''' Finds the lab's row panel by the label's text prefix, then the button by its exact text.
    ''' Single throws if either match is missing or repeated.
    ''' </summary>
    Private Function Find(ByVal lab As String, ByVal button As String) As Button
        Dim view As MainView = FormOf(Function(g) g.MainForm()).Controls.OfType(Of MainView)().Single()
        Return Run(Function() view.MainPanel.Controls.OfType(Of Panel)().Single(Function(p) p.Controls.OfType(Of Label)().Single().Text.StartsWith(lab)).
                       Controls.OfType(Of Button)().Single(Function(b) b.Text = button))
    End Function

    ''' <summary>
    ''' Waits until the clicked button's form is hidden, then returns the one form that is visible.
    ''' </summary>
    Private Function Click(ByVal lab As String, ByVal button As String) As Form
        Dim pressed As Button = Find(lab, button)
        Run(Sub() pressed.PerformClick())
        WaitUntil(Function() Not pressed.FindForm().Visible)
        Return Current()
    End Function

    <Fact>
    Public Sub LogOfALabWithARowOpensSyncConnection()
        ' North Lab matches the row inserted above, so Log goes to SyncConnection and records that
        ' row's decrypted id.
        Assert.Same(FormOf(Function(g) g.SyncConnection()), Click("North Lab", "Log"))
        Assert.Equal("AB-12", modG.SelectedLabServerID)
    End Sub

    <Fact>
    Public Sub LogOfALabWithoutARowOpensSyncCriteria()
        ' East Lab has no service row, so Log opens the criteria screen instead and leaves GSYNC
        ' off.
        Assert.Same(FormOf(Function(g) g.SyncCriteria()), Click("East Lab", "Log"))
        Assert.False(modG.GSYNC)
    End Sub

    <Fact>
    Public Sub TestOpensSyncResults()
        ' Test opens the results screen and sets GSYNC on.
        Assert.Same(FormOf(Function(g) g.SyncResults()), Click("North Lab", "Test"))
        Assert.True(modG.GSYNC)
    End Sub

    Private Function Shown() As ConfirmForm
        ' Returns Nothing when no ConfirmForm is visible, which lets the waits below test for the
        ' dialog's arrival or its closing.
        Return Application.OpenForms.OfType(Of ConfirmForm)().FirstOrDefault(Function(f) f.Visible)
    End Function

    <Fact>
    Public Sub AFailedQueryShowsItsErrorAndOpensNoScreen()
        Dim pressed As Button = Find("North Lab", "Log")
        Dim root As String = SharedHelpers.ServerRootPath
        ' A bad server root makes the lab query fail. The Finally block restores the real root
        ' even if the wait times out, so later tests are unaffected.
        SharedHelpers.ServerRootPath = "nowhere."
        Try
            Run(Sub() pressed.PerformClick())
            ' Either outcome ends the wait, so a screen change instead of an error fails at the
            ' asserts rather than by timeout.
            WaitUntil(Function() Shown() IsNot Nothing OrElse Not pressed.FindForm().Visible)
        Finally
            SharedHelpers.ServerRootPath = root
        End Try
        Dim dialog As ConfirmForm = Run(Function() Shown())
        Assert.NotNull(dialog)
        Assert.Contains("nowhere", Run(Function() dialog.MessageLabel.Text))
        Run(Sub() dialog.InfoPanel.ConfirmButton.PerformClick())
        WaitUntil(Function() Shown() Is Nothing)
        ' After the error is confirmed, the form that holds the button is still the current one,
        ' so no screen was opened.
        Assert.Same(pressed.FindForm(), Current())
    End Sub

    <Fact>
    Public Sub AFailedQueryThrowsAndAnEmptyOneHasNoRows()
        ' QueryTable lets the PostgresException through. HasRows is False for a query that
        ' succeeds with an empty result and True for one row.
        Assert.Throws(Of PostgresException)(Function() SharedHelpers.QueryTable("select nothing from nowhere"))
        Assert.False(SharedHelpers.HasRows(SharedHelpers.QueryTable("select 1 where false")))
        Assert.True(SharedHelpers.HasRows(SharedHelpers.QueryTable("select 1")))
    End Sub
End Class
