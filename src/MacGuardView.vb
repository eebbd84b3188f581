' Checks this machine's network adapters against fixed physical addresses and ends the whole
' application when none matches. VerifyNetworkAdapters makes two passes over the adapters that
' share the FoundMac flag. A match in the first pass keeps the application running whatever the
' second pass finds. If the first pass finds no match, every adapter's address is written to
' machine.bin in the startup folder before the second pass runs.
Imports Newtonsoft.Json
Imports System.Management
Imports System.Net.NetworkInformation
Imports System.IO

Public Class MacGuardView

    Private Sub MacGuardView_Enter(sender As System.Object, e As System.EventArgs)

    End Sub

    Sub VerifyNetworkAdapters()
        Dim MachieIdent As New ManagementClass("win32_processor")
        MachieIdent.GetInstances()
        Dim FoundMac As Boolean = False
        Dim CHKMacs() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        For Each item As NetworkInterface In CHKMacs
            If item.GetPhysicalAddress.ToString = "00111FD40903" Or item.GetPhysicalAddress.ToString = "CC5D4ED3DA75" Then
                FoundMac = True
            End If
        Next
        If Not FoundMac Then
            ' Append is False, so the file is overwritten on each failed check and holds one
            ' address per line.
            Using MacList As New System.IO.StreamWriter(Application.StartupPath & "\machine.bin", False)
                Dim MacAddresses() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
                For Each item As NetworkInterface In MacAddresses
                    MacList.WriteLine(item.GetPhysicalAddress)
                Next
            End Using
        End If
        Dim CheckMacs() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        For Each item As NetworkInterface In CheckMacs
            If item.GetPhysicalAddress.ToString <> String.Empty And (item.GetPhysicalAddress.ToString = "CC5D4ED306EB" Or item.GetPhysicalAddress.ToString = "CC5D4ED3DA83" Or item.GetPhysicalAddress.ToString = "CC5D4ED3DA75" Or item.GetPhysicalAddress.ToString = "0026B9FA09BF") Then
                FoundMac = True
            End If
        Next
        ' End stops the process at once, not just this view.
        If Not FoundMac Then End
    End Sub
End Class
