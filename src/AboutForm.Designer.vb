<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.RightBorder = New System.Windows.Forms.Panel()
        Me.LeftBorder = New System.Windows.Forms.Panel()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.AuthorLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.SectionLabel = New System.Windows.Forms.Label()
        Me.ContentView = New Machines.ComponentHost()
        Me.SuspendLayout()
        '
        'RightBorder
        '
        Me.RightBorder.BackColor = System.Drawing.Color.Black
        Me.RightBorder.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightBorder.Location = New System.Drawing.Point(851, 0)
        Me.RightBorder.Name = "RightBorder"
        Me.RightBorder.Size = New System.Drawing.Size(4, 629)
        Me.RightBorder.TabIndex = 115
        '
        'LeftBorder
        '
        Me.LeftBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.LeftBorder.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftBorder.Location = New System.Drawing.Point(0, 0)
        Me.LeftBorder.Name = "LeftBorder"
        Me.LeftBorder.Size = New System.Drawing.Size(4, 629)
        Me.LeftBorder.TabIndex = 124
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.AutoSize = True
        Me.SubtitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.SubtitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.SubtitleLabel.ForeColor = System.Drawing.Color.White
        Me.SubtitleLabel.Location = New System.Drawing.Point(298, 72)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(221, 20)
        Me.SubtitleLabel.TabIndex = 129
        Me.SubtitleLabel.Text = "Distribuidores de Uso Exclusivo"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(298, 39)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(386, 20)
        Me.TitleLabel.TabIndex = 128
        Me.TitleLabel.Text = "Produccion Artesanal de Alimentos y Bebidas Cantidad:"
        '
        'AuthorLabel
        '
        Me.AuthorLabel.AutoSize = True
        Me.AuthorLabel.BackColor = System.Drawing.Color.Transparent
        Me.AuthorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.AuthorLabel.ForeColor = System.Drawing.Color.White
        Me.AuthorLabel.Location = New System.Drawing.Point(298, 107)
        Me.AuthorLabel.Name = "AuthorLabel"
        Me.AuthorLabel.Size = New System.Drawing.Size(451, 20)
        Me.AuthorLabel.TabIndex = 130
        Me.AuthorLabel.Text = "Prestacion de Servicios de Elaboracion y Produccin de Alimentos"
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.BackColor = System.Drawing.Color.Transparent
        Me.DateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.DateLabel.ForeColor = System.Drawing.Color.White
        Me.DateLabel.Location = New System.Drawing.Point(298, 143)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(309, 20)
        Me.DateLabel.TabIndex = 131
        Me.DateLabel.Text = "Representacin de Marcas Reconocidas"
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeadingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.HeadingLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HeadingLabel.Location = New System.Drawing.Point(298, 9)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(449, 20)
        Me.HeadingLabel.TabIndex = 136
        Me.HeadingLabel.Text = "Materias y Productos de Primera y Alta Calidad de:"
        '
        'SectionLabel
        '
        Me.SectionLabel.AutoSize = True
        Me.SectionLabel.BackColor = System.Drawing.Color.Transparent
        Me.SectionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.SectionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SectionLabel.Location = New System.Drawing.Point(70, 161)
        Me.SectionLabel.Name = "SectionLabel"
        Me.SectionLabel.Size = New System.Drawing.Size(172, 20)
        Me.SectionLabel.TabIndex = 137
        Me.SectionLabel.Text = "Canales de Distribucin:"
        '
        'ContentView
        '
        Me.ContentView.BackColor = System.Drawing.Color.Transparent
        Me.ContentView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentView.Location = New System.Drawing.Point(4, 0)
        Me.ContentView.Name = "ContentView"
        Me.ContentView.Size = New System.Drawing.Size(847, 629)
        Me.ContentView.TabIndex = 116
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(ImageResources.GetBitmap6(), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(855, 629)
        Me.Controls.Add(Me.SectionLabel)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.AuthorLabel)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ContentView)
        Me.Controls.Add(Me.LeftBorder)
        Me.Controls.Add(Me.RightBorder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AboutForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Riverside Allied Health Institute"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RightBorder As System.Windows.Forms.Panel
    Friend WithEvents ContentView As Machines.ComponentHost
    Friend WithEvents LeftBorder As System.Windows.Forms.Panel
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents AuthorLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents SectionLabel As System.Windows.Forms.Label
End Class
