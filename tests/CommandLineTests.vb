Imports System.IO

''' <summary>
''' The command line is read from the process's own arguments, so these tests start the program.
''' </summary>
Public Class CommandLineTests
    Private Function StartProgram(ByVal argument As String) As Process
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Machines.exe") & """ """ & argument & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Return Process.Start(info)
    End Function

    <Fact>
    Public Sub AutomaticLoginEndsTheNamedProcessAndKeepsRunning()
        Dim sleeper As String = Path.Combine(Path.GetTempPath(), "mtsleep")
        File.Copy("/bin/sleep", sleeper, True)
        Dim victim As Process = Process.Start(sleeper, "300")
        Dim program As Process = StartProgram("RaM4Ssa5d#KEY-1#user@lab.example#NoPrinter#mtsleep#Force")
        Try
            Assert.True(victim.WaitForExit(30000))
            Assert.False(program.WaitForExit(3000))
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
