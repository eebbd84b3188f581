' Lists the configured labs as rows with Log and Test buttons and runs a background lab lookup
' when one is clicked. Each click handler copies the chosen lab into shared modG fields and sets
' the mode flags Syncing, ConnToTest and ResultsOnly. It then disables the panel and starts
' Worker. Worker_DoWork checks the encrypted server ID against T_LabService and stores the result
' in modG.GSYNC. Worker_RunWorkerCompleted re-enables the panel and opens the next screen chosen
' from those flags.
Imports System.Net.Mail
Imports System.Data.SqlClient

Public Class MainView
    ''' <summary>
    ''' Log button handler for the connection-test path. The checkbox value stored in GSYNC here is
    ''' replaced by the lookup result in Worker_DoWork before completion reads it.
    ''' </summary>
    Private Sub ShowConnectionProgress(ByVal sender As Object, ByVal e As System.EventArgs)
        modG.GSYNC = SettingsBar.AutoStartCheckBox.Checked
        modG.Syncing = False
        modG.ConnToTest = True
        modG.ResultsOnly = False
        modG.SelectedLabName = sender.Text
        modG.SelectedLabServerID = sender.Tag
        modG.SelectedLabDecryptedServerID = modG.DecryptString(sender.Text)
        ' Disabling the panel blocks a second click from calling RunWorkerAsync while Worker is
        ' busy, which would throw.
        MainPanel.Enabled = False
        SettingsBar.ShowLogo()
        Worker.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Test button handler for the sync path. It sets only Syncing, so completion opens the sync
    ''' results screen and neither connection screen.
    ''' </summary>
    Private Sub ConnectionTest(sender As Object, e As System.EventArgs)
        modG.GSYNC = SettingsBar.AutoStartCheckBox.Checked
        modG.SelectedLabName = sender.Text
        modG.SelectedLabServerID = sender.Tag
        modG.SelectedLabDecryptedServerID = modG.DecryptString(sender.Text)
        modG.Syncing = True
        modG.ConnToTest = False
        modG.ResultsOnly = False
        MainPanel.Enabled = False
        SettingsBar.ShowLogo()
        Worker.RunWorkerAsync()
    End Sub


    ''' <summary>
    ''' Runs off the UI thread. The selected server ID is encrypted in Standard mode, and single
    ''' quotes are doubled so the value stays inside the SQL literal. A row matches only if its
    ''' stored txLabServerID equals exactly this encrypted text. Any exception thrown here arrives
    ''' as e.Error in the completed handler.
    ''' </summary>
    Private Sub Worker_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        Dim labCipher As New Cipher
        labCipher.setCryptoLevel = Cipher.CodecMode.Standard
        Dim labRows As DataTable = SharedHelpers.QueryTable("select txSQLServerInstance,inLabServerPort,txSQLUser,txSQLPassword from " & SharedHelpers.ServerRootPath & "T_LabService where txLabServerID='" & Replace(labCipher.EncryptString(modG.SelectedLabServerID), "'", "''") & "'")
        modG.GSYNC = SharedHelpers.HasRows(labRows)
        SettingsBar.EnsureMinimumElapsed(10)
    End Sub

    ''' <summary>
    ''' Hiding the logo and re-enabling the panel happen before any branch, so the view is usable
    ''' again even after a failed lookup.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        With Me
            .SettingsBar.HideLogo()
            .MainPanel.Enabled = True
            ' A failed lab query shows its error and opens no screen.
            If e.Error IsNot Nothing Then
                MessageModule.ShowMessage(e.Error.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The click handlers never set Syncing and ConnToTest together and always clear
            ' ResultsOnly, so a click leads to exactly one of these branches.
            If modG.Syncing Or modG.ResultsOnly Then
                Call modG.Show(ApplicationInstances.GetFormGroup().SyncResults())
            End If
            If modG.ConnToTest Then
                ' GSYNC now says whether the lab row was found: found opens the connection screen,
                ' otherwise the criteria screen opens.
                If modG.GSYNC Then
                    Call modG.Show(ApplicationInstances.GetFormGroup().SyncConnection())
                Else
                    Call modG.Show(ApplicationInstances.GetFormGroup().SyncCriteria())
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Builds one row per non-empty lab entry in two passes: first the labs the search marks as
    ''' ActiveSync, then the inactive ones. Each panel is docked to the top and brought to the
    ''' front, so it lays out below the rows added before it. Because the loop runs from the last
    ''' index down, rows appear in reverse array order, with active rows above inactive ones.
    ''' </summary>
    Private Sub MainView_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        ' Rows built by an earlier run are cleared, so each lab is listed once.
        MainPanel.Controls.Clear()
        For i = modG.ArrSyncLab.Count - 1 To 0 Step -1
            If modG.ArrSyncLab(i) <> String.Empty Then
                Dim Panel1 As New Panel
                Dim Label1 As New Label
                Dim Button1 As New Button
                Dim Button2 As New Button
                Panel1.Height = 54
                Panel1.Font = New Font("calibri", 12)
                Label1.AutoSize = True
                Label1.Left = 10
                Label1.Top = (Panel1.Height - Label1.Height) / 2
                Button1.Text = "Test"
                Button1.Tag = modG.ArrSyncLab(i)
                Call StyleButton(Button1)
                Button2.Text = "Log"
                Button2.Tag = modG.ArrSyncLab(i)
                Call StyleButton(Button2)
                ' Both buttons carry the raw lab entry in Tag for the click handlers. Rows whose
                ' search fails are built but never added, so they are simply dropped.
                AddHandler Button2.Click, AddressOf ShowConnectionProgress
                AddHandler Button1.Click, AddressOf ConnectionTest
                ' The label and the panel Tag read modG.SelectedLabServerID and ActiveSync right
                ' after this call, so they show whatever state the search leaves.
                If modG.SearchByServerID(modG.ArrSyncLab(i)) Then
                    If modG.ActiveSync Then
                        ' Shows the LabsSyncAs name at the same index, so LabsSyncAs must be at
                        ' least as long as ArrSyncLab. The name is followed by the ID text before
                        ' the first dash: an ID "A1-B2" shows "(A1)", and an ID with no dash is
                        ' shown whole.
                        Label1.Text = modG.LabsSyncAs(i) & "  (" & modG.SelectedLabServerID.Split("-")(0) & ")"
                        Panel1.Tag = modG.SelectedLabServerID
                        Panel1.Height = 54
                        Panel1.Font = New Font("calibri", 12)
                        Panel1.Controls.Add(Label1)
                        Panel1.Controls.Add(Button1)
                        Panel1.Controls.Add(Button2)
                        Panel1.BackColor = Color.CornflowerBlue
                        Dim divider As New Panel
                        divider.Dock = DockStyle.Bottom
                        divider.Height = 4
                        divider.BackColor = Color.Black
                        ' The height grows by the divider's 4 pixels, so the docked divider does
                        ' not cover the 54-pixel content area.
                        Panel1.Height = Panel1.Height + 4
                        Panel1.Controls.Add(divider)
                        Panel1.Dock = DockStyle.Top
                        MainPanel.Controls.Add(Panel1)
                        Panel1.BringToFront()
                        Panel1.Refresh()
                    End If
                End If
            End If

        Next i
        For i = modG.ArrSyncLab.Count - 1 To 0 Step -1
            If modG.ArrSyncLab(i) <> String.Empty Then
                Dim Panel1 As New Panel
                Dim Label1 As New Label
                Dim Button1 As New Button
                Dim Button2 As New Button
                Panel1.Height = 54
                Panel1.Font = New Font("calibri", 12)
                Label1.AutoSize = True
                Label1.Left = 10
                Label1.Top = (Panel1.Height - Label1.Height) / 2
                Button1.Text = "Test"
                Button1.Tag = modG.ArrSyncLab(i)
                Call StyleButton(Button1)
                Button2.Text = "Log"
                Button2.Tag = modG.ArrSyncLab(i)
                Call StyleButton(Button2)
                AddHandler Button2.Click, AddressOf ShowConnectionProgress
                AddHandler Button1.Click, AddressOf ConnectionTest
                If modG.SearchByServerID(modG.ArrSyncLab(i)) Then
                    If Not modG.ActiveSync Then
                        Panel1.Tag = modG.SelectedLabServerID
                        Label1.Text = modG.LabsSyncAs(i) & "  (" & modG.SelectedLabServerID.Split("-")(0) & ")"
                        Panel1.Controls.Add(Label1)
                        Panel1.Controls.Add(Button1)
                        Panel1.Controls.Add(Button2)
                        ' Inactive labs keep only the Log button, so they can reach only the
                        ' connection-test path.
                        Button1.Visible = False
                        Panel1.Dock = DockStyle.Top
                        MainPanel.Controls.Add(Panel1)
                        Panel1.BringToFront()
                    End If
                End If
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Right docking with a fixed 80-pixel width keeps both buttons at the row's right edge
    ''' whatever the label's length.
    ''' </summary>
    Sub StyleButton(b As System.Windows.Forms.Button)
        With b
            .Dock = DockStyle.Right
            .FlatStyle = FlatStyle.Flat
            .FlatAppearance.BorderColor = Color.White
            .BackColor = Color.Black
            .ForeColor = Color.White
            .Width = 80
        End With
    End Sub

    ''' <summary>
    ''' Closing the settings bar opens the settings editor screen.
    ''' </summary>
    Private Sub SettingsBar_Closed() Handles SettingsBar.Closed
        modG.Show(ApplicationInstances.GetFormGroup().EditSettings())
    End Sub
End Class
