<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm2))
        Me.RightBorderPanel = New System.Windows.Forms.Panel()
        Me.LeftBorderPanel = New System.Windows.Forms.Panel()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.ScenePanel = New NetworkInfoView()
        Me.FootnoteLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'RightBorderPanel
        '
        Me.RightBorderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.RightBorderPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightBorderPanel.Location = New System.Drawing.Point(651, 0)
        Me.RightBorderPanel.Name = "z"
        Me.RightBorderPanel.Size = New System.Drawing.Size(4, 594)
        Me.RightBorderPanel.TabIndex = 125
        '
        'LeftBorderPanel
        '
        Me.LeftBorderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.LeftBorderPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftBorderPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftBorderPanel.Name = "x"
        Me.LeftBorderPanel.Size = New System.Drawing.Size(4, 594)
        Me.LeftBorderPanel.TabIndex = 124
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.Transparent
        Me.NameLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.NameLabel.ForeColor = System.Drawing.Color.White
        Me.NameLabel.Location = New System.Drawing.Point(253, 144)
        Me.NameLabel.Name = "Label5"
        Me.NameLabel.Size = New System.Drawing.Size(348, 20)
        Me.NameLabel.TabIndex = 147
        Me.NameLabel.Text = "Simplicity, Privacy, Security, Safety and Transparency. :)"
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubtitleLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.White
        Me.SubtitleLabel.Location = New System.Drawing.Point(253, 113)
        Me.SubtitleLabel.Name = "Label3"
        Me.SubtitleLabel.Size = New System.Drawing.Size(309, 20)
        Me.SubtitleLabel.TabIndex = 146
        Me.SubtitleLabel.Text = "GallebexSystem Made it for wider audits"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TitleLabel.Location = New System.Drawing.Point(253, 24)
        Me.TitleLabel.Name = "Label4"
        Me.TitleLabel.Size = New System.Drawing.Size(222, 20)
        Me.TitleLabel.TabIndex = 145
        Me.TitleLabel.Text = "Version: 1.0.0"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.White
        Me.DescriptionLabel.Location = New System.Drawing.Point(253, 83)
        Me.DescriptionLabel.Name = "Label2"
        Me.DescriptionLabel.Size = New System.Drawing.Size(256, 20)
        Me.DescriptionLabel.TabIndex = 144
        Me.DescriptionLabel.Text = "Arabic Scope (translator@mail.example)"
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeadingLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.HeadingLabel.ForeColor = System.Drawing.Color.White
        Me.HeadingLabel.Location = New System.Drawing.Point(253, 52)
        Me.HeadingLabel.Name = "Label1"
        Me.HeadingLabel.Size = New System.Drawing.Size(185, 20)
        Me.HeadingLabel.TabIndex = 143
        Me.HeadingLabel.Text = "Jordan Blake"
        '
        'ScenePanel
        '
        Me.ScenePanel.BackColor = System.Drawing.Color.Transparent
        Me.ScenePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScenePanel.Location = New System.Drawing.Point(4, 0)
        Me.ScenePanel.Name = "a"
        Me.ScenePanel.Size = New System.Drawing.Size(647, 594)
        Me.ScenePanel.TabIndex = 0
        '
        'FootnoteLabel
        '
        Me.FootnoteLabel.AutoSize = True
        Me.FootnoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.FootnoteLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.FootnoteLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FootnoteLabel.Location = New System.Drawing.Point(40, 160)
        Me.FootnoteLabel.Name = "Label6"
        Me.FootnoteLabel.Size = New System.Drawing.Size(172, 20)
        Me.FootnoteLabel.TabIndex = 148
        Me.FootnoteLabel.Text = "GallebexSystem Finder:"
        '
        'MainForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = ImageResources.GetBitmap4()
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(655, 594)
        Me.Controls.Add(Me.FootnoteLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.ScenePanel)
        Me.Controls.Add(Me.RightBorderPanel)
        Me.Controls.Add(Me.LeftBorderPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "z12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ScenePanel As NetworkInfoView
    Friend WithEvents RightBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents LeftBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents FootnoteLabel As System.Windows.Forms.Label
End Class
