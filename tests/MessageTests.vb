''' <summary>
''' Drives MessageModule.ShowMessage through its ConfirmForm and checks which buttons each style
''' shows and what MsgBoxResult each action returns. Ask runs ShowMessage on the program's thread
''' through ProgramUi.Answer, whose reply runs once the dialog is visible. The reply records the
''' message text and the captions of the visible Message, Confirm and Exit buttons, in that order,
''' before it clicks or closes. The captions come back through a local copied to the ByRef argument,
''' because a VB lambda cannot use a ByRef parameter. With YesNo, Continue gives Yes and Stop gives
''' No; Critical shows only Close, and closing gives Cancel; Information shows only Ok, which gives
''' No; a close after an earlier Yes still gives Cancel.
''' </summary>
Public Class MessageTests
    Private Function Ask(ByVal style As MsgBoxStyle, ByVal reply As Action(Of ConfirmForm), ByRef buttons As String) As MsgBoxResult
        Dim seen As String = Nothing
        Dim result As MsgBoxResult = Answer(Function() MessageModule.ShowMessage("question", style),
                                            Sub(dialog)
                                                Dim bar As TitleBarControl = dialog.InfoPanel
                                                seen = dialog.MessageLabel.Text & ":" & String.Join(",", {bar.MessageButton, bar.ConfirmButton, bar.ExitButton}.Where(Function(b) b.Visible).Select(Function(b) b.Text))
                                                reply(dialog)
                                            End Sub)
        buttons = seen
        Return result
    End Function

    Private Function Answer(ByVal question As Func(Of MsgBoxResult), ByVal reply As Action(Of ConfirmForm)) As MsgBoxResult
        Return ProgramUi.Answer(reply, question)
    End Function

    <Fact>
    Public Sub YesNoAnswersYesForContinueAndNoForStop()
        Dim buttons As String = Nothing
        Assert.Equal(MsgBoxResult.Yes, Ask(MsgBoxStyle.YesNo, Sub(d) d.InfoPanel.MessageButton.PerformClick(), buttons))
        Assert.Equal("question:Continue,Stop", buttons)
        Assert.Equal(MsgBoxResult.No, Ask(MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, Sub(d) d.InfoPanel.ConfirmButton.PerformClick(), buttons))
        Assert.Equal("question:Continue,Stop", buttons)
    End Sub

    <Fact>
    Public Sub CriticalShowsOnlyCloseAndOtherStylesOnlyOk()
        Dim buttons As String = Nothing
        Assert.Equal(MsgBoxResult.Cancel, Ask(MsgBoxStyle.Critical, Sub(d) d.Close(), buttons))
        Assert.Equal("question:Close", buttons)
        Assert.Equal(MsgBoxResult.No, Ask(MsgBoxStyle.Information, Sub(d) d.InfoPanel.ConfirmButton.PerformClick(), buttons))
        Assert.Equal("question:Ok", buttons)
    End Sub

    <Fact>
    Public Sub ClosingWithoutAnAnswerGivesCancelAfterAnEarlierYes()
        Dim buttons As String = Nothing
        Ask(MsgBoxStyle.YesNo, Sub(d) d.InfoPanel.MessageButton.PerformClick(), buttons)
        Assert.Equal(MsgBoxResult.Cancel, Ask(MsgBoxStyle.YesNo, Sub(d) d.Close(), buttons))
    End Sub
End Class
