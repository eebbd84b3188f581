<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KeyPadControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KeyPadControl))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.pnKB = New System.Windows.Forms.Panel()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnKB.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(120, 653)
        Me.Panel1.TabIndex = 118
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox4.Image = CType(ImageResources.GetBitmap1(), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 480)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 360)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 240)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 120)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button93.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button93.Location = New System.Drawing.Point(126, 31)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(54, 54)
        Me.Button93.TabIndex = 119
        Me.Button93.Text = " "
        Me.Button93.UseVisualStyleBackColor = False
        '
        'pnKB
        '
        Me.pnKB.Controls.Add(Me.Button49)
        Me.pnKB.Controls.Add(Me.Button50)
        Me.pnKB.Controls.Add(Me.Button51)
        Me.pnKB.Controls.Add(Me.Button52)
        Me.pnKB.Controls.Add(Me.Button37)
        Me.pnKB.Controls.Add(Me.Button38)
        Me.pnKB.Controls.Add(Me.Button39)
        Me.pnKB.Controls.Add(Me.Button40)
        Me.pnKB.Controls.Add(Me.Button41)
        Me.pnKB.Controls.Add(Me.Button42)
        Me.pnKB.Controls.Add(Me.Button43)
        Me.pnKB.Controls.Add(Me.Button44)
        Me.pnKB.Controls.Add(Me.Button29)
        Me.pnKB.Controls.Add(Me.Button30)
        Me.pnKB.Controls.Add(Me.Button31)
        Me.pnKB.Controls.Add(Me.Button32)
        Me.pnKB.Controls.Add(Me.Button33)
        Me.pnKB.Controls.Add(Me.Button34)
        Me.pnKB.Controls.Add(Me.Button35)
        Me.pnKB.Controls.Add(Me.Button36)
        Me.pnKB.Controls.Add(Me.Button21)
        Me.pnKB.Controls.Add(Me.Button22)
        Me.pnKB.Controls.Add(Me.Button23)
        Me.pnKB.Controls.Add(Me.Button24)
        Me.pnKB.Controls.Add(Me.Button25)
        Me.pnKB.Controls.Add(Me.Button26)
        Me.pnKB.Controls.Add(Me.Button27)
        Me.pnKB.Controls.Add(Me.Button28)
        Me.pnKB.Controls.Add(Me.Button13)
        Me.pnKB.Controls.Add(Me.Button14)
        Me.pnKB.Controls.Add(Me.Button15)
        Me.pnKB.Controls.Add(Me.Button16)
        Me.pnKB.Controls.Add(Me.Button17)
        Me.pnKB.Controls.Add(Me.Button18)
        Me.pnKB.Controls.Add(Me.Button19)
        Me.pnKB.Controls.Add(Me.Button20)
        Me.pnKB.Controls.Add(Me.Button9)
        Me.pnKB.Controls.Add(Me.Button10)
        Me.pnKB.Controls.Add(Me.Button11)
        Me.pnKB.Controls.Add(Me.Button12)
        Me.pnKB.Controls.Add(Me.Button8)
        Me.pnKB.Controls.Add(Me.Button7)
        Me.pnKB.Controls.Add(Me.Button6)
        Me.pnKB.Controls.Add(Me.Button5)
        Me.pnKB.Location = New System.Drawing.Point(128, 91)
        Me.pnKB.Name = "pnKB"
        Me.pnKB.Size = New System.Drawing.Size(52, 51)
        Me.pnKB.TabIndex = 120
        Me.pnKB.Visible = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Silver
        Me.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button49.Location = New System.Drawing.Point(363, 302)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(114, 54)
        Me.Button49.TabIndex = 43
        Me.Button49.Text = ""
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Silver
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button50.Location = New System.Drawing.Point(123, 302)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(234, 54)
        Me.Button50.TabIndex = 42
        Me.Button50.Text = "⎵"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button51.Location = New System.Drawing.Point(63, 302)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(54, 54)
        Me.Button51.TabIndex = 41
        Me.Button51.Text = ","
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button52.Location = New System.Drawing.Point(3, 302)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(54, 54)
        Me.Button52.TabIndex = 40
        Me.Button52.Text = ""
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button37.Location = New System.Drawing.Point(423, 242)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(54, 54)
        Me.Button37.TabIndex = 39
        Me.Button37.Text = "0"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button38.Location = New System.Drawing.Point(363, 242)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(54, 54)
        Me.Button38.TabIndex = 38
        Me.Button38.Text = "9"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button39.Location = New System.Drawing.Point(303, 242)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(54, 54)
        Me.Button39.TabIndex = 37
        Me.Button39.Text = "8"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button40.Location = New System.Drawing.Point(243, 242)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(54, 54)
        Me.Button40.TabIndex = 36
        Me.Button40.Text = "7"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button41.Location = New System.Drawing.Point(183, 242)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(54, 54)
        Me.Button41.TabIndex = 35
        Me.Button41.Text = "6"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button42.Location = New System.Drawing.Point(123, 242)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(54, 54)
        Me.Button42.TabIndex = 34
        Me.Button42.Text = "5"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button43.Location = New System.Drawing.Point(63, 242)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(54, 54)
        Me.Button43.TabIndex = 33
        Me.Button43.Text = "4"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button44.Location = New System.Drawing.Point(3, 242)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(54, 54)
        Me.Button44.TabIndex = 32
        Me.Button44.Text = "3"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button29.Location = New System.Drawing.Point(423, 181)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(54, 54)
        Me.Button29.TabIndex = 31
        Me.Button29.Text = "z"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button30.Location = New System.Drawing.Point(363, 181)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(54, 54)
        Me.Button30.TabIndex = 30
        Me.Button30.Text = "y"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button31.Location = New System.Drawing.Point(303, 181)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(54, 54)
        Me.Button31.TabIndex = 29
        Me.Button31.Text = "x"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button32.Location = New System.Drawing.Point(243, 181)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(54, 54)
        Me.Button32.TabIndex = 28
        Me.Button32.Text = "w"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button33.Location = New System.Drawing.Point(183, 181)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(54, 54)
        Me.Button33.TabIndex = 27
        Me.Button33.Text = "v"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button34.Location = New System.Drawing.Point(123, 181)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(54, 54)
        Me.Button34.TabIndex = 26
        Me.Button34.Text = "u"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button35.Location = New System.Drawing.Point(63, 181)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(54, 54)
        Me.Button35.TabIndex = 25
        Me.Button35.Text = "t"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button36.Location = New System.Drawing.Point(3, 181)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(54, 54)
        Me.Button36.TabIndex = 24
        Me.Button36.Text = "s"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button21.Location = New System.Drawing.Point(423, 120)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(54, 54)
        Me.Button21.TabIndex = 23
        Me.Button21.Text = "r"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button22.Location = New System.Drawing.Point(363, 120)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(54, 54)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "q"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button23.Location = New System.Drawing.Point(303, 120)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(54, 54)
        Me.Button23.TabIndex = 21
        Me.Button23.Text = "p"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button24.Location = New System.Drawing.Point(243, 120)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(54, 54)
        Me.Button24.TabIndex = 20
        Me.Button24.Text = "o"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button25.Location = New System.Drawing.Point(183, 120)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(54, 54)
        Me.Button25.TabIndex = 19
        Me.Button25.Text = "i"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button26.Location = New System.Drawing.Point(123, 120)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(54, 54)
        Me.Button26.TabIndex = 18
        Me.Button26.Text = "h"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button27.Location = New System.Drawing.Point(63, 120)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(54, 54)
        Me.Button27.TabIndex = 17
        Me.Button27.Text = "g"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button28.Location = New System.Drawing.Point(3, 120)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(54, 54)
        Me.Button28.TabIndex = 16
        Me.Button28.Text = "f"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button13.Location = New System.Drawing.Point(423, 60)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(54, 54)
        Me.Button13.TabIndex = 15
        Me.Button13.Text = "+"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button14.Location = New System.Drawing.Point(363, 60)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(54, 54)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "⏎"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button15.Location = New System.Drawing.Point(303, 60)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(54, 54)
        Me.Button15.TabIndex = 13
        Me.Button15.Text = "=>"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button16.Location = New System.Drawing.Point(243, 60)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(54, 54)
        Me.Button16.TabIndex = 12
        Me.Button16.Text = "Capslock"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button17.Location = New System.Drawing.Point(183, 60)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(54, 54)
        Me.Button17.TabIndex = 11
        Me.Button17.Text = "#"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button18.Location = New System.Drawing.Point(123, 60)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(54, 54)
        Me.Button18.TabIndex = 10
        Me.Button18.Text = "<="
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Silver
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button19.Location = New System.Drawing.Point(63, 60)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(54, 54)
        Me.Button19.TabIndex = 9
        Me.Button19.Text = "."
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Silver
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button20.Location = New System.Drawing.Point(3, 60)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(54, 54)
        Me.Button20.TabIndex = 8
        Me.Button20.Text = "ALT"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button9.Location = New System.Drawing.Point(423, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(54, 54)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Del"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button10.Location = New System.Drawing.Point(363, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(54, 54)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "F12"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button11.Location = New System.Drawing.Point(303, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(54, 54)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "F11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button12.Location = New System.Drawing.Point(243, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(54, 54)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = "F10"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button8.Location = New System.Drawing.Point(183, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(54, 54)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "F9"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button7.Location = New System.Drawing.Point(123, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(54, 54)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "F8"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button6.Location = New System.Drawing.Point(63, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(54, 54)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "F7"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Consolas", 14.0!)
        Me.Button5.Location = New System.Drawing.Point(3, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(54, 54)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = " "
        Me.Button5.UseVisualStyleBackColor = False
        '
        'KeyPadControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.pnKB)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ModuleChucNang"
        Me.Size = New System.Drawing.Size(463, 653)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnKB.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents pnKB As System.Windows.Forms.Panel
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class
