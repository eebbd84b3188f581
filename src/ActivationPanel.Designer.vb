<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.OptionsCheck = New System.Windows.Forms.CheckBox
        Me.OptionsPanel = New System.Windows.Forms.Panel
        Me.ActivateButton = New System.Windows.Forms.Button
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.BottomPanel = New System.Windows.Forms.Panel
        Me.MessagePanel = New System.Windows.Forms.Panel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.SideLabel = New System.Windows.Forms.Label
        Me.FooterPanel = New System.Windows.Forms.Panel
        Me.CountdownTimer = New System.Windows.Forms.Timer(Me.components)
        Me.InputArea = New System.Windows.Forms.Panel
        Me.InputPanel = New System.Windows.Forms.Panel
        Me.OptionsBarPanel = New System.Windows.Forms.Panel
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.ClearButton = New System.Windows.Forms.Button
        Me.ConfirmButton = New System.Windows.Forms.Button
        Me.BackspaceButton = New System.Windows.Forms.Button
        Me.KeyButton52 = New System.Windows.Forms.Button
        Me.KeyButton37 = New System.Windows.Forms.Button
        Me.KeyButton38 = New System.Windows.Forms.Button
        Me.KeyButton39 = New System.Windows.Forms.Button
        Me.KeyButton40 = New System.Windows.Forms.Button
        Me.KeyButton41 = New System.Windows.Forms.Button
        Me.KeyButton42 = New System.Windows.Forms.Button
        Me.KeyButton43 = New System.Windows.Forms.Button
        Me.KeyButton44 = New System.Windows.Forms.Button
        Me.KeyButton29 = New System.Windows.Forms.Button
        Me.KeyButton30 = New System.Windows.Forms.Button
        Me.KeyButton31 = New System.Windows.Forms.Button
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.KeyboardPanel = New System.Windows.Forms.Panel
        Me.KeyButton32 = New System.Windows.Forms.Button
        Me.KeyButton33 = New System.Windows.Forms.Button
        Me.KeyButton34 = New System.Windows.Forms.Button
        Me.KeyButton35 = New System.Windows.Forms.Button
        Me.KeyButton36 = New System.Windows.Forms.Button
        Me.KeyButton21 = New System.Windows.Forms.Button
        Me.KeyButton22 = New System.Windows.Forms.Button
        Me.KeyButton23 = New System.Windows.Forms.Button
        Me.KeyButton24 = New System.Windows.Forms.Button
        Me.KeyButton25 = New System.Windows.Forms.Button
        Me.KeyButton26 = New System.Windows.Forms.Button
        Me.KeyButton27 = New System.Windows.Forms.Button
        Me.KeyButton28 = New System.Windows.Forms.Button
        Me.KeyButton13 = New System.Windows.Forms.Button
        Me.KeyButton14 = New System.Windows.Forms.Button
        Me.KeyButton15 = New System.Windows.Forms.Button
        Me.KeyButton16 = New System.Windows.Forms.Button
        Me.KeyButton17 = New System.Windows.Forms.Button
        Me.KeyButton18 = New System.Windows.Forms.Button
        Me.KeyButton19 = New System.Windows.Forms.Button
        Me.KeyButton20 = New System.Windows.Forms.Button
        Me.KeyButton9 = New System.Windows.Forms.Button
        Me.KeyButton10 = New System.Windows.Forms.Button
        Me.KeyButton11 = New System.Windows.Forms.Button
        Me.KeyButton12 = New System.Windows.Forms.Button
        Me.KeyButton8 = New System.Windows.Forms.Button
        Me.KeyButton7 = New System.Windows.Forms.Button
        Me.KeyButton6 = New System.Windows.Forms.Button
        Me.KeyButton5 = New System.Windows.Forms.Button
        Me.KeyHostPanel = New System.Windows.Forms.Panel
        Me.MailWorker = New System.ComponentModel.BackgroundWorker
        Me.AccentPanel = New System.Windows.Forms.Panel
        Me.DataLoadWorker = New System.ComponentModel.BackgroundWorker
        Me.ProgressOverlay = New TitleBarControl
        Me.UnlockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OptionsPanel.SuspendLayout()
        Me.BottomPanel.SuspendLayout()
        Me.MessagePanel.SuspendLayout()
        Me.InputArea.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.OptionsBarPanel.SuspendLayout()
        Me.KeyboardPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'EmailBox
        '
        Me.EmailBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailBox.BackColor = System.Drawing.Color.White
        Me.EmailBox.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.EmailBox.ForeColor = System.Drawing.Color.Black
        Me.EmailBox.Location = New System.Drawing.Point(149, 10)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Size = New System.Drawing.Size(505, 26)
        Me.EmailBox.TabIndex = 23
        '
        'OptionsCheck
        '
        Me.OptionsCheck.BackColor = System.Drawing.Color.Transparent
        Me.OptionsCheck.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.OptionsCheck.ForeColor = System.Drawing.Color.Black
        Me.OptionsCheck.Location = New System.Drawing.Point(14, 3)
        Me.OptionsCheck.Name = "OptionsCheck"
        Me.OptionsCheck.Size = New System.Drawing.Size(576, 35)
        Me.OptionsCheck.TabIndex = 60
        Me.OptionsCheck.Text = " Ganti SI Number"
        Me.OptionsCheck.UseVisualStyleBackColor = False
        Me.OptionsCheck.Visible = False
        '
        'OptionsPanel
        '
        Me.OptionsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptionsPanel.Controls.Add(Me.ActivateButton)
        Me.OptionsPanel.Controls.Add(Me.EmailBox)
        Me.OptionsPanel.Controls.Add(Me.TitleLabel)
        Me.OptionsPanel.Location = New System.Drawing.Point(11, 4)
        Me.OptionsPanel.Name = "OptionsPanel"
        Me.OptionsPanel.Size = New System.Drawing.Size(766, 46)
        Me.OptionsPanel.TabIndex = 58
        Me.OptionsPanel.Visible = False
        '
        'ActivateButton
        '
        Me.ActivateButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.ActivateButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.ActivateButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ActivateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivateButton.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ActivateButton.ForeColor = System.Drawing.Color.White
        Me.ActivateButton.Location = New System.Drawing.Point(664, 0)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Size = New System.Drawing.Size(102, 46)
        Me.ActivateButton.TabIndex = 27
        Me.ActivateButton.Text = "Submit"
        Me.ActivateButton.UseVisualStyleBackColor = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.TitleLabel.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(143, 46)
        Me.TitleLabel.TabIndex = 25
        Me.TitleLabel.Text = ResourceStrings.GetString(-1101559237)
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CodeBox
        '
        Me.CodeBox.BackColor = System.Drawing.Color.White
        Me.CodeBox.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.CodeBox.ForeColor = System.Drawing.Color.Black
        Me.CodeBox.Location = New System.Drawing.Point(160, 53)
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Size = New System.Drawing.Size(214, 26)
        Me.CodeBox.TabIndex = 28
        Me.CodeBox.Visible = False
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodeLabel.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.CodeLabel.ForeColor = System.Drawing.Color.Black
        Me.CodeLabel.Location = New System.Drawing.Point(11, 53)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(58, 26)
        Me.CodeLabel.TabIndex = 29
        Me.CodeLabel.Text = "SI No :"
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CodeLabel.Visible = False
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.MessagePanel)
        Me.BottomPanel.Controls.Add(Me.FooterPanel)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 422)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(788, 90)
        Me.BottomPanel.TabIndex = 66
        '
        'MessagePanel
        '
        Me.MessagePanel.Controls.Add(Me.MessageLabel)
        Me.MessagePanel.Controls.Add(Me.SideLabel)
        Me.MessagePanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MessagePanel.Location = New System.Drawing.Point(0, 3)
        Me.MessagePanel.Name = "MessagePanel"
        Me.MessagePanel.Size = New System.Drawing.Size(788, 60)
        Me.MessagePanel.TabIndex = 47
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MessageLabel.ForeColor = System.Drawing.Color.White
        Me.MessageLabel.Location = New System.Drawing.Point(263, 16)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(516, 27)
        Me.MessageLabel.TabIndex = 57
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SideLabel
        '
        Me.SideLabel.BackColor = System.Drawing.Color.Transparent
        Me.SideLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.SideLabel.Font = New System.Drawing.Font("Calibri", 16.0!, System.Drawing.FontStyle.Bold)
        Me.SideLabel.ForeColor = System.Drawing.Color.Black
        Me.SideLabel.Location = New System.Drawing.Point(0, 0)
        Me.SideLabel.Name = "SideLabel"
        Me.SideLabel.Size = New System.Drawing.Size(240, 60)
        Me.SideLabel.TabIndex = 48
        Me.SideLabel.Text = "Message"
        Me.SideLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FooterPanel
        '
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 63)
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(788, 27)
        Me.FooterPanel.TabIndex = 48
        '
        'CountdownTimer
        '
        Me.CountdownTimer.Interval = 1000
        '
        'InputArea
        '
        Me.InputArea.Controls.Add(Me.InputPanel)
        Me.InputArea.Controls.Add(Me.OptionsBarPanel)
        Me.InputArea.Dock = System.Windows.Forms.DockStyle.Top
        Me.InputArea.Location = New System.Drawing.Point(0, 264)
        Me.InputArea.Name = "InputArea"
        Me.InputArea.Size = New System.Drawing.Size(788, 162)
        Me.InputArea.TabIndex = 65
        Me.InputArea.Visible = False
        '
        'InputPanel
        '
        Me.InputPanel.Controls.Add(Me.CodeBox)
        Me.InputPanel.Controls.Add(Me.CodeLabel)
        Me.InputPanel.Controls.Add(Me.OptionsPanel)
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.InputPanel.Location = New System.Drawing.Point(0, 41)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(788, 82)
        Me.InputPanel.TabIndex = 63
        '
        'OptionsBarPanel
        '
        Me.OptionsBarPanel.Controls.Add(Me.WarningLabel)
        Me.OptionsBarPanel.Controls.Add(Me.OptionsCheck)
        Me.OptionsBarPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.OptionsBarPanel.Location = New System.Drawing.Point(0, 0)
        Me.OptionsBarPanel.Name = "OptionsBarPanel"
        Me.OptionsBarPanel.Size = New System.Drawing.Size(788, 41)
        Me.OptionsBarPanel.TabIndex = 62
        '
        'WarningLabel
        '
        Me.WarningLabel.BackColor = System.Drawing.Color.Maroon
        Me.WarningLabel.Font = New System.Drawing.Font("Calibri", 11.0!)
        Me.WarningLabel.ForeColor = System.Drawing.Color.White
        Me.WarningLabel.Location = New System.Drawing.Point(35, 9)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(473, 26)
        Me.WarningLabel.TabIndex = 61
        Me.WarningLabel.Text = ResourceStrings.GetString(-1101559170)
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearButton
        '
        Me.ClearButton.BackColor = System.Drawing.Color.Silver
        Me.ClearButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearButton.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.ClearButton.Location = New System.Drawing.Point(363, 302)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(114, 54)
        Me.ClearButton.TabIndex = 43
        Me.ClearButton.Text = ResourceStrings.GetString(-1101554427)
        Me.ClearButton.UseVisualStyleBackColor = False
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Silver
        Me.ConfirmButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ConfirmButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConfirmButton.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.ConfirmButton.Location = New System.Drawing.Point(123, 302)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(234, 54)
        Me.ConfirmButton.TabIndex = 42
        Me.ConfirmButton.Text = " "
        Me.ConfirmButton.UseVisualStyleBackColor = False
        '
        'BackspaceButton
        '
        Me.BackspaceButton.BackColor = System.Drawing.Color.White
        Me.BackspaceButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BackspaceButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackspaceButton.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.BackspaceButton.Location = New System.Drawing.Point(63, 302)
        Me.BackspaceButton.Name = "BackspaceButton"
        Me.BackspaceButton.Size = New System.Drawing.Size(54, 54)
        Me.BackspaceButton.TabIndex = 41
        Me.BackspaceButton.Text = ResourceStrings.GetString(-1101554326)
        Me.BackspaceButton.UseVisualStyleBackColor = False
        '
        'KeyButton52
        '
        Me.KeyButton52.BackColor = System.Drawing.Color.White
        Me.KeyButton52.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton52.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton52.Location = New System.Drawing.Point(3, 302)
        Me.KeyButton52.Name = "KeyButton52"
        Me.KeyButton52.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton52.TabIndex = 40
        Me.KeyButton52.Text = ResourceStrings.GetString(-1101554363)
        Me.KeyButton52.UseVisualStyleBackColor = False
        '
        'KeyButton37
        '
        Me.KeyButton37.BackColor = System.Drawing.Color.White
        Me.KeyButton37.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton37.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton37.Location = New System.Drawing.Point(423, 242)
        Me.KeyButton37.Name = "KeyButton37"
        Me.KeyButton37.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton37.TabIndex = 39
        Me.KeyButton37.Text = ResourceStrings.GetString(-1101554340)
        Me.KeyButton37.UseVisualStyleBackColor = False
        '
        'KeyButton38
        '
        Me.KeyButton38.BackColor = System.Drawing.Color.White
        Me.KeyButton38.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton38.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton38.Location = New System.Drawing.Point(363, 242)
        Me.KeyButton38.Name = "KeyButton38"
        Me.KeyButton38.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton38.TabIndex = 38
        Me.KeyButton38.Text = ResourceStrings.GetString(-1101554505)
        Me.KeyButton38.UseVisualStyleBackColor = False
        '
        'KeyButton39
        '
        Me.KeyButton39.BackColor = System.Drawing.Color.White
        Me.KeyButton39.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton39.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton39.Location = New System.Drawing.Point(303, 242)
        Me.KeyButton39.Name = "KeyButton39"
        Me.KeyButton39.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton39.TabIndex = 37
        Me.KeyButton39.Text = ResourceStrings.GetString(-1101554546)
        Me.KeyButton39.UseVisualStyleBackColor = False
        '
        'KeyButton40
        '
        Me.KeyButton40.BackColor = System.Drawing.Color.White
        Me.KeyButton40.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton40.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton40.Location = New System.Drawing.Point(243, 242)
        Me.KeyButton40.Name = "KeyButton40"
        Me.KeyButton40.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton40.TabIndex = 36
        Me.KeyButton40.Text = ResourceStrings.GetString(-1101554535)
        Me.KeyButton40.UseVisualStyleBackColor = False
        '
        'KeyButton41
        '
        Me.KeyButton41.BackColor = System.Drawing.Color.White
        Me.KeyButton41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton41.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton41.Location = New System.Drawing.Point(183, 242)
        Me.KeyButton41.Name = "KeyButton41"
        Me.KeyButton41.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton41.TabIndex = 35
        Me.KeyButton41.Text = ResourceStrings.GetString(-1101554448)
        Me.KeyButton41.UseVisualStyleBackColor = False
        '
        'KeyButton42
        '
        Me.KeyButton42.BackColor = System.Drawing.Color.White
        Me.KeyButton42.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton42.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton42.Location = New System.Drawing.Point(123, 242)
        Me.KeyButton42.Name = "KeyButton42"
        Me.KeyButton42.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton42.TabIndex = 34
        Me.KeyButton42.Text = ResourceStrings.GetString(-1101554485)
        Me.KeyButton42.UseVisualStyleBackColor = False
        '
        'KeyButton43
        '
        Me.KeyButton43.BackColor = System.Drawing.Color.White
        Me.KeyButton43.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton43.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton43.Location = New System.Drawing.Point(63, 242)
        Me.KeyButton43.Name = "KeyButton43"
        Me.KeyButton43.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton43.TabIndex = 33
        Me.KeyButton43.Text = ResourceStrings.GetString(-1101554654)
        Me.KeyButton43.UseVisualStyleBackColor = False
        '
        'KeyButton44
        '
        Me.KeyButton44.BackColor = System.Drawing.Color.White
        Me.KeyButton44.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton44.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton44.Location = New System.Drawing.Point(3, 242)
        Me.KeyButton44.Name = "KeyButton44"
        Me.KeyButton44.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton44.TabIndex = 32
        Me.KeyButton44.Text = ResourceStrings.GetString(-1101554627)
        Me.KeyButton44.UseVisualStyleBackColor = False
        '
        'KeyButton29
        '
        Me.KeyButton29.BackColor = System.Drawing.Color.White
        Me.KeyButton29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton29.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton29.Location = New System.Drawing.Point(423, 181)
        Me.KeyButton29.Name = "KeyButton29"
        Me.KeyButton29.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton29.TabIndex = 31
        Me.KeyButton29.Text = ResourceStrings.GetString(-1101554668)
        Me.KeyButton29.UseVisualStyleBackColor = False
        '
        'KeyButton30
        '
        Me.KeyButton30.BackColor = System.Drawing.Color.White
        Me.KeyButton30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton30.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton30.Location = New System.Drawing.Point(363, 181)
        Me.KeyButton30.Name = "KeyButton30"
        Me.KeyButton30.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton30.TabIndex = 30
        Me.KeyButton30.Text = ResourceStrings.GetString(-1101554577)
        Me.KeyButton30.UseVisualStyleBackColor = False
        '
        'KeyButton31
        '
        Me.KeyButton31.BackColor = System.Drawing.Color.White
        Me.KeyButton31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton31.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton31.Location = New System.Drawing.Point(303, 181)
        Me.KeyButton31.Name = "KeyButton31"
        Me.KeyButton31.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton31.TabIndex = 29
        Me.KeyButton31.Text = ResourceStrings.GetString(-1101554618)
        Me.KeyButton31.UseVisualStyleBackColor = False
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.Controls.Add(Me.ClearButton)
        Me.KeyboardPanel.Controls.Add(Me.ConfirmButton)
        Me.KeyboardPanel.Controls.Add(Me.BackspaceButton)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton52)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton37)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton38)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton39)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton40)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton41)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton42)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton43)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton44)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton29)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton30)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton31)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton32)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton33)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton34)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton35)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton36)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton21)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton22)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton23)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton24)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton25)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton26)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton27)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton28)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton13)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton14)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton15)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton16)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton17)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton18)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton19)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton20)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton9)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton10)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton11)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton12)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton8)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton7)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton6)
        Me.KeyboardPanel.Controls.Add(Me.KeyButton5)
        Me.KeyboardPanel.Location = New System.Drawing.Point(0, 440)
        Me.KeyboardPanel.Name = "KeyboardPanel"
        Me.KeyboardPanel.Size = New System.Drawing.Size(52, 51)
        Me.KeyboardPanel.TabIndex = 63
        Me.KeyboardPanel.Visible = False
        '
        'KeyButton32
        '
        Me.KeyButton32.BackColor = System.Drawing.Color.White
        Me.KeyButton32.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton32.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton32.Location = New System.Drawing.Point(243, 181)
        Me.KeyButton32.Name = "KeyButton32"
        Me.KeyButton32.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton32.TabIndex = 28
        Me.KeyButton32.Text = ResourceStrings.GetString(-1101554607)
        Me.KeyButton32.UseVisualStyleBackColor = False
        '
        'KeyButton33
        '
        Me.KeyButton33.BackColor = System.Drawing.Color.White
        Me.KeyButton33.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton33.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton33.Location = New System.Drawing.Point(183, 181)
        Me.KeyButton33.Name = "KeyButton33"
        Me.KeyButton33.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton33.TabIndex = 27
        Me.KeyButton33.Text = ResourceStrings.GetString(-1101553752)
        Me.KeyButton33.UseVisualStyleBackColor = False
        '
        'KeyButton34
        '
        Me.KeyButton34.BackColor = System.Drawing.Color.White
        Me.KeyButton34.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton34.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton34.Location = New System.Drawing.Point(123, 181)
        Me.KeyButton34.Name = "KeyButton34"
        Me.KeyButton34.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton34.TabIndex = 26
        Me.KeyButton34.Text = ResourceStrings.GetString(-1101553789)
        Me.KeyButton34.UseVisualStyleBackColor = False
        '
        'KeyButton35
        '
        Me.KeyButton35.BackColor = System.Drawing.Color.White
        Me.KeyButton35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton35.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton35.Location = New System.Drawing.Point(63, 181)
        Me.KeyButton35.Name = "KeyButton35"
        Me.KeyButton35.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton35.TabIndex = 25
        Me.KeyButton35.Text = ResourceStrings.GetString(-1101553766)
        Me.KeyButton35.UseVisualStyleBackColor = False
        '
        'KeyButton36
        '
        Me.KeyButton36.BackColor = System.Drawing.Color.White
        Me.KeyButton36.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton36.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton36.Location = New System.Drawing.Point(3, 181)
        Me.KeyButton36.Name = "KeyButton36"
        Me.KeyButton36.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton36.TabIndex = 24
        Me.KeyButton36.Text = ResourceStrings.GetString(-1101553675)
        Me.KeyButton36.UseVisualStyleBackColor = False
        '
        'KeyButton21
        '
        Me.KeyButton21.BackColor = System.Drawing.Color.White
        Me.KeyButton21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton21.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton21.Location = New System.Drawing.Point(423, 120)
        Me.KeyButton21.Name = "KeyButton21"
        Me.KeyButton21.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton21.TabIndex = 23
        Me.KeyButton21.Text = ResourceStrings.GetString(-1101553716)
        Me.KeyButton21.UseVisualStyleBackColor = False
        '
        'KeyButton22
        '
        Me.KeyButton22.BackColor = System.Drawing.Color.White
        Me.KeyButton22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton22.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton22.Location = New System.Drawing.Point(363, 120)
        Me.KeyButton22.Name = "KeyButton22"
        Me.KeyButton22.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton22.TabIndex = 22
        Me.KeyButton22.Text = ResourceStrings.GetString(-1101553881)
        Me.KeyButton22.UseVisualStyleBackColor = False
        '
        'KeyButton23
        '
        Me.KeyButton23.BackColor = System.Drawing.Color.White
        Me.KeyButton23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton23.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton23.Location = New System.Drawing.Point(303, 120)
        Me.KeyButton23.Name = "KeyButton23"
        Me.KeyButton23.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton23.TabIndex = 21
        Me.KeyButton23.Text = ResourceStrings.GetString(-1101553858)
        Me.KeyButton23.UseVisualStyleBackColor = False
        '
        'KeyButton24
        '
        Me.KeyButton24.BackColor = System.Drawing.Color.White
        Me.KeyButton24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton24.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton24.Location = New System.Drawing.Point(243, 120)
        Me.KeyButton24.Name = "KeyButton24"
        Me.KeyButton24.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton24.TabIndex = 20
        Me.KeyButton24.Text = ResourceStrings.GetString(-1101553911)
        Me.KeyButton24.UseVisualStyleBackColor = False
        '
        'KeyButton25
        '
        Me.KeyButton25.BackColor = System.Drawing.Color.White
        Me.KeyButton25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton25.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton25.Location = New System.Drawing.Point(183, 120)
        Me.KeyButton25.Name = "KeyButton25"
        Me.KeyButton25.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton25.TabIndex = 19
        Me.KeyButton25.Text = ResourceStrings.GetString(-1101553824)
        Me.KeyButton25.UseVisualStyleBackColor = False
        '
        'KeyButton26
        '
        Me.KeyButton26.BackColor = System.Drawing.Color.White
        Me.KeyButton26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton26.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton26.Location = New System.Drawing.Point(123, 120)
        Me.KeyButton26.Name = "KeyButton26"
        Me.KeyButton26.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton26.TabIndex = 18
        Me.KeyButton26.Text = ResourceStrings.GetString(-1101555537)
        Me.KeyButton26.UseVisualStyleBackColor = False
        '
        'KeyButton27
        '
        Me.KeyButton27.BackColor = System.Drawing.Color.White
        Me.KeyButton27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton27.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton27.Location = New System.Drawing.Point(63, 120)
        Me.KeyButton27.Name = "KeyButton27"
        Me.KeyButton27.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton27.TabIndex = 17
        Me.KeyButton27.Text = ResourceStrings.GetString(-1101555545)
        Me.KeyButton27.UseVisualStyleBackColor = False
        '
        'KeyButton28
        '
        Me.KeyButton28.BackColor = System.Drawing.Color.White
        Me.KeyButton28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton28.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton28.Location = New System.Drawing.Point(3, 120)
        Me.KeyButton28.Name = "KeyButton28"
        Me.KeyButton28.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton28.TabIndex = 16
        Me.KeyButton28.Text = ResourceStrings.GetString(-1101555554)
        Me.KeyButton28.UseVisualStyleBackColor = False
        '
        'KeyButton13
        '
        Me.KeyButton13.BackColor = System.Drawing.Color.Silver
        Me.KeyButton13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton13.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton13.Location = New System.Drawing.Point(423, 60)
        Me.KeyButton13.Name = "KeyButton13"
        Me.KeyButton13.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton13.TabIndex = 15
        Me.KeyButton13.Text = ResourceStrings.GetString(-1101548326)
        Me.KeyButton13.UseVisualStyleBackColor = False
        '
        'KeyButton14
        '
        Me.KeyButton14.BackColor = System.Drawing.Color.Silver
        Me.KeyButton14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton14.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton14.Location = New System.Drawing.Point(363, 60)
        Me.KeyButton14.Name = "KeyButton14"
        Me.KeyButton14.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton14.TabIndex = 14
        Me.KeyButton14.Text = ResourceStrings.GetString(-1101553985)
        Me.KeyButton14.UseVisualStyleBackColor = False
        '
        'KeyButton15
        '
        Me.KeyButton15.BackColor = System.Drawing.Color.Silver
        Me.KeyButton15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton15.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton15.Location = New System.Drawing.Point(303, 60)
        Me.KeyButton15.Name = "KeyButton15"
        Me.KeyButton15.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton15.TabIndex = 13
        Me.KeyButton15.Text = ResourceStrings.GetString(-1101554026)
        Me.KeyButton15.UseVisualStyleBackColor = False
        '
        'KeyButton16
        '
        Me.KeyButton16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton16.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton16.Location = New System.Drawing.Point(243, 60)
        Me.KeyButton16.Name = "KeyButton16"
        Me.KeyButton16.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton16.TabIndex = 12
        Me.KeyButton16.Text = "0"
        Me.KeyButton16.UseVisualStyleBackColor = False
        '
        'KeyButton17
        '
        Me.KeyButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton17.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton17.Location = New System.Drawing.Point(183, 60)
        Me.KeyButton17.Name = "KeyButton17"
        Me.KeyButton17.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton17.TabIndex = 11
        Me.KeyButton17.Text = ResourceStrings.GetString(-1101553928)
        Me.KeyButton17.UseVisualStyleBackColor = False
        '
        'KeyButton18
        '
        Me.KeyButton18.BackColor = System.Drawing.Color.Silver
        Me.KeyButton18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton18.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton18.Location = New System.Drawing.Point(123, 60)
        Me.KeyButton18.Name = "KeyButton18"
        Me.KeyButton18.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton18.TabIndex = 10
        Me.KeyButton18.Text = ResourceStrings.GetString(-1101545765)
        Me.KeyButton18.UseVisualStyleBackColor = False
        '
        'KeyButton19
        '
        Me.KeyButton19.BackColor = System.Drawing.Color.Silver
        Me.KeyButton19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton19.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton19.Location = New System.Drawing.Point(63, 60)
        Me.KeyButton19.Name = "KeyButton19"
        Me.KeyButton19.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton19.TabIndex = 9
        Me.KeyButton19.Text = ":"
        Me.KeyButton19.UseVisualStyleBackColor = False
        '
        'KeyButton20
        '
        Me.KeyButton20.BackColor = System.Drawing.Color.Silver
        Me.KeyButton20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton20.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton20.Location = New System.Drawing.Point(3, 60)
        Me.KeyButton20.Name = "KeyButton20"
        Me.KeyButton20.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton20.TabIndex = 8
        Me.KeyButton20.Text = ResourceStrings.GetString(-1101554115)
        Me.KeyButton20.UseVisualStyleBackColor = False
        '
        'KeyButton9
        '
        Me.KeyButton9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton9.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton9.Location = New System.Drawing.Point(423, 0)
        Me.KeyButton9.Name = "KeyButton9"
        Me.KeyButton9.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton9.TabIndex = 7
        Me.KeyButton9.Text = ResourceStrings.GetString(-1101552695)
        Me.KeyButton9.UseVisualStyleBackColor = False
        '
        'KeyButton10
        '
        Me.KeyButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton10.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton10.Location = New System.Drawing.Point(363, 0)
        Me.KeyButton10.Name = "KeyButton10"
        Me.KeyButton10.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton10.TabIndex = 6
        Me.KeyButton10.Text = ResourceStrings.GetString(-1101552703)
        Me.KeyButton10.UseVisualStyleBackColor = False
        '
        'KeyButton11
        '
        Me.KeyButton11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton11.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton11.Location = New System.Drawing.Point(303, 0)
        Me.KeyButton11.Name = "KeyButton11"
        Me.KeyButton11.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton11.TabIndex = 5
        Me.KeyButton11.Text = ResourceStrings.GetString(-1101554071)
        Me.KeyButton11.UseVisualStyleBackColor = False
        '
        'KeyButton12
        '
        Me.KeyButton12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton12.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton12.Location = New System.Drawing.Point(243, 0)
        Me.KeyButton12.Name = "KeyButton12"
        Me.KeyButton12.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton12.TabIndex = 4
        Me.KeyButton12.Text = ResourceStrings.GetString(-1101554112)
        Me.KeyButton12.UseVisualStyleBackColor = False
        '
        'KeyButton8
        '
        Me.KeyButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton8.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton8.Location = New System.Drawing.Point(183, 0)
        Me.KeyButton8.Name = "KeyButton8"
        Me.KeyButton8.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton8.TabIndex = 3
        Me.KeyButton8.Text = ResourceStrings.GetString(-1101554086)
        Me.KeyButton8.UseVisualStyleBackColor = False
        '
        'KeyButton7
        '
        Me.KeyButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton7.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton7.Location = New System.Drawing.Point(123, 0)
        Me.KeyButton7.Name = "KeyButton7"
        Me.KeyButton7.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton7.TabIndex = 2
        Me.KeyButton7.Text = ResourceStrings.GetString(-1101552649)
        Me.KeyButton7.UseVisualStyleBackColor = False
        '
        'KeyButton6
        '
        Me.KeyButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton6.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton6.Location = New System.Drawing.Point(63, 0)
        Me.KeyButton6.Name = "KeyButton6"
        Me.KeyButton6.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton6.TabIndex = 1
        Me.KeyButton6.Text = ResourceStrings.GetString(-1101557370)
        Me.KeyButton6.UseVisualStyleBackColor = False
        '
        'KeyButton5
        '
        Me.KeyButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KeyButton5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.KeyButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KeyButton5.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.KeyButton5.Location = New System.Drawing.Point(3, 0)
        Me.KeyButton5.Name = "KeyButton5"
        Me.KeyButton5.Size = New System.Drawing.Size(54, 54)
        Me.KeyButton5.TabIndex = 0
        Me.KeyButton5.Text = ResourceStrings.GetString(-1101554393)
        Me.KeyButton5.UseVisualStyleBackColor = False
        '
        'KeyHostPanel
        '
        Me.KeyHostPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.KeyHostPanel.Location = New System.Drawing.Point(0, 4)
        Me.KeyHostPanel.Name = "KeyHostPanel"
        Me.KeyHostPanel.Size = New System.Drawing.Size(788, 260)
        Me.KeyHostPanel.TabIndex = 64
        '
        'AccentPanel
        '
        Me.AccentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.AccentPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AccentPanel.Location = New System.Drawing.Point(0, 0)
        Me.AccentPanel.Name = "AccentPanel"
        Me.AccentPanel.Size = New System.Drawing.Size(788, 4)
        Me.AccentPanel.TabIndex = 67
        '
        'ProgressOverlay
        '
        Me.ProgressOverlay.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressOverlay.Location = New System.Drawing.Point(0, 512)
        Me.ProgressOverlay.Name = "ProgressOverlay"
        Me.ProgressOverlay.SetConfirmVisible(True)
        Me.ProgressOverlay.SetMessageVisible(True)
        Me.ProgressOverlay.SetAutoStartVisible(True)
        Me.ProgressOverlay.Size = New System.Drawing.Size(788, 88)
        Me.ProgressOverlay.TabIndex = 68
        '
        'UnlockTimer
        '
        Me.UnlockTimer.Interval = 1000
        '
        'ActivationPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.InputArea)
        Me.Controls.Add(Me.KeyboardPanel)
        Me.Controls.Add(Me.KeyHostPanel)
        Me.Controls.Add(Me.AccentPanel)
        Me.Controls.Add(Me.ProgressOverlay)
        Me.Name = "ActivationPanel"
        Me.Size = New System.Drawing.Size(788, 600)
        Me.OptionsPanel.ResumeLayout(False)
        Me.OptionsPanel.PerformLayout()
        Me.BottomPanel.ResumeLayout(False)
        Me.MessagePanel.ResumeLayout(False)
        Me.InputArea.ResumeLayout(False)
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.OptionsBarPanel.ResumeLayout(False)
        Me.KeyboardPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents ActivateButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents MessagePanel As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents SideLabel As System.Windows.Forms.Label
    Friend WithEvents CountdownTimer As System.Windows.Forms.Timer
    Friend WithEvents InputArea As System.Windows.Forms.Panel
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents BackspaceButton As System.Windows.Forms.Button
    Friend WithEvents KeyButton52 As System.Windows.Forms.Button
    Friend WithEvents KeyButton37 As System.Windows.Forms.Button
    Friend WithEvents KeyButton38 As System.Windows.Forms.Button
    Friend WithEvents KeyButton39 As System.Windows.Forms.Button
    Friend WithEvents KeyButton40 As System.Windows.Forms.Button
    Friend WithEvents KeyButton41 As System.Windows.Forms.Button
    Friend WithEvents KeyButton42 As System.Windows.Forms.Button
    Friend WithEvents KeyButton43 As System.Windows.Forms.Button
    Friend WithEvents KeyButton44 As System.Windows.Forms.Button
    Friend WithEvents KeyButton29 As System.Windows.Forms.Button
    Friend WithEvents KeyButton30 As System.Windows.Forms.Button
    Friend WithEvents KeyButton31 As System.Windows.Forms.Button
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents KeyboardPanel As System.Windows.Forms.Panel
    Friend WithEvents KeyButton32 As System.Windows.Forms.Button
    Friend WithEvents KeyButton33 As System.Windows.Forms.Button
    Friend WithEvents KeyButton34 As System.Windows.Forms.Button
    Friend WithEvents KeyButton35 As System.Windows.Forms.Button
    Friend WithEvents KeyButton36 As System.Windows.Forms.Button
    Friend WithEvents KeyButton21 As System.Windows.Forms.Button
    Friend WithEvents KeyButton22 As System.Windows.Forms.Button
    Friend WithEvents KeyButton23 As System.Windows.Forms.Button
    Friend WithEvents KeyButton24 As System.Windows.Forms.Button
    Friend WithEvents KeyButton25 As System.Windows.Forms.Button
    Friend WithEvents KeyButton26 As System.Windows.Forms.Button
    Friend WithEvents KeyButton27 As System.Windows.Forms.Button
    Friend WithEvents KeyButton28 As System.Windows.Forms.Button
    Friend WithEvents KeyButton13 As System.Windows.Forms.Button
    Friend WithEvents KeyButton14 As System.Windows.Forms.Button
    Friend WithEvents KeyButton15 As System.Windows.Forms.Button
    Friend WithEvents KeyButton16 As System.Windows.Forms.Button
    Friend WithEvents KeyButton17 As System.Windows.Forms.Button
    Friend WithEvents KeyButton18 As System.Windows.Forms.Button
    Friend WithEvents KeyButton19 As System.Windows.Forms.Button
    Friend WithEvents KeyButton20 As System.Windows.Forms.Button
    Friend WithEvents KeyButton9 As System.Windows.Forms.Button
    Friend WithEvents KeyButton10 As System.Windows.Forms.Button
    Friend WithEvents KeyButton11 As System.Windows.Forms.Button
    Friend WithEvents KeyButton12 As System.Windows.Forms.Button
    Friend WithEvents KeyButton8 As System.Windows.Forms.Button
    Friend WithEvents KeyButton7 As System.Windows.Forms.Button
    Friend WithEvents KeyButton6 As System.Windows.Forms.Button
    Friend WithEvents KeyButton5 As System.Windows.Forms.Button
    Friend WithEvents KeyHostPanel As System.Windows.Forms.Panel
    Friend WithEvents MailWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents AccentPanel As System.Windows.Forms.Panel
    Friend WithEvents ProgressOverlay As TitleBarControl
    Friend WithEvents DataLoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionsBarPanel As System.Windows.Forms.Panel
    Friend WithEvents UnlockTimer As System.Windows.Forms.Timer

End Class
