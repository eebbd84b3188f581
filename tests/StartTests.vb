''' <summary>
''' Checks the screen the program starts on and the screen changes reached from its bars. Each test
''' returns to Home first. Rows reads MainView's lab panels from top to bottom as the label text, a
''' bar, and the visible button captions sorted in descending order, so "Test,Log" does not depend
''' on control order. The start screen lists East and North, which show Test, ahead of South, which
''' shows only Log. The settings bar's confirm opens EditSettings, and that screen's footer confirm
''' comes back. Exit asks through a ConfirmForm with Stop focused, and pressing Stop keeps the main
''' form current.
''' </summary>
Public Class StartTests
    Public Sub New()
        Home()
    End Sub

    Private Function Main() As MainView
        Return FormOf(Function(g) g.MainForm()).Controls.OfType(Of MainView)().Single()
    End Function

    Private Function Rows() As List(Of String)
        Dim view As MainView = Main()
        Return Run(Function() view.MainPanel.Controls.OfType(Of Panel)().OrderBy(Function(p) p.Top).
                       Select(Function(p) p.Controls.OfType(Of Label)().Single().Text & "|" &
                           String.Join(",", p.Controls.OfType(Of Button)().Where(Function(b) b.Visible).Select(Function(b) b.Text).OrderByDescending(Function(b) b))).ToList())
    End Function

    <Fact>
    Public Sub StartShowsMainFormWithActiveLabsFirst()
        Assert.Same(FormOf(Function(g) g.MainForm()), Current())
        Assert.Equal({"East Lab  (EF)|Test,Log", "North Lab  (AB)|Test,Log", "South Lab  (CD)|Log"}, Rows())
    End Sub

    <Fact>
    Public Sub StopOpensTheSettingsAndTheirStopComesBack()
        Dim view As MainView = Main()
        Run(Sub() view.SettingsBar.ConfirmButton.PerformClick())
        Dim settings As MainForm2 = FormOf(Function(g) g.EditSettings())
        Assert.Same(settings, Current())
        Run(Sub() settings.ScenePanel.FooterBar.ConfirmButton.PerformClick())
        Assert.Same(FormOf(Function(g) g.MainForm()), Current())
    End Sub

    <Fact>
    Public Sub CloseAsksWithStopFocusedAndStopKeepsTheProgram()
        Dim view As MainView = Main()
        Dim focused As String = Nothing
        Answer(Of Boolean)(Sub(dialog)
                               focused = dialog.ActiveControl?.Text
                               dialog.InfoPanel.ConfirmButton.PerformClick()
                           End Sub,
                           Function()
                               view.SettingsBar.ExitButton.PerformClick()
                               Return True
                           End Function)
        Assert.Equal("Stop", focused)
        Assert.Same(view.ParentForm, Current())
    End Sub
End Class
