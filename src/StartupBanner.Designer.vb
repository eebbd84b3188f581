<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupBanner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartupBanner))
        Me.RightEdgePanel = New System.Windows.Forms.Panel()
        Me.LeftEdgePanel = New System.Windows.Forms.Panel()
        Me.PrimaryDetailLabel = New System.Windows.Forms.Label()
        Me.SecondaryDetailLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ThirdDetailLabel = New System.Windows.Forms.Label()
        Me.FourthDetailLabel = New System.Windows.Forms.Label()
        Me.BannerView = New MacGuardView()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RightEdgePanel
        '
        Me.RightEdgePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.RightEdgePanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightEdgePanel.Location = New System.Drawing.Point(797, 0)
        Me.RightEdgePanel.Name = "Panel1"
        Me.RightEdgePanel.Size = New System.Drawing.Size(4, 600)
        Me.RightEdgePanel.TabIndex = 125
        '
        'LeftEdgePanel
        '
        Me.LeftEdgePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.LeftEdgePanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftEdgePanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftEdgePanel.Name = "Panel4"
        Me.LeftEdgePanel.Size = New System.Drawing.Size(4, 600)
        Me.LeftEdgePanel.TabIndex = 124
        '
        'PrimaryDetailLabel
        '
        Me.PrimaryDetailLabel.AutoSize = True
        Me.PrimaryDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.PrimaryDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.PrimaryDetailLabel.ForeColor = System.Drawing.Color.White
        Me.PrimaryDetailLabel.Location = New System.Drawing.Point(312, 115)
        Me.PrimaryDetailLabel.Name = "Label5"
        Me.PrimaryDetailLabel.Size = New System.Drawing.Size(391, 20)
        Me.PrimaryDetailLabel.TabIndex = 152
        Me.PrimaryDetailLabel.Text = "Practically all grammar work has been completed."
        '
        'SecondaryDetailLabel
        '
        Me.SecondaryDetailLabel.AutoSize = True
        Me.SecondaryDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondaryDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.SecondaryDetailLabel.ForeColor = System.Drawing.Color.White
        Me.SecondaryDetailLabel.Location = New System.Drawing.Point(312, 149)
        Me.SecondaryDetailLabel.Name = "Label3"
        Me.SecondaryDetailLabel.Size = New System.Drawing.Size(161, 20)
        Me.SecondaryDetailLabel.TabIndex = 151
        Me.SecondaryDetailLabel.Text = "-Writing Tutor Tool"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TitleLabel.Location = New System.Drawing.Point(312, 20)
        Me.TitleLabel.Name = "Label4"
        Me.TitleLabel.Size = New System.Drawing.Size(230, 20)
        Me.TitleLabel.TabIndex = 150
        Me.TitleLabel.Text = """6.0 Version Changes"":"
        '
        'ThirdDetailLabel
        '
        Me.ThirdDetailLabel.AutoSize = True
        Me.ThirdDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.ThirdDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.ThirdDetailLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdDetailLabel.Location = New System.Drawing.Point(312, 79)
        Me.ThirdDetailLabel.Name = "Label2"
        Me.ThirdDetailLabel.Size = New System.Drawing.Size(245, 20)
        Me.ThirdDetailLabel.TabIndex = 149
        Me.ThirdDetailLabel.Text = "-Codec Updated for High Quality"
        '
        'FourthDetailLabel
        '
        Me.FourthDetailLabel.AutoSize = True
        Me.FourthDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.FourthDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.FourthDetailLabel.ForeColor = System.Drawing.Color.White
        Me.FourthDetailLabel.Location = New System.Drawing.Point(312, 48)
        Me.FourthDetailLabel.Name = "Label1"
        Me.FourthDetailLabel.Size = New System.Drawing.Size(220, 20)
        Me.FourthDetailLabel.TabIndex = 148
        Me.FourthDetailLabel.Text = "-Vocabulary Tool Added"
        '
        'BannerView
        '
        Me.BannerView.BackColor = System.Drawing.Color.Transparent
        Me.BannerView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BannerView.Location = New System.Drawing.Point(4, 0)
        Me.BannerView.Name = "U51"
        Me.BannerView.Size = New System.Drawing.Size(793, 600)
        Me.BannerView.TabIndex = 0
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.BackColor = System.Drawing.Color.Transparent
        Me.FooterLabel.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.FooterLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FooterLabel.Location = New System.Drawing.Point(60, 160)
        Me.FooterLabel.Name = "Label6"
        Me.FooterLabel.Size = New System.Drawing.Size(172, 20)
        Me.FooterLabel.TabIndex = 153
        Me.FooterLabel.Text = "News/Announcements"
        '
        'StartupBanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = ImageResources.GetBitmap9()
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(801, 600)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.PrimaryDetailLabel)
        Me.Controls.Add(Me.SecondaryDetailLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ThirdDetailLabel)
        Me.Controls.Add(Me.FourthDetailLabel)
        Me.Controls.Add(Me.BannerView)
        Me.Controls.Add(Me.RightEdgePanel)
        Me.Controls.Add(Me.LeftEdgePanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StartupBanner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Velmira Tutor Software/Quandel Tutor Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BannerView As MacGuardView
    Friend WithEvents RightEdgePanel As Panel
    Friend WithEvents LeftEdgePanel As Panel
    Friend WithEvents PrimaryDetailLabel As Label
    Friend WithEvents SecondaryDetailLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ThirdDetailLabel As Label
    Friend WithEvents FourthDetailLabel As Label
    Friend WithEvents FooterLabel As Label
End Class
