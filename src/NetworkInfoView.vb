' Lets the user pick interfaces from a list and, when no ApID is set and AutomateAuth is on, pick
' a local adapter's physical address from a combo box. On load, list selections are restored from
' modG.SESelect; on confirm, they are written back only if modG.ApID matches an address on this
' machine. CaptionLabel carries the chosen address to the confirm step, and a mismatch ends the
' program.
Imports System.Net.NetworkInformation

Public NotInheritable Class NetworkInfoView
    Inherits System.Windows.Forms.UserControl

    Private Sub NetworkInfoView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        InterfaceList.Items.Clear()
        For i = 0 To modG.SEDeviceName.Count - 1
            InterfaceList.Items.Add(modG.SEDeviceName.Item(i))
            ' With saved selections, item i is selected only when SESelect(i) equals the string
            ' Confirmed stores for selected items. With none saved, every item ends up selected.
            If modG.SESelect.Count > 0 Then
                If modG.SESelect(i) = ResourceStrings.GetString(-1101553766) Then InterfaceList.Items(i).Selected = True
            Else
                InterfaceList.Items(InterfaceList.Items.Count - 1).Selected = True
            End If
        Next
        InterfaceList.Focus()

        ' The address picker appears only when no ApID is known and automatic authentication is
        ' on; otherwise the known ApID is shown as the caption.
        TopPanel.Visible = modG.ApID = String.Empty And modG.AutomateAuth
        If TopPanel.Visible Then
            Dim aTable As New DataTable
            aTable.Columns.Add(ResourceStrings.GetString(-1101549167), Type.GetType(ResourceStrings.GetString(-1101548143)))
            aTable.Columns.Add(ResourceStrings.GetString(-1101548099), Type.GetType(ResourceStrings.GetString(-1101548143)))

            Dim adapters As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            For Each adapter As System.Net.NetworkInformation.NetworkInterface In adapters
                ' Adapters with an empty physical address are skipped, because they could never
                ' pass the check in Confirmed.
                If adapter.GetPhysicalAddress().ToString.Trim <> String.Empty Then
                    aTable.Rows.Add(adapter.Description.ToString, adapter.GetPhysicalAddress().ToString)
                End If
            Next

            InterfaceComboBox.DataSource = aTable
        Else
            CaptionLabel.Text = modG.ApID
        End If
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        For i = 0 To Me.InterfaceList.Items.Count - 1
            Me.InterfaceList.Items(i).Selected = True
        Next
        InterfaceList.Focus()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        For i = 0 To Me.InterfaceList.Items.Count - 1
            Me.InterfaceList.Items(i).Selected = False
        Next
    End Sub

    Private Sub InterfaceComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterfaceComboBox.SelectedIndexChanged

        Try

            ' SelectedItem is a row of the table bound in Load. If reading it fails, the caption
            ' is left empty, and unless KeepApID holds the earlier ApID, that empty value fails
            ' the check in Confirmed.
            CaptionLabel.Text = InterfaceComboBox.SelectedItem.Item(ResourceStrings.GetString(-1101548099)).ToString

        Catch ex As Exception

            CaptionLabel.Text = String.Empty

        End Try

        CaptionLabel.Visible = False

    End Sub

    Private Sub FooterBar_Confirmed() Handles FooterBar.Confirmed

        ' SESelect is rebuilt with one entry per list item, in list order, because Load reads it
        ' by position.
        modG.SESelect.Clear()

        If Not modG.KeepApID Then modG.ApID = CaptionLabel.Text

        Dim Mac As Boolean = False
        For Each nic As System.Net.NetworkInformation.NetworkInterface In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()

            ' An empty ApID never counts as a match, even if an adapter reports an empty address.
            If nic.GetPhysicalAddress().ToString.Trim = modG.ApID And modG.ApID.Trim <> String.Empty Then
                Mac = True
            End If
        Next

        If Mac Then
            For i = 0 To Me.InterfaceList.Items.Count - 1
                If Me.InterfaceList.Items(i).Selected Then
                    modG.SESelect.Add(ResourceStrings.GetString(-1101553766))
                Else
                    modG.SESelect.Add(ResourceStrings.GetString(-1101554448))
                End If
            Next

            If modG.AutomateAuth Then
                modG.Show(ApplicationInstances.GetFormGroup.AutoAuthForm)
            Else
                modG.Show(ApplicationInstances.GetFormGroup.AuthForm)
            End If
        Else
            ' On a mismatch, End stops the whole application instead of returning to a form.
            MessageModule.ShowMessage(ResourceStrings.GetString(-1101556627), MsgBoxStyle.Critical)
            End
        End If

    End Sub

    Private Sub FooterBar_Closed() Handles FooterBar.Closed
        modG.Show(ApplicationInstances.GetFormGroup.MainForm)
    End Sub

    Private Sub FooterBar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles FooterBar.Load

    End Sub

    Private Sub ListPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ListPanel.Paint

    End Sub

End Class
