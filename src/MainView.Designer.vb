<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainView
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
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
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.FileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.AccentPanel = New System.Windows.Forms.Panel()
        Me.Worker = New System.ComponentModel.BackgroundWorker()
        Me.SettingsBar = New TitleBarControl()
        Me.FooterPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.AutoScroll = True
        Me.MainPanel.BackColor = System.Drawing.Color.Transparent
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 4)
        Me.MainPanel.Name = ResourceStrings.GetString(-1101547075)
        Me.MainPanel.Size = New System.Drawing.Size(559, 485)
        Me.MainPanel.TabIndex = 22
        '
        'FileDialog
        '
        Me.FileDialog.FileName = ResourceStrings.GetString(-1101554877)
        '
        'FooterPanel
        '
        Me.FooterPanel.Controls.Add(Me.HeaderPanel)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 489)
        Me.FooterPanel.Name = ResourceStrings.GetString(-1101554851)
        Me.FooterPanel.Size = New System.Drawing.Size(559, 90)
        Me.FooterPanel.TabIndex = 52
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Name = ResourceStrings.GetString(-1101546419)
        Me.HeaderPanel.Size = New System.Drawing.Size(559, 60)
        Me.HeaderPanel.TabIndex = 47
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(-1101547071), 16.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = ResourceStrings.GetString(-1101547228)
        Me.TitleLabel.Size = New System.Drawing.Size(240, 60)
        Me.TitleLabel.TabIndex = 48
        Me.TitleLabel.Text = ResourceStrings.GetString(-1101555026)
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AccentPanel
        '
        Me.AccentPanel.BackColor = System.Drawing.Color.FromArgb(24, 24, 24)
        Me.AccentPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AccentPanel.Location = New System.Drawing.Point(0, 0)
        Me.AccentPanel.Name = ResourceStrings.GetString(-1101555016)
        Me.AccentPanel.Size = New System.Drawing.Size(559, 4)
        Me.AccentPanel.TabIndex = 57
        '
        'SettingsBar
        '
        Me.SettingsBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SettingsBar.Location = New System.Drawing.Point(0, 579)
        Me.SettingsBar.Name = ResourceStrings.GetString(-1101546426)
        Me.SettingsBar.SetConfirmVisible(True)
        Me.SettingsBar.SetMessageVisible(False)
        Me.SettingsBar.SetAutoStartVisible(False)
        Me.SettingsBar.Size = New System.Drawing.Size(559, 88)
        Me.SettingsBar.TabIndex = 58
        '
        'MainView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.AccentPanel)
        Me.Controls.Add(Me.SettingsBar)
        Me.Name = ResourceStrings.GetString(-1101555059)
        Me.Size = New System.Drawing.Size(559, 667)
        Me.FooterPanel.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents AccentPanel As System.Windows.Forms.Panel
    Friend WithEvents SettingsBar As TitleBarControl
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
End Class
