Imports System.Configuration
Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices

''' <summary>
''' The program's shared state: settings read from App.config, the selected lab and the login
''' values, and the screen change.
''' </summary>
Public Module modG

    Public Enum enBit
        Any = 0
        Bit32 = 1
        Bit64 = 2
    End Enum

    Public ArrSyncLab As New List(Of String)(Split(ConfigurationManager.AppSettings("Labs"), ";"))
    Public LabsSyncAs As New List(Of String)(Split(ConfigurationManager.AppSettings("LabNames"), ";"))
    Private ActiveLabs As New List(Of String)(Split(ConfigurationManager.AppSettings("ActiveLabs"), ";"))
    Public SEDeviceName As New List(Of String)(Split(ConfigurationManager.AppSettings("Machines"), ";"))
    Public SESelect As New List(Of String)
    Public ApID As String = ConfigurationManager.AppSettings("ApID")
    Public KeepApID As Boolean = CBool(ConfigurationManager.AppSettings("KeepApID"))
    Public AutomateAuth As Boolean = CBool(ConfigurationManager.AppSettings("AutomateAuth"))

    Public ActiveSync As Boolean
    Public GSYNC As Boolean
    Public Syncing As Boolean
    Public ConnToTest As Boolean
    Public ResultsOnly As Boolean
    Public SelectedLabName As String
    Public SelectedLabServerID As String
    Public SelectedLabDecryptedServerID As String
    Public YamahaSet As Boolean
    Public AutoAlloc As Boolean
    Public PrinterName As String
    Public ForceProcessName As String
    Public SoftPrinterName As String
    Public IsAutoLogin As Boolean
    Public NotifyDesktop As Boolean
    Public EmailId As String = String.Empty
    Public Cabinet As New CabinetInfo

    ''' <summary>
    ''' Selects the lab when its ID is configured; ActiveSync tells whether its sync is active.
    ''' </summary>
    Public Function SearchByServerID(ByVal id As String) As Boolean
        If Not ArrSyncLab.Contains(id) Then Return False
        SelectedLabServerID = id
        ActiveSync = ActiveLabs.Contains(id)
        Return True
    End Function

    ''' <summary>
    ''' Shows this form and hides the others.
    ''' </summary>
    Public Sub Show(ByVal frm As Form)
        frm.Show()
        For Each other As Form In Application.OpenForms.Cast(Of Form).ToList()
            If other IsNot frm Then other.Hide()
        Next
    End Sub

    ''' <summary>
    ''' A new random 6-digit SI number.
    ''' </summary>
    Public Function NewSINumber() As Integer
        Return New Random().Next(100000, 1000000)
    End Function

    ''' <summary>
    ''' Decrypts at the Cipher's default level; text that is no cipher text gives "".
    ''' </summary>
    Public Function DecryptString(ByVal text As String) As String
        Try
            Return New Cipher().DecryptString(text)
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Printer settings for the named printer when it is installed, else for the default printer.
    ''' </summary>
    Public Function isPrinterPresent(ByVal name As String) As PrinterSettings
        Dim settings As New PrinterSettings
        For Each installed As String In PrinterSettings.InstalledPrinters
            If installed = name Then settings.PrinterName = name
        Next
        Return settings
    End Function

    <Extension()> _
    Public Function GetDefaultPrinterName(ByVal settings As PrinterSettings) As String
        Return settings.PrinterName
    End Function

    ''' <summary>
    ''' Hides the check boxes of the form (the options tick and the AutoAlloc toggle); buttons and text boxes stay.
    ''' </summary>
    Public Sub HideControls(ByVal parent As Control)
        For Each child As Control In parent.Controls
            If TypeOf child Is CheckBox Then child.Visible = False
            HideControls(child)
        Next
    End Sub
End Module
