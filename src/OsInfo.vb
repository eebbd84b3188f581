Imports System.Runtime.InteropServices

Public NotInheritable Class OsInfo

    ''' <summary>
    ''' ProductType values reported by GetVersionEx for workstation and server systems. Any other
    ''' ProductType matches none of the branches that test these.
    ''' </summary>
    Private Const VERSION_WORKSTATION As Byte = 1
    Private Const VERSION_SERVER As Byte = 3
    ''' <summary>
    ''' Suite mask bits tested against SuiteMask. ENTERPRISE and ENTERPRISE_EDITION share the value
    ''' 2, so either name tests the same bit.
    ''' </summary>
    Private Const VERSION_SUITEMASK_ENTERPRISE As Integer = 2
    Private Const VERSION_SUITEMASK_PERSONAL As Integer = 512
    Private Const VERSION_SUITEMASK_DATACENTER_EDITION As Integer = 128
    Private Const VERSION_SUITEMASK_ENTERPRISE_EDITION As Integer = 2
    Private Const VERSION_SUITEMASK_BLADE_SERVER As Integer = 1024

    ''' <summary>
    ''' Caches for GetProductEdition and GetWindowsName. Nothing means not yet computed, so each
    ''' result is worked out once per instance.
    ''' </summary>
    Private _osString As String

    Private _shortString As String

    ''' <summary>
    ''' Sequential layout mirrors the native version structure field by field. Reordering or
    ''' resizing any field shifts everything after it, and GetVersionEx would then fill the wrong
    ''' members.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure OsVersionInfo
        ''' <summary>
        ''' Must hold the size of this structure before the call, because the API reads it to know
        ''' which layout it was given. Each caller sets it with Marshal.SizeOf.
        ''' </summary>
        Public StructSize As Integer
        Public MajorVersion As Integer
        Public MinorVersion As Integer
        Public BuildNumber As Integer
        Public PlatformId As Integer

        ''' <summary>
        ''' Fixed 128-character inline buffer that receives the service pack text, including the
        ''' letter codes that GetWindowsName checks.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=128)> Public CsdVersion As String
        Public ServicePackMajor As Short
        Public ServicePackMinor As Short
        Public SuiteMask As Short
        Public ProductType As Byte
        Public Reserved As Byte
    End Structure

    ''' <summary>
    ''' Returns True when the structure was filled. Every caller here checks this result and
    ''' otherwise keeps its default value.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="GetVersionEx")> _
    Private Shared Function GetVersionEx(ByRef versionInfo As OsVersionInfo) As Boolean
    End Function

    ''' <summary>
    ''' Reports a numeric edition code through the last ByRef argument, and GetProductEdition maps
    ''' that code to a name.
    ''' </summary>
    <DllImport("Kernel32.dll")> _
    Friend Shared Function GetProductInfo( _
        ByVal osMajorVersion As Integer _
        , ByVal osMinorVersion As Integer _
        , ByVal i_spMajorVersion As Integer _
        , ByVal i_spMinorVersion As Integer _
        , ByRef osVersionInfo As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Pointer size of the running process times eight: 4 bytes gives 32 and 8 bytes gives 64. A
    ''' 32-bit process therefore reports 32 whatever system it runs on.
    ''' </summary>
    Public Function GetArchitectureBits() As Integer
        Return IntPtr.Size * 8
    End Function

    ' Determine the most user-friendly string for the actual OS.
    Public Function GetProductEdition() As String
        If _osString IsNot Nothing Then
            Return _osString
        End If

        ' Setting an empty string before detection marks the value as computed. Later calls then
        ' return the empty result immediately when no branch below matched.
        _osString = String.Empty

        ' Major and minor versions come from Environment.OSVersion, while product type and suite
        ' mask come from GetVersionEx. Both sources feed the same decision.
        Dim os As OperatingSystem = Environment.OSVersion
        Dim versionInfo As New OsVersionInfo

        versionInfo.StructSize = Marshal.SizeOf(GetType(OsVersionInfo))

        If GetVersionEx(versionInfo) Then
            Dim majorVersion As Integer = os.Version.Major
            Dim minorVersion As Integer = os.Version.Minor
            Dim productType As Byte = versionInfo.ProductType

            ' SuiteMask is a Short, and And with the Integer constants widens it, so every bit
            ' test, including 1024, compares whole values.
            Dim suiteMask As Short = versionInfo.SuiteMask

            ' Determine the OS platform from the major version number:
            If majorVersion = 4 Then
                If productType = VERSION_WORKSTATION Then
                    _osString = "Windows NT 4.0 Workstation"
                ElseIf productType = VERSION_SERVER Then
                    If (suiteMask And VERSION_SUITEMASK_ENTERPRISE) <> 0 Then
                        _osString = "Windows NT 4.0 Server Enterprise Edition"
                    Else
                        _osString = "Windows NT 4.0 Server"
                    End If
                End If
            ElseIf majorVersion = 5 Then
                ' Workstations at major version 5 are split only by the personal suite bit. The
                ' minor version is not consulted on this path.
                If productType = VERSION_WORKSTATION Then
                    If (suiteMask And VERSION_SUITEMASK_PERSONAL) <> 0 Then
                        _osString = "Windows XP Home Edition"
                    Else
                        _osString = "Windows XP Professional"
                    End If
                ElseIf productType = VERSION_SERVER Then
                    ' For servers, the minor version separates the two families: 0 selects the
                    ' 2000 names, and any other minor value selects the 2003 names.
                    If minorVersion = 0 Then
                        ' Datacenter is tested before enterprise, so a mask with both bits set is
                        ' named Datacenter. For example, 130 And 128 gives 128, which is nonzero,
                        ' and the enterprise test is never reached.
                        If (suiteMask And VERSION_SUITEMASK_DATACENTER_EDITION) <> 0 Then
                            _osString = "Windows 2000 Datacenter Edition"
                        ElseIf (suiteMask And VERSION_SUITEMASK_ENTERPRISE_EDITION) <> 0 Then
                            _osString = "Windows 2000 Advanced Server"
                        Else
                            _osString = "Windows 2000 Server"
                        End If
                    Else
                        If (suiteMask And VERSION_SUITEMASK_DATACENTER_EDITION) <> 0 Then
                            _osString = "Windows Server 2003, Datacenter Edition"
                        ElseIf (suiteMask And VERSION_SUITEMASK_ENTERPRISE_EDITION) <> 0 Then
                            _osString = "Windows Server 2003, Enterprise Edition"
                        ElseIf (suiteMask And VERSION_SUITEMASK_BLADE_SERVER) <> 0 Then
                            _osString = "Windows Server 2003, Web Edition"
                        Else
                            _osString = "Windows Server 2003, Standard Edition"
                        End If
                    End If
                End If
            ElseIf majorVersion = 6 Then
                Dim edition As Integer

                ' The service pack numbers are widened from Short and passed along with the
                ' version. If the call fails, or returns a code with no Case below, the cached
                ' string stays empty.
                If GetProductInfo(majorVersion, minorVersion, versionInfo.ServicePackMajor, versionInfo.ServicePackMinor, edition) Then
                    Select Case edition
                        ' Each Case matches one edition code returned through the ByRef argument.
                        ' The codes &HE and &H1D produce the same text.
                        Case &H6
                            _osString = "Windows Business"
                        Case &H10
                            _osString = "Windows Business N"
                        Case &H12
                            _osString = "Windows Cluster Server"
                        Case &H8
                            _osString = "Windows Server 2008 Datacenter"
                        Case &HC
                            _osString = "Windows Datacenter ( without Hyper-V )"
                        Case &H4
                            _osString = "Windows Enterprise"
                        Case &H1B
                            _osString = "Windows Enterprise N"
                        Case &HA
                            _osString = "Windows Server 2008 Enterprise"
                        Case &HE
                            _osString = "Windows Server 2008 Enterprise without Hyper-V"
                        Case &H29
                            _osString = "Windows Essential Server Solutions"
                        Case &HF
                            _osString = "Windows Server 2008 R2 for Itanium-based Systems"
                        Case &H26
                            _osString = "Windows Home Server"
                        Case &H2
                            _osString = "Windows Home Basic"
                        Case &H5
                            _osString = "Windows HPC Edition"
                        Case &H3
                            _osString = "Windows Home Premium"
                        Case &H1A
                            _osString = "Windows Home Basic N"
                        Case &H2A
                            _osString = "Windows Home Premium Server"
                        Case &H1E
                            _osString = "Windows Professional"
                        Case &H20
                            _osString = "Windows Professional N"
                        Case &H1F
                            _osString = "Windows Home Premium N"
                        Case &H18
                            _osString = "Windows Starter"
                        Case &H23
                            _osString = "Windows Starter N"
                        Case &H9
                            _osString = "Windows Vista Small Business Edition;"
                        Case &H7
                            _osString = "Windows Server 2008 Standard"
                        Case &HD
                            _osString = "Windows Small Business Server"
                        Case &H28
                            _osString = "Windows Storage Server 2008"
                        Case &H24
                            _osString = "Windows Storage Server 2008 Essentials"
                        Case &HB
                            _osString = "Windows Starter Edition"
                        Case &H17
                            _osString = "Windows Server 2008 for Storage-based Solutions"
                        Case &H14
                            _osString = "Windows Storage Server 2008 Workgroup"
                        Case &H15
                            _osString = "Windows Server 2008 for Itanium-based Systems"
                        Case &H16
                            _osString = "Windows Server 2008 Standard without Hyper-V"
                        Case &H0
                            _osString = "Windows Professional with Media Center"
                        Case &H1
                            _osString = "Windows MultiPoint Server 2010"
                        Case &H1C
                            _osString = "Windows Home Server 2011"
                        Case &H11
                            _osString = "Windows Datacenter"
                        Case &H1D
                            _osString = "Windows Server 2008 Enterprise without Hyper-V"
                    End Select

                End If


            End If



        End If


        ' Major versions other than 4, 5 and 6, and a failed GetVersionEx, also end here with the
        ' empty string, which stays cached.
        Return _osString


    End Function

    ' Determine the short name of the actual OS.
    Public Function GetWindowsName() As String
        If _shortString IsNot Nothing Then
            Return _shortString
        End If

        ' Default result whenever no branch below matches, including when GetVersionEx fails. It
        ' is cached like any other result.
        Dim shortString As String = "Windows"

        Dim os As OperatingSystem = Environment.OSVersion

        Dim versionInfo As New OsVersionInfo

        versionInfo.StructSize = Marshal.SizeOf(GetType(OsVersionInfo))

        If GetVersionEx(versionInfo) Then
            Dim majorVersion As Integer = os.Version.Major
            Dim minorVersion As Integer = os.Version.Minor
            Dim platform As PlatformID = os.Platform

            ' Win32Windows marks the older non-NT line, whose variants are told apart by minor
            ' version and by the service pack letter in CsdVersion.
            If platform = PlatformID.Win32Windows Then
                If majorVersion = 4 Then
                    Dim csdVersion As String = versionInfo.CsdVersion

                    If minorVersion = 0 Then
                        If csdVersion = "A" OrElse csdVersion = " A" Then
                            shortString = "Windows 95 SP2"
                        Else
                            shortString = "Windows 95"
                        End If
                    ElseIf minorVersion = 10 Then
                        ' Example: version 4.10 with CsdVersion " A" gives "Windows 98 SE", while
                        ' a plain "A" without the space gives "Windows 98". The 4.0 test above, by
                        ' contrast, accepts both forms.
                        If csdVersion = " A" Then
                            shortString = "Windows 98 SE"
                        Else
                            shortString = "Windows 98"
                        End If
                    ElseIf minorVersion = 90 Then
                        shortString = "Windows Me"
                    End If
                End If
            ElseIf platform = PlatformID.Win32NT Then
                ' NT systems are split by major version, and ProductType only matters at majors 4
                ' and 6.
                Dim productType As Byte = versionInfo.ProductType

                ' Test for the specific product family.
                If majorVersion = 3 Then
                    shortString = "Windows NT 3.51"
                ElseIf majorVersion = 4 Then
                    If productType = VERSION_WORKSTATION Then
                        shortString = "Windows NT 4.0"
                    ElseIf productType = VERSION_SERVER Then
                        shortString = "Windows NT 4.0 Server"
                    End If
                ElseIf majorVersion = 5 Then
                    If minorVersion = 0 Then
                        shortString = "Windows 2000"
                    ElseIf minorVersion = 1 Then
                        shortString = "Windows XP"
                    ElseIf minorVersion = 2 Then
                        shortString = "Windows 2003"
                    End If
                ElseIf majorVersion = 6 Then
                    ' Test for the product.
                    If productType = VERSION_WORKSTATION Then
                        shortString = "Windows Vista"
                    ElseIf productType = VERSION_SERVER Then
                        shortString = "Windows 2008"
                    End If
                End If
            End If
        End If

        ' Stored before returning, so the interop call and detection run once per instance.
        _shortString = shortString
        Return shortString
    End Function

    ''' <summary>
    ''' Not cached: each call queries GetVersionEx again and returns the raw service pack text, or
    ''' an empty string if the call fails.
    ''' </summary>
    Public Function GetServicePack() As String
        Dim servicePack As String = String.Empty

        Dim versionInfo As New OsVersionInfo

        versionInfo.StructSize = Marshal.SizeOf(GetType(OsVersionInfo))

        If GetVersionEx(versionInfo) Then
            servicePack = versionInfo.CsdVersion
        End If

        Return servicePack
    End Function

    Public Function GetBuildNumber() As Integer
        ' This getter and the ones after it read Environment.OSVersion on every call and make no
        ' interop calls.
        Return Environment.OSVersion.Version.Build
    End Function

    Public Function GetVersionString() As String
        Return Environment.OSVersion.Version.ToString()
    End Function

    Public Function GetVersion() As Version
        Return Environment.OSVersion.Version
    End Function

    Public Function GetMajorVersion() As Integer
        Return Environment.OSVersion.Version.Major
    End Function

    Public Function GetMinorVersion() As Integer
        Return Environment.OSVersion.Version.Minor
    End Function

    Public Function GetRevision() As Integer
        Return Environment.OSVersion.Version.Revision
    End Function
End Class
