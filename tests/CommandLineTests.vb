Imports System.IO

''' <summary>
''' The command line is read from the process's own arguments, so these tests start the program.
''' </summary>
Public Class CommandLineTests
    Private Function StartProgram(ByVal argument As String, Optional ByVal exe As String = "Machines.exe") As Process
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe) & """ """ & argument & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        info.RedirectStandardOutput = True
        Return Process.Start(info)
    End Function

    <Fact>
    Public Sub AutomaticLoginEndsTheNamedProcessAndTheMailedNumberOpensMainForm()
        Dim sleeper As String = Path.Combine(Path.GetTempPath(), "mtsleep")
        File.Copy("/bin/sleep", sleeper, True)
        Dim victim As Process = Process.Start(sleeper, "300")
        Dim program As Process = StartProgram("RaM4Ssa5d#KEY-1#cli" & Now.Ticks & "@lab.example#NoPrinter#mtsleep#Force", "Machines.Tests.exe")
        Try
            Assert.True(victim.WaitForExit(30000))
            Assert.True(program.WaitForExit(60000))
            Assert.Equal("KEY-1|" & ResourceStrings.GetString(-1101558376) & "|MainForm", program.StandardOutput.ReadToEnd().Trim().Split(ControlChars.Lf).Last())
        Finally
            If Not victim.HasExited Then victim.Kill()
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub FewerThanSixFieldsThrows()
        Dim program As Process = StartProgram("RaM4Ssa5d#KEY-1#user@lab.example")
        Dim errors As String = program.StandardError.ReadToEnd()
        Assert.True(program.WaitForExit(30000))
        Assert.NotEqual(0, program.ExitCode)
        Assert.Contains("IndexOutOfRangeException", errors)
    End Sub
End Class

''' <summary>
''' Run as a program by the automatic login test: the program started here reads the login from
''' this process's command line; the SI number screen is then confirmed through its footer, first
''' with a wrong number, then with the mailed one, and what the screen showed is written out.
''' </summary>
Module AutomaticLoginRun
    Sub Main(ByVal args() As String)
        Dim screen As StartupNotice = FormOf(Function(g) g.AuthForm())
        Run(Sub() modG.Show(screen))
        Dim number As String = ActivationTests.MailedNumber(args(0).Split("#"c)(2))
        Dim wrong As String = ActivationTests.Confirm(screen.NoticeView, If(number = "100000", "100001", "100000"))
        ActivationTests.Confirm(screen.NoticeView, number)
        Console.WriteLine(Run(Function() screen.NoticeView.CodeLabel.Text) & "|" & wrong & "|" & Current().GetType().Name)
        Run(Sub() Application.Exit())
    End Sub
End Module
