<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainView2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainView2))
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.InfoBox = New System.Windows.Forms.RichTextBox()
        Me.EnableCheck = New System.Windows.Forms.CheckBox()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ImagePreview = New System.Windows.Forms.PictureBox()
        Me.AccentPanel = New System.Windows.Forms.Panel()
        Me.ResultView = New TitleBarControl()
        Me.FooterPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.ImagePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'InfoBox
        '
        Me.InfoBox.BackColor = System.Drawing.Color.White
        Me.InfoBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InfoBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.InfoBox.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold)
        Me.InfoBox.ForeColor = System.Drawing.Color.Black
        Me.InfoBox.Location = New System.Drawing.Point(0, 264)
        Me.InfoBox.Name = "RichTextBox1"
        Me.InfoBox.ReadOnly = True
        Me.InfoBox.Size = New System.Drawing.Size(769, 91)
        Me.InfoBox.TabIndex = 21
        Me.InfoBox.Text = ""
        '
        'EnableCheck
        '
        Me.EnableCheck.BackColor = System.Drawing.Color.Transparent
        Me.EnableCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EnableCheck.Checked = True
        Me.EnableCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableCheck.Dock = System.Windows.Forms.DockStyle.Top
        Me.EnableCheck.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.EnableCheck.ForeColor = System.Drawing.Color.Black
        Me.EnableCheck.Location = New System.Drawing.Point(0, 355)
        Me.EnableCheck.Name = "CheckBox1"
        Me.EnableCheck.Size = New System.Drawing.Size(769, 35)
        Me.EnableCheck.TabIndex = 31
        Me.EnableCheck.Text = "start automatically"
        Me.EnableCheck.UseVisualStyleBackColor = False
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ContentPanel.Location = New System.Drawing.Point(0, 4)
        Me.ContentPanel.Name = "Panel2"
        Me.ContentPanel.Size = New System.Drawing.Size(769, 260)
        Me.ContentPanel.TabIndex = 53
        '
        'FooterPanel
        '
        Me.FooterPanel.Controls.Add(Me.HeaderPanel)
        Me.FooterPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FooterPanel.Location = New System.Drawing.Point(0, 531)
        Me.FooterPanel.Name = "Panel3"
        Me.FooterPanel.Size = New System.Drawing.Size(769, 90)
        Me.FooterPanel.TabIndex = 54
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Controls.Add(Me.MessageLabel)
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Name = "Panel6"
        Me.HeaderPanel.Size = New System.Drawing.Size(769, 60)
        Me.HeaderPanel.TabIndex = 47
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MessageLabel.ForeColor = System.Drawing.Color.White
        Me.MessageLabel.Location = New System.Drawing.Point(272, 19)
        Me.MessageLabel.Name = "Label5"
        Me.MessageLabel.Size = New System.Drawing.Size(485, 27)
        Me.MessageLabel.TabIndex = 58
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.TitleLabel.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Black
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(266, 60)
        Me.TitleLabel.TabIndex = 48
        Me.TitleLabel.Text = "Your IP Address"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImagePreview
        '
        Me.ImagePreview.BackColor = System.Drawing.Color.White
        Me.ImagePreview.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.ImagePreview.Location = New System.Drawing.Point(220, 3)
        Me.ImagePreview.Name = "PictureBox1"
        Me.ImagePreview.Size = New System.Drawing.Size(131, 91)
        Me.ImagePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ImagePreview.TabIndex = 22
        Me.ImagePreview.TabStop = False
        Me.ImagePreview.Visible = False
        '
        'AccentPanel
        '
        Me.AccentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.AccentPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AccentPanel.Location = New System.Drawing.Point(0, 0)
        Me.AccentPanel.Name = "Panel7"
        Me.AccentPanel.Size = New System.Drawing.Size(769, 4)
        Me.AccentPanel.TabIndex = 57
        '
        'ResultView
        '
        Me.ResultView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ResultView.Location = New System.Drawing.Point(0, 621)
        Me.ResultView.Name = "U111"
        Me.ResultView.SetConfirmVisible(False)
        Me.ResultView.SetMessageVisible(True)
        Me.ResultView.SetAutoStartVisible(False)
        Me.ResultView.Size = New System.Drawing.Size(769, 88)
        Me.ResultView.TabIndex = 58
        '
        'MainView2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.EnableCheck)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.InfoBox)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.ImagePreview)
        Me.Controls.Add(Me.AccentPanel)
        Me.Controls.Add(Me.ResultView)
        Me.Name = "WLocalhost"
        Me.Size = New System.Drawing.Size(769, 709)
        Me.FooterPanel.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        CType(Me.ImagePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImagePreview As System.Windows.Forms.PictureBox
    Friend WithEvents InfoBox As System.Windows.Forms.RichTextBox
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents AccentPanel As System.Windows.Forms.Panel
    Friend WithEvents ResultView As TitleBarControl
    Friend WithEvents MessageLabel As System.Windows.Forms.Label

End Class
