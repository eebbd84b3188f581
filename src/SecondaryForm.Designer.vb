<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecondaryForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SecondaryForm))
        Me.RightBorder = New System.Windows.Forms.Panel()
        Me.LeftBorder = New System.Windows.Forms.Panel()
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.ThirdDetailLabel = New System.Windows.Forms.Label()
        Me.SecondDetailLabel = New System.Windows.Forms.Label()
        Me.FirstDetailLabel = New System.Windows.Forms.Label()
        Me.ContentView = New Machines.DataPanel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RightBorder
        '
        Me.RightBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.RightBorder.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightBorder.Location = New System.Drawing.Point(842, 0)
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
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeadingLabel.Font = New System.Drawing.Font("Vrinda", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.HeadingLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HeadingLabel.Location = New System.Drawing.Point(312, 13)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(309, 20)
        Me.HeadingLabel.TabIndex = 135
        Me.HeadingLabel.Text = "EMS- Emergency Medical Services"
        '
        'ThirdDetailLabel
        '
        Me.ThirdDetailLabel.AutoSize = True
        Me.ThirdDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.ThirdDetailLabel.Font = New System.Drawing.Font("Vrinda", 12.0!)
        Me.ThirdDetailLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdDetailLabel.Location = New System.Drawing.Point(312, 116)
        Me.ThirdDetailLabel.Name = "ThirdDetailLabel"
        Me.ThirdDetailLabel.Size = New System.Drawing.Size(260, 20)
        Me.ThirdDetailLabel.TabIndex = 134
        Me.ThirdDetailLabel.Text = "Cylanex Group of Medical Institutions"
        '
        'SecondDetailLabel
        '
        Me.SecondDetailLabel.AutoSize = True
        Me.SecondDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondDetailLabel.Font = New System.Drawing.Font("Vrinda", 12.0!)
        Me.SecondDetailLabel.ForeColor = System.Drawing.Color.White
        Me.SecondDetailLabel.Location = New System.Drawing.Point(312, 81)
        Me.SecondDetailLabel.Name = "SecondDetailLabel"
        Me.SecondDetailLabel.Size = New System.Drawing.Size(212, 20)
        Me.SecondDetailLabel.TabIndex = 133
        Me.SecondDetailLabel.Text = "Hospital Management Software"
        '
        'FirstDetailLabel
        '
        Me.FirstDetailLabel.AutoSize = True
        Me.FirstDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstDetailLabel.Font = New System.Drawing.Font("Vrinda", 12.0!)
        Me.FirstDetailLabel.ForeColor = System.Drawing.Color.White
        Me.FirstDetailLabel.Location = New System.Drawing.Point(312, 48)
        Me.FirstDetailLabel.Name = "FirstDetailLabel"
        Me.FirstDetailLabel.Size = New System.Drawing.Size(363, 20)
        Me.FirstDetailLabel.TabIndex = 132
        Me.FirstDetailLabel.Text = "is Product Suite Design by Cylanex Quademex Software"
        '
        'ContentView
        '
        Me.ContentView.BackColor = System.Drawing.Color.Transparent
        Me.ContentView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentView.Location = New System.Drawing.Point(4, 0)
        Me.ContentView.Name = "ContentView"
        Me.ContentView.Size = New System.Drawing.Size(838, 600)
        Me.ContentView.TabIndex = 0
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.BackColor = System.Drawing.Color.Transparent
        Me.FooterLabel.Font = New System.Drawing.Font("Vrinda", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.FooterLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FooterLabel.Location = New System.Drawing.Point(72, 174)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(172, 20)
        Me.FooterLabel.TabIndex = 138
        Me.FooterLabel.Text = "Developed By :"
        '
        'SecondaryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(ImageResources.GetBitmap3(), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(846, 600)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.ThirdDetailLabel)
        Me.Controls.Add(Me.SecondDetailLabel)
        Me.Controls.Add(Me.FirstDetailLabel)
        Me.Controls.Add(Me.ContentView)
        Me.Controls.Add(Me.RightBorder)
        Me.Controls.Add(Me.LeftBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SecondaryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContentView As Machines.DataPanel
    Friend WithEvents RightBorder As System.Windows.Forms.Panel
    Friend WithEvents LeftBorder As System.Windows.Forms.Panel
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdDetailLabel As System.Windows.Forms.Label
    Friend WithEvents SecondDetailLabel As System.Windows.Forms.Label
    Friend WithEvents FirstDetailLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
End Class
