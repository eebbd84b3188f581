<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm3))
        Me.RightBorder = New System.Windows.Forms.Panel()
        Me.LeftBorder = New System.Windows.Forms.Panel()
        Me.SecondDetailLabel = New System.Windows.Forms.Label()
        Me.FirstDetailLabel = New System.Windows.Forms.Label()
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.ThirdDetailLabel = New System.Windows.Forms.Label()
        Me.ContentPanel = New Machines.MainView2()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RightBorder
        '
        Me.RightBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.RightBorder.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightBorder.Location = New System.Drawing.Point(596, 0)
        Me.RightBorder.Name = "RightBorder"
        Me.RightBorder.Size = New System.Drawing.Size(4, 600)
        Me.RightBorder.TabIndex = 125
        '
        'LeftBorder
        '
        Me.LeftBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.LeftBorder.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftBorder.Location = New System.Drawing.Point(0, 0)
        Me.LeftBorder.Name = "LeftBorder"
        Me.LeftBorder.Size = New System.Drawing.Size(4, 600)
        Me.LeftBorder.TabIndex = 124
        '
        'SecondDetailLabel
        '
        Me.SecondDetailLabel.AutoSize = True
        Me.SecondDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondDetailLabel.Font = New System.Drawing.Font("Vrinda", 12.0!)
        Me.SecondDetailLabel.ForeColor = System.Drawing.Color.White
        Me.SecondDetailLabel.Location = New System.Drawing.Point(260, 96)
        Me.SecondDetailLabel.Name = "SecondDetailLabel"
        Me.SecondDetailLabel.Size = New System.Drawing.Size(142, 20)
        Me.SecondDetailLabel.TabIndex = 133
        Me.SecondDetailLabel.Text = "Rural Healthcare SMS"
        '
        'FirstDetailLabel
        '
        Me.FirstDetailLabel.AutoSize = True
        Me.FirstDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstDetailLabel.Font = New System.Drawing.Font("Vrinda", 12.0!)
        Me.FirstDetailLabel.ForeColor = System.Drawing.Color.White
        Me.FirstDetailLabel.Location = New System.Drawing.Point(260, 63)
        Me.FirstDetailLabel.Name = "FirstDetailLabel"
        Me.FirstDetailLabel.Size = New System.Drawing.Size(303, 20)
        Me.FirstDetailLabel.TabIndex = 132
        Me.FirstDetailLabel.Text = "is Description of SMS Based Telemedecine System"
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeadingLabel.Font = New System.Drawing.Font("Vrinda", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.HeadingLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HeadingLabel.Location = New System.Drawing.Point(260, 27)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(188, 20)
        Me.HeadingLabel.TabIndex = 136
        Me.HeadingLabel.Text = "M.Tech Capstone Project"
        '
        'ThirdDetailLabel
        '
        Me.ThirdDetailLabel.AutoSize = True
        Me.ThirdDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.ThirdDetailLabel.Font = New System.Drawing.Font("Vrinda", 12.0!)
        Me.ThirdDetailLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdDetailLabel.Location = New System.Drawing.Point(260, 129)
        Me.ThirdDetailLabel.Name = "ThirdDetailLabel"
        Me.ThirdDetailLabel.Size = New System.Drawing.Size(211, 20)
        Me.ThirdDetailLabel.TabIndex = 137
        Me.ThirdDetailLabel.Text = "Cylanex College of Technology"
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(4, 0)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(592, 600)
        Me.ContentPanel.TabIndex = 0
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.BackColor = System.Drawing.Color.Transparent
        Me.FooterLabel.Font = New System.Drawing.Font("Vrinda", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.FooterLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FooterLabel.Location = New System.Drawing.Point(46, 159)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(172, 20)
        Me.FooterLabel.TabIndex = 138
        Me.FooterLabel.Text = "Developed By :"
        '
        'MainForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(ImageResources.GetBitmap5(), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(600, 600)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.ThirdDetailLabel)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.SecondDetailLabel)
        Me.Controls.Add(Me.FirstDetailLabel)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.RightBorder)
        Me.Controls.Add(Me.LeftBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentPanel As Machines.MainView2
    Friend WithEvents RightBorder As System.Windows.Forms.Panel
    Friend WithEvents LeftBorder As System.Windows.Forms.Panel
    Friend WithEvents SecondDetailLabel As System.Windows.Forms.Label
    Friend WithEvents FirstDetailLabel As System.Windows.Forms.Label
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdDetailLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
End Class
