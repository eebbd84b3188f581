<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TitleBarControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TitleBarControl))
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.MessageButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.LogoPicture = New System.Windows.Forms.PictureBox()
        Me.AutoStartCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 84)
        Me.BottomPanel.Name = "Panel9"
        Me.BottomPanel.Size = New System.Drawing.Size(833, 4)
        Me.BottomPanel.TabIndex = 73
        '
        'MessageButton
        '
        Me.MessageButton.BackColor = System.Drawing.Color.Transparent
        Me.MessageButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessageButton.FlatAppearance.BorderSize = 0
        Me.MessageButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MessageButton.Font = New System.Drawing.Font("Estrangelo Edessa", 14.0!)
        Me.MessageButton.ForeColor = System.Drawing.Color.Black
        Me.MessageButton.Location = New System.Drawing.Point(220, 4)
        Me.MessageButton.Name = "Button3"
        Me.MessageButton.Size = New System.Drawing.Size(493, 80)
        Me.MessageButton.TabIndex = 0
        Me.MessageButton.Text = "Sort Stock Order"
        Me.MessageButton.UseVisualStyleBackColor = False
        '
        'ConfirmButton
        '
        Me.ConfirmButton.BackColor = System.Drawing.Color.Transparent
        Me.ConfirmButton.Dock = System.Windows.Forms.DockStyle.Left
        Me.ConfirmButton.FlatAppearance.BorderSize = 0
        Me.ConfirmButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConfirmButton.Font = New System.Drawing.Font("Estrangelo Edessa", 14.0!)
        Me.ConfirmButton.ForeColor = System.Drawing.Color.Black
        Me.ConfirmButton.Location = New System.Drawing.Point(100, 4)
        Me.ConfirmButton.Name = "Button4"
        Me.ConfirmButton.Size = New System.Drawing.Size(120, 80)
        Me.ConfirmButton.TabIndex = 71
        Me.ConfirmButton.Text = "Stop "
        Me.ConfirmButton.UseVisualStyleBackColor = False
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.ExitButton.FlatAppearance.BorderSize = 0
        Me.ExitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitButton.Font = New System.Drawing.Font("Estrangelo Edessa", 14.0!)
        Me.ExitButton.ForeColor = System.Drawing.Color.Black
        Me.ExitButton.Location = New System.Drawing.Point(713, 4)
        Me.ExitButton.Name = "Button1"
        Me.ExitButton.Size = New System.Drawing.Size(120, 80)
        Me.ExitButton.TabIndex = 69
        Me.ExitButton.Text = "Close"
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "Panel4"
        Me.TopPanel.Size = New System.Drawing.Size(833, 4)
        Me.TopPanel.TabIndex = 72
        '
        'LogoPicture
        '
        Me.LogoPicture.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(13, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.LogoPicture.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.LogoPicture.Location = New System.Drawing.Point(289, 15)
        Me.LogoPicture.Name = "PictureBox2"
        Me.LogoPicture.Size = New System.Drawing.Size(203, 63)
        Me.LogoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPicture.TabIndex = 74
        Me.LogoPicture.TabStop = False
        Me.LogoPicture.Visible = False
        '
        'AutoStartCheckBox
        '
        Me.AutoStartCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.AutoStartCheckBox.Checked = True
        Me.AutoStartCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoStartCheckBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.AutoStartCheckBox.FlatAppearance.BorderSize = 0
        Me.AutoStartCheckBox.Font = New System.Drawing.Font("Estrangelo Edessa", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoStartCheckBox.ForeColor = System.Drawing.Color.Black
        Me.AutoStartCheckBox.Location = New System.Drawing.Point(0, 4)
        Me.AutoStartCheckBox.Name = "CheckBox2"
        Me.AutoStartCheckBox.Size = New System.Drawing.Size(100, 80)
        Me.AutoStartCheckBox.TabIndex = 75
        Me.AutoStartCheckBox.Text = "AutoAlloc"
        Me.AutoStartCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoStartCheckBox.UseVisualStyleBackColor = False
        '
        'TitleBarControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LogoPicture)
        Me.Controls.Add(Me.MessageButton)
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.AutoStartCheckBox)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.BottomPanel)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "dsParent"
        Me.Size = New System.Drawing.Size(833, 88)
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents MessageButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents AutoStartCheckBox As System.Windows.Forms.CheckBox

End Class
