''' <summary>
''' Checks that OsInfo reports the process's bitness as IntPtr.Size times 8 (8 bytes gives 64). It
''' also checks that each version getter matches Environment.OSVersion.Version, field by field and
''' as a string.
''' </summary>
Public Class OsInfoTests
    <Fact>
    Public Sub BitsAndVersionFiguresAreThisMachines()
        Dim info As New OsInfo
        Assert.Equal(IntPtr.Size * 8, info.GetArchitectureBits())
        Dim version As Version = Environment.OSVersion.Version
        Assert.Equal(version, info.GetVersion())
        Assert.Equal(version.ToString(), info.GetVersionString())
        Assert.Equal({version.Major, version.Minor, version.Build, version.Revision}, {info.GetMajorVersion(), info.GetMinorVersion(), info.GetBuildNumber(), info.GetRevision()})
    End Sub
End Class
