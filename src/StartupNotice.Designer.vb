<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupNotice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartupNotice))
        Me.LeftEdgePanel = New System.Windows.Forms.Panel()
        Me.RightEdgePanel = New System.Windows.Forms.Panel()
        Me.FirstDetailLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SecondDetailLabel = New System.Windows.Forms.Label()
        Me.ThirdDetailLabel = New System.Windows.Forms.Label()
        Me.FourthDetailLabel = New System.Windows.Forms.Label()
        Me.FifthDetailLabel = New System.Windows.Forms.Label()
        Me.NoticeView = New ActivationPanel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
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
        'RightEdgePanel
        '
        Me.RightEdgePanel.BackColor = System.Drawing.Color.Black
        Me.RightEdgePanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightEdgePanel.Location = New System.Drawing.Point(796, 0)
        Me.RightEdgePanel.Name = "Panel6"
        Me.RightEdgePanel.Size = New System.Drawing.Size(4, 600)
        Me.RightEdgePanel.TabIndex = 126
        '
        'FirstDetailLabel
        '
        Me.FirstDetailLabel.AutoSize = True
        Me.FirstDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.FirstDetailLabel.ForeColor = System.Drawing.Color.White
        Me.FirstDetailLabel.Location = New System.Drawing.Point(331, 108)
        Me.FirstDetailLabel.Name = "Label3"
        Me.FirstDetailLabel.Size = New System.Drawing.Size(161, 20)
        Me.FirstDetailLabel.TabIndex = 141
        Me.FirstDetailLabel.Text = "-Writing Tutor Tool"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TitleLabel.Location = New System.Drawing.Point(331, 19)
        Me.TitleLabel.Name = "Label4"
        Me.TitleLabel.Size = New System.Drawing.Size(196, 20)
        Me.TitleLabel.TabIndex = 140
        Me.TitleLabel.Text = """5.0 Version Changes:"""
        '
        'SecondDetailLabel
        '
        Me.SecondDetailLabel.AutoSize = True
        Me.SecondDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.SecondDetailLabel.ForeColor = System.Drawing.Color.White
        Me.SecondDetailLabel.Location = New System.Drawing.Point(331, 78)
        Me.SecondDetailLabel.Name = "Label2"
        Me.SecondDetailLabel.Size = New System.Drawing.Size(257, 20)
        Me.SecondDetailLabel.TabIndex = 139
        Me.SecondDetailLabel.Text = "-Added Speakers/Voice Gender"
        '
        'ThirdDetailLabel
        '
        Me.ThirdDetailLabel.AutoSize = True
        Me.ThirdDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.ThirdDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.ThirdDetailLabel.ForeColor = System.Drawing.Color.White
        Me.ThirdDetailLabel.Location = New System.Drawing.Point(331, 47)
        Me.ThirdDetailLabel.Name = "Label1"
        Me.ThirdDetailLabel.Size = New System.Drawing.Size(236, 20)
        Me.ThirdDetailLabel.TabIndex = 138
        Me.ThirdDetailLabel.Text = "-Verb Exercises Improved"
        '
        'FourthDetailLabel
        '
        Me.FourthDetailLabel.AutoSize = True
        Me.FourthDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.FourthDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.FourthDetailLabel.ForeColor = System.Drawing.Color.White
        Me.FourthDetailLabel.Location = New System.Drawing.Point(331, 139)
        Me.FourthDetailLabel.Name = "Label5"
        Me.FourthDetailLabel.Size = New System.Drawing.Size(238, 20)
        Me.FourthDetailLabel.TabIndex = 142
        Me.FourthDetailLabel.Text = "-Noun Exercises Improved"
        '
        'FifthDetailLabel
        '
        Me.FifthDetailLabel.AutoSize = True
        Me.FifthDetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.FifthDetailLabel.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.FifthDetailLabel.ForeColor = System.Drawing.Color.White
        Me.FifthDetailLabel.Location = New System.Drawing.Point(331, 169)
        Me.FifthDetailLabel.Name = "Label6"
        Me.FifthDetailLabel.Size = New System.Drawing.Size(82, 20)
        Me.FifthDetailLabel.TabIndex = 143
        Me.FifthDetailLabel.Text = "-Bug Fixing"
        '
        'NoticeView
        '
        Me.NoticeView.BackColor = System.Drawing.Color.Transparent
        Me.NoticeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoticeView.Location = New System.Drawing.Point(4, 0)
        Me.NoticeView.Name = "U91"
        Me.NoticeView.Size = New System.Drawing.Size(796, 600)
        Me.NoticeView.TabIndex = 0
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.BackColor = System.Drawing.Color.Transparent
        Me.FooterLabel.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.FooterLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FooterLabel.Location = New System.Drawing.Point(81, 169)
        Me.FooterLabel.Name = "Label7"
        Me.FooterLabel.Size = New System.Drawing.Size(172, 20)
        Me.FooterLabel.TabIndex = 149
        Me.FooterLabel.Text = "News/Announcements"
        '
        'StartupNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = ImageResources.GetBitmap8()
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.FifthDetailLabel)
        Me.Controls.Add(Me.FourthDetailLabel)
        Me.Controls.Add(Me.FirstDetailLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.SecondDetailLabel)
        Me.Controls.Add(Me.ThirdDetailLabel)
        Me.Controls.Add(Me.RightEdgePanel)
        Me.Controls.Add(Me.NoticeView)
        Me.Controls.Add(Me.LeftEdgePanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StartupNotice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Velmira Tutor Software/Quandel Tutor Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoticeView As ActivationPanel
    Friend WithEvents LeftEdgePanel As Panel
    Friend WithEvents RightEdgePanel As Panel
    Friend WithEvents FirstDetailLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents SecondDetailLabel As Label
    Friend WithEvents ThirdDetailLabel As Label
    Friend WithEvents FourthDetailLabel As Label
    Friend WithEvents FifthDetailLabel As Label
    Friend WithEvents FooterLabel As Label
End Class
