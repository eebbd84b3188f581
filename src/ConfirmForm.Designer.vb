<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfirmForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfirmForm))
        Me.LeftBorderPanel = New System.Windows.Forms.Panel()
        Me.RightBorderPanel = New System.Windows.Forms.Panel()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.InfoPanel = New TitleBarControl()
        Me.TopBorderPanel = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'LeftBorderPanel
        '
        Me.LeftBorderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.LeftBorderPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftBorderPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftBorderPanel.Name = "x"
        Me.LeftBorderPanel.Size = New System.Drawing.Size(4, 219)
        Me.LeftBorderPanel.TabIndex = 122
        '
        'RightBorderPanel
        '
        Me.RightBorderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.RightBorderPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightBorderPanel.Location = New System.Drawing.Point(529, 0)
        Me.RightBorderPanel.Name = "z"
        Me.RightBorderPanel.Size = New System.Drawing.Size(4, 219)
        Me.RightBorderPanel.TabIndex = 123
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessageLabel.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.MessageLabel.ForeColor = System.Drawing.Color.Black
        Me.MessageLabel.Location = New System.Drawing.Point(4, 4)
        Me.MessageLabel.Name = "Label1"
        Me.MessageLabel.Size = New System.Drawing.Size(525, 127)
        Me.MessageLabel.TabIndex = 125
        Me.MessageLabel.Text = "Label1"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.Transparent
        Me.InfoPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.InfoPanel.ForeColor = System.Drawing.Color.White
        Me.InfoPanel.Location = New System.Drawing.Point(4, 131)
        Me.InfoPanel.Name = "Label1"
        Me.InfoPanel.SetConfirmVisible(True)
        Me.InfoPanel.SetMessageVisible(True)
        Me.InfoPanel.SetAutoStartVisible(False)
        Me.InfoPanel.Size = New System.Drawing.Size(525, 88)
        Me.InfoPanel.TabIndex = 124
        '
        'TopBorderPanel
        '
        Me.TopBorderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.TopBorderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopBorderPanel.Location = New System.Drawing.Point(4, 0)
        Me.TopBorderPanel.Name = "e11"
        Me.TopBorderPanel.Size = New System.Drawing.Size(525, 4)
        Me.TopBorderPanel.TabIndex = 126
        '
        'ConfirmForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightPink
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(533, 219)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.TopBorderPanel)
        Me.Controls.Add(Me.InfoPanel)
        Me.Controls.Add(Me.RightBorderPanel)
        Me.Controls.Add(Me.LeftBorderPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ConfirmForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LeftBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents RightBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents InfoPanel As TitleBarControl
    Friend WithEvents TopBorderPanel As System.Windows.Forms.Panel
End Class
