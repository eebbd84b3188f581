<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetworkInfoView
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
        Me.InterfaceList = New System.Windows.Forms.ListView()
        Me.InterfaceComboBox = New System.Windows.Forms.ComboBox()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.ActionPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ListPanel = New System.Windows.Forms.Panel()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.DetailLabel = New System.Windows.Forms.Label()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.FooterBar = New TitleBarControl()
        Me.ActionPanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InterfaceList
        '
        Me.InterfaceList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InterfaceList.Dock = System.Windows.Forms.DockStyle.Top
        Me.InterfaceList.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.InterfaceList.HideSelection = False
        Me.InterfaceList.Location = New System.Drawing.Point(0, 245)
        Me.InterfaceList.Name = "InterfaceList"
        Me.InterfaceList.Size = New System.Drawing.Size(800, 138)
        Me.InterfaceList.TabIndex = 46
        Me.InterfaceList.UseCompatibleStateImageBehavior = False
        Me.InterfaceList.View = System.Windows.Forms.View.List
        '
        'InterfaceComboBox
        '
        Me.InterfaceComboBox.DisplayMember = "Description"
        Me.InterfaceComboBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.InterfaceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InterfaceComboBox.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterfaceComboBox.FormattingEnabled = True
        Me.InterfaceComboBox.Location = New System.Drawing.Point(160, 23)
        Me.InterfaceComboBox.Name = "InterfaceComboBox"
        Me.InterfaceComboBox.Size = New System.Drawing.Size(640, 28)
        Me.InterfaceComboBox.TabIndex = 48
        Me.InterfaceComboBox.ValueMember = "PhysicalAddress"
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CaptionLabel.Location = New System.Drawing.Point(0, 499)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(0, 13)
        Me.CaptionLabel.TabIndex = 49
        Me.CaptionLabel.Visible = False
        '
        'ActionPanel
        '
        Me.ActionPanel.Controls.Add(Me.TitleLabel)
        Me.ActionPanel.Controls.Add(Me.RefreshButton)
        Me.ActionPanel.Controls.Add(Me.CloseButton)
        Me.ActionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ActionPanel.Location = New System.Drawing.Point(0, 0)
        Me.ActionPanel.Name = "ActionPanel"
        Me.ActionPanel.Size = New System.Drawing.Size(800, 36)
        Me.ActionPanel.TabIndex = 47
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(240, 36)
        Me.TitleLabel.TabIndex = 48
        Me.TitleLabel.Text = "Add MCS "
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefreshButton
        '
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.RefreshButton.FlatAppearance.BorderSize = 0
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshButton.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.RefreshButton.ForeColor = System.Drawing.Color.Black
        Me.RefreshButton.Location = New System.Drawing.Point(560, 0)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(120, 36)
        Me.RefreshButton.TabIndex = 20
        Me.RefreshButton.Text = "Cancel"
        Me.RefreshButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.CloseButton.ForeColor = System.Drawing.Color.Black
        Me.CloseButton.Location = New System.Drawing.Point(680, 0)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(120, 36)
        Me.CloseButton.TabIndex = 19
        Me.CloseButton.Text = "Add MCS"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'ListPanel
        '
        Me.ListPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListPanel.Location = New System.Drawing.Point(0, 4)
        Me.ListPanel.Name = "ListPanel"
        Me.ListPanel.Size = New System.Drawing.Size(800, 241)
        Me.ListPanel.TabIndex = 52
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FooterPanel.Location = New System.Drawing.Point(0, 0)
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Size = New System.Drawing.Size(800, 4)
        Me.FooterPanel.TabIndex = 57
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.Red
        Me.TopPanel.Controls.Add(Me.DetailLabel)
        Me.TopPanel.Controls.Add(Me.InterfaceComboBox)
        Me.TopPanel.Controls.Add(Me.InfoLabel)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TopPanel.Location = New System.Drawing.Point(0, 39)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(800, 51)
        Me.TopPanel.TabIndex = 60
        '
        'DetailLabel
        '
        Me.DetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DetailLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DetailLabel.ForeColor = System.Drawing.Color.White
        Me.DetailLabel.Location = New System.Drawing.Point(160, 0)
        Me.DetailLabel.Name = "DetailLabel"
        Me.DetailLabel.Size = New System.Drawing.Size(640, 19)
        Me.DetailLabel.TabIndex = 50
        Me.DetailLabel.Text = "Select warehouse for your MCS "
        Me.DetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InfoLabel
        '
        Me.InfoLabel.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.InfoLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.InfoLabel.ForeColor = System.Drawing.Color.White
        Me.InfoLabel.Location = New System.Drawing.Point(0, 0)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(160, 51)
        Me.InfoLabel.TabIndex = 49
        Me.InfoLabel.Text = "MCS warehouse:"
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailPanel
        '
        Me.DetailPanel.Controls.Add(Me.ActionPanel)
        Me.DetailPanel.Controls.Add(Me.TopPanel)
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DetailPanel.Location = New System.Drawing.Point(0, 409)
        Me.DetailPanel.Name = "DetailPanel"
        Me.DetailPanel.Size = New System.Drawing.Size(800, 90)
        Me.DetailPanel.TabIndex = 61
        '
        'FooterBar
        '
        Me.FooterBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterBar.ForeColor = System.Drawing.Color.Black
        Me.FooterBar.Location = New System.Drawing.Point(0, 512)
        Me.FooterBar.Name = "FooterBar"
        Me.FooterBar.SetConfirmVisible(True)
        Me.FooterBar.SetMessageVisible(True)
        Me.FooterBar.SetAutoStartVisible(False)
        Me.FooterBar.Size = New System.Drawing.Size(800, 88)
        Me.FooterBar.TabIndex = 59
        '
        'NetworkInfoView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.InterfaceList)
        Me.Controls.Add(Me.DetailPanel)
        Me.Controls.Add(Me.ListPanel)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.FooterBar)
        Me.Name = "NetworkInfoView"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.ActionPanel.ResumeLayout(False)
        Me.TopPanel.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InterfaceList As System.Windows.Forms.ListView
    Friend WithEvents InterfaceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ActionPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterBar As TitleBarControl
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailLabel As System.Windows.Forms.Label

End Class
