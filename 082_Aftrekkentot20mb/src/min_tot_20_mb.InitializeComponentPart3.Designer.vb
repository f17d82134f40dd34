Partial Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_mb))
        '
        'verschil1d
        '
        Me.verschil1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil1d.Visible = False
        '
        'Panel3a3
        '
        Me.Panel3a3.BackColor = System.Drawing.Color.Black
        Me.Panel3a3.Controls.Add(Me.verschil2c)
        Me.Panel3a3.Controls.Add(Me.verschil1c)
        Me.Panel3a3.Location = New System.Drawing.Point(0, 1)
        Me.Panel3a3.Name = "Panel3a3"
        Me.Panel3a3.Size = New System.Drawing.Size(155, 44)
        Me.Panel3a3.TabIndex = 2141
        '
        'verschil2c
        '
        Me.verschil2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2c.ForeColor = System.Drawing.Color.Red
        Me.verschil2c.Location = New System.Drawing.Point(128, 2)
        Me.verschil2c.Name = "verschil2c"
        Me.verschil2c.Size = New System.Drawing.Size(25, 40)
        Me.verschil2c.TabIndex = 1414
        Me.verschil2c.Text = "8"
        Me.verschil2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschil1c
        '
        Me.verschil1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1c.ForeColor = System.Drawing.Color.Blue
        Me.verschil1c.Location = New System.Drawing.Point(2, 2)
        Me.verschil1c.Name = "verschil1c"
        Me.verschil1c.Size = New System.Drawing.Size(128, 40)
        Me.verschil1c.TabIndex = 1413
        Me.verschil1c.Text = "13 - 4  ="
        Me.verschil1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3b1
        '
        Me.Panel3b1.BackColor = System.Drawing.Color.Black
        Me.Panel3b1.Controls.Add(Me.verschil3d)
        Me.Panel3b1.Location = New System.Drawing.Point(53, 98)
        Me.Panel3b1.Name = "Panel3b1"
        Me.Panel3b1.Size = New System.Drawing.Size(52, 44)
        Me.Panel3b1.TabIndex = 2140
        Me.Panel3b1.Visible = False
        '
        'verschil3d
        '
        Me.verschil3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil3d.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil3d.ForeColor = System.Drawing.Color.Red
        Me.verschil3d.Location = New System.Drawing.Point(2, 2)
        Me.verschil3d.Name = "verschil3d"
        Me.verschil3d.Size = New System.Drawing.Size(48, 40)
        Me.verschil3d.TabIndex = 1489
        Me.verschil3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a1
        '
        Me.Panel3a1.BackColor = System.Drawing.Color.Black
        Me.Panel3a1.Controls.Add(Me.stap1b)
        Me.Panel3a1.Controls.Add(Me.stap1a)
        Me.Panel3a1.Location = New System.Drawing.Point(24, 52)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(110, 44)
        Me.Panel3a1.TabIndex = 2139
        '
        'stap1b
        '
        Me.stap1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1b.ForeColor = System.Drawing.Color.Red
        Me.stap1b.Location = New System.Drawing.Point(82, 2)
        Me.stap1b.Name = "stap1b"
        Me.stap1b.Size = New System.Drawing.Size(26, 40)
        Me.stap1b.TabIndex = 1460
        Me.stap1b.Text = "?"
        Me.stap1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1a
        '
        Me.stap1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1a.ForeColor = System.Drawing.Color.Blue
        Me.stap1a.Location = New System.Drawing.Point(2, 2)
        Me.stap1a.Name = "stap1a"
        Me.stap1a.Size = New System.Drawing.Size(80, 40)
        Me.stap1a.TabIndex = 1459
        Me.stap1a.Text = "13 - "
        Me.stap1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a2
        '
        Me.Panel3a2.BackColor = System.Drawing.Color.Black
        Me.Panel3a2.Controls.Add(Me.stap2b)
        Me.Panel3a2.Controls.Add(Me.stap2a)
        Me.Panel3a2.Location = New System.Drawing.Point(24, 98)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(110, 44)
        Me.Panel3a2.TabIndex = 2136
        '
        'stap2b
        '
        Me.stap2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2b.ForeColor = System.Drawing.Color.Red
        Me.stap2b.Location = New System.Drawing.Point(82, 2)
        Me.stap2b.Name = "stap2b"
        Me.stap2b.Size = New System.Drawing.Size(26, 40)
        Me.stap2b.TabIndex = 1465
        Me.stap2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap2a
        '
        Me.stap2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2a.ForeColor = System.Drawing.Color.Blue
        Me.stap2a.Location = New System.Drawing.Point(2, 2)
        Me.stap2a.Name = "stap2a"
        Me.stap2a.Size = New System.Drawing.Size(80, 40)
        Me.stap2a.TabIndex = 1464
        Me.stap2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad4a
        '
        Me.raad4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4a.ForeColor = System.Drawing.Color.Black
        Me.raad4a.Location = New System.Drawing.Point(365, 466)
        Me.raad4a.Name = "raad4a"
        Me.raad4a.Size = New System.Drawing.Size(508, 115)
        Me.raad4a.TabIndex = 2108
        Me.raad4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4a.Visible = False
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Purple
        Me.raad3a.Location = New System.Drawing.Point(365, 510)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(508, 70)
        Me.raad3a.TabIndex = 2107
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(365, 510)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(508, 70)
        Me.raad2a.TabIndex = 2106
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(365, 510)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(508, 70)
        Me.raad1a.TabIndex = 2105
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        '
        'info1
        '
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(365, 467)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(508, 114)
        Me.info1.TabIndex = 2104
        Me.info1.Text = "Vul het volgende cijfer in."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1.Visible = False
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01.Controls.Add(Me.goed2a)
        Me.Panel01.Controls.Add(Me.goed1x)
        Me.Panel01.Controls.Add(Me.fout1a)
        Me.Panel01.Controls.Add(Me.goed1a)
        Me.Panel01.Controls.Add(Me.goed3a)
        Me.Panel01.Controls.Add(Me.Panel1d)
        Me.Panel01.Controls.Add(Me.stok5)
        Me.Panel01.Controls.Add(Me.stok3)
        Me.Panel01.Controls.Add(Me.stok1)
        Me.Panel01.Controls.Add(Me.stok7)
        Me.Panel01.Controls.Add(Me.stok2)
        Me.Panel01.Controls.Add(Me.plus1)
        Me.Panel01.Controls.Add(Me.min1)
        Me.Panel01.Controls.Add(Me.raam4)
        Me.Panel01.Controls.Add(Me.raam2)
        Me.Panel01.Controls.Add(Me.raam3)
        Me.Panel01.Controls.Add(Me.raam1)
        Me.Panel01.Controls.Add(Me.panel1a1)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.Panel1c)
        Me.Panel01.Controls.Add(Me.panel1b)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(880, 479)
        Me.Panel01.TabIndex = 4348
        Me.Panel01.Visible = False
        '
        'goed2a
        '
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(99, 409)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 4395
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'goed1x
        '
        Me.goed1x.Image = CType(resources.GetObject("goed1x.Image"), System.Drawing.Image)
        Me.goed1x.Location = New System.Drawing.Point(100, 407)
        Me.goed1x.Name = "goed1x"
        Me.goed1x.Size = New System.Drawing.Size(64, 64)
        Me.goed1x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1x.TabIndex = 4394
        Me.goed1x.TabStop = False
        Me.goed1x.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.LightGreen
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(112, 375)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(42, 42)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4393
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(99, 364)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 4392
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed3a
        '
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(61, 333)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(140, 140)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 4391
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'Panel1d
        '
        Me.Panel1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1d.Controls.Add(Me.is1d1)
        Me.Panel1d.Controls.Add(Me.lijn2)
        Me.Panel1d.Controls.Add(Me.Panel1c4)
        Me.Panel1d.Controls.Add(Me.min1d2)
        Me.Panel1d.Controls.Add(Me.verschil1d1)
        Me.Panel1d.Controls.Add(Me.lijn5)
        Me.Panel1d.Controls.Add(Me.lijn3)
        Me.Panel1d.Controls.Add(Me.lijn4)
        Me.Panel1d.Controls.Add(Me.lijn1)
        Me.Panel1d.Controls.Add(Me.lijn7)
        Me.Panel1d.Controls.Add(Me.splits1d3)
        Me.Panel1d.Controls.Add(Me.lijn6)
        Me.Panel1d.Controls.Add(Me.splits1d2)
        Me.Panel1d.Controls.Add(Me.splits1d1)
        Me.Panel1d.Controls.Add(Me.min1d1)
        Me.Panel1d.Controls.Add(Me.aftrektal1d1)
        Me.Panel1d.Controls.Add(Me.aftrekker1d1)
        Me.Panel1d.Location = New System.Drawing.Point(376, 239)
        Me.Panel1d.Name = "Panel1d"
        Me.Panel1d.Size = New System.Drawing.Size(485, 235)
        Me.Panel1d.TabIndex = 4390
        '
        'is1d1
        '
        Me.is1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1d1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1d1.ForeColor = System.Drawing.Color.Blue
        Me.is1d1.Location = New System.Drawing.Point(301, 9)
        Me.is1d1.Name = "is1d1"
        Me.is1d1.Size = New System.Drawing.Size(56, 72)
        Me.is1d1.TabIndex = 2085
        Me.is1d1.Text = "="
        Me.is1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijn2
        '
        Me.lijn2.BackColor = System.Drawing.Color.Red
        Me.lijn2.Location = New System.Drawing.Point(50, 120)
        Me.lijn2.Name = "lijn2"
        Me.lijn2.Size = New System.Drawing.Size(97, 2)
        Me.lijn2.TabIndex = 2084
        '
        'Panel1c4
        '
        Me.Panel1c4.BackColor = System.Drawing.Color.Blue
        Me.Panel1c4.Controls.Add(Me.een1d1)
        Me.Panel1c4.Controls.Add(Me.tien1d1)
        Me.Panel1c4.Location = New System.Drawing.Point(22, 160)
        Me.Panel1c4.Name = "Panel1c4"
        Me.Panel1c4.Size = New System.Drawing.Size(55, 52)
        Me.Panel1c4.TabIndex = 2083
        Me.Panel1c4.Visible = False
        '
        'een1d1
        '
        Me.een1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een1d1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een1d1.ForeColor = System.Drawing.Color.SandyBrown
        Me.een1d1.Location = New System.Drawing.Point(23, 2)
        Me.een1d1.Name = "een1d1"
        Me.een1d1.Size = New System.Drawing.Size(30, 48)
        Me.een1d1.TabIndex = 958
        Me.een1d1.Text = "8"
        Me.een1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien1d1
        '
        Me.tien1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien1d1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien1d1.ForeColor = System.Drawing.Color.Red
        Me.tien1d1.Location = New System.Drawing.Point(2, 2)
        Me.tien1d1.Name = "tien1d1"
        Me.tien1d1.Size = New System.Drawing.Size(32, 48)
        Me.tien1d1.TabIndex = 957
        Me.tien1d1.Text = "8"
        Me.tien1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1d2
        '
        Me.min1d2.BackColor = System.Drawing.Color.Blue
        Me.min1d2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1d2.ForeColor = System.Drawing.Color.Blue
        Me.min1d2.Location = New System.Drawing.Point(136, 182)
        Me.min1d2.Name = "min1d2"
        Me.min1d2.Size = New System.Drawing.Size(20, 5)
        Me.min1d2.TabIndex = 1343
        Me.min1d2.Text = "-"
        Me.min1d2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschil1d1
        '
        Me.verschil1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1d1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.verschil1d1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1d1.ForeColor = System.Drawing.Color.Red
        Me.verschil1d1.Location = New System.Drawing.Point(408, 9)
        Me.verschil1d1.Name = "verschil1d1"
        Me.verschil1d1.Size = New System.Drawing.Size(51, 72)
        Me.verschil1d1.TabIndex = 1341
        Me.verschil1d1.Text = "8"
        Me.verschil1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijn5
        '
        Me.lijn5.BackColor = System.Drawing.Color.Red
        Me.lijn5.Location = New System.Drawing.Point(236, 143)
        Me.lijn5.Name = "lijn5"
        Me.lijn5.Size = New System.Drawing.Size(2, 21)
        Me.lijn5.TabIndex = 1340
        '
        'lijn3
        '
        Me.lijn3.BackColor = System.Drawing.Color.Red
        Me.lijn3.Location = New System.Drawing.Point(262, 187)
        Me.lijn3.Name = "lijn3"
        Me.lijn3.Size = New System.Drawing.Size(173, 2)
        Me.lijn3.TabIndex = 1339
        '
        'lijn4
        '
        Me.lijn4.BackColor = System.Drawing.Color.Red
        Me.lijn4.Location = New System.Drawing.Point(433, 67)
        Me.lijn4.Name = "lijn4"
        Me.lijn4.Size = New System.Drawing.Size(2, 120)
        Me.lijn4.TabIndex = 1337
        '
        'lijn1
        '
        Me.lijn1.BackColor = System.Drawing.Color.Red
        Me.lijn1.Location = New System.Drawing.Point(50, 81)
        Me.lijn1.Name = "lijn1"
        Me.lijn1.Size = New System.Drawing.Size(2, 82)
        Me.lijn1.TabIndex = 1336
        '
        'lijn7
        '
        Me.lijn7.BackColor = System.Drawing.Color.Magenta
        Me.lijn7.Location = New System.Drawing.Point(203, 87)
        Me.lijn7.Name = "lijn7"
        Me.lijn7.Size = New System.Drawing.Size(4, 72)
        Me.lijn7.TabIndex = 1335
        '
        'splits1d3
        '
        Me.splits1d3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.splits1d3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splits1d3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits1d3.ForeColor = System.Drawing.Color.Red
        Me.splits1d3.Location = New System.Drawing.Point(211, 163)
        Me.splits1d3.Name = "splits1d3"
        Me.splits1d3.Size = New System.Drawing.Size(51, 48)
        Me.splits1d3.TabIndex = 1334
        Me.splits1d3.Text = "8"
        Me.splits1d3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lijn6
        '
        Me.lijn6.BackColor = System.Drawing.Color.Magenta
        Me.lijn6.Location = New System.Drawing.Point(131, 87)
        Me.lijn6.Name = "lijn6"
        Me.lijn6.Size = New System.Drawing.Size(150, 4)
        Me.lijn6.TabIndex = 1333
        '
        'splits1d2
        '
        Me.splits1d2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.splits1d2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splits1d2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits1d2.ForeColor = System.Drawing.Color.Magenta
        Me.splits1d2.Location = New System.Drawing.Point(214, 96)
        Me.splits1d2.Name = "splits1d2"
        Me.splits1d2.Size = New System.Drawing.Size(51, 48)
        Me.splits1d2.TabIndex = 1332
        Me.splits1d2.Text = "8"
        Me.splits1d2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'splits1d1
        '
        Me.splits1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.splits1d1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splits1d1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits1d1.ForeColor = System.Drawing.Color.SandyBrown
        Me.splits1d1.Location = New System.Drawing.Point(146, 96)
        Me.splits1d1.Name = "splits1d1"
        Me.splits1d1.Size = New System.Drawing.Size(51, 48)
        Me.splits1d1.TabIndex = 1331
        Me.splits1d1.Text = "8"
        Me.splits1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1d1
        '
        Me.min1d1.BackColor = System.Drawing.Color.Blue
        Me.min1d1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1d1.ForeColor = System.Drawing.Color.Blue
        Me.min1d1.Location = New System.Drawing.Point(118, 44)
        Me.min1d1.Name = "min1d1"
        Me.min1d1.Size = New System.Drawing.Size(20, 5)
        Me.min1d1.TabIndex = 1310
        Me.min1d1.Text = "-"
        Me.min1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrektal1d1
        '
        Me.aftrektal1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrektal1d1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrektal1d1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal1d1.ForeColor = System.Drawing.Color.Red
        Me.aftrektal1d1.Location = New System.Drawing.Point(11, 9)
        Me.aftrektal1d1.Name = "aftrektal1d1"
        Me.aftrektal1d1.Size = New System.Drawing.Size(80, 72)
        Me.aftrektal1d1.TabIndex = 1309
        Me.aftrektal1d1.Text = "15"
        Me.aftrektal1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrekker1d1
        '
        Me.aftrekker1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrekker1d1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrekker1d1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker1d1.ForeColor = System.Drawing.Color.Blue
        Me.aftrekker1d1.Location = New System.Drawing.Point(176, 9)
        Me.aftrekker1d1.Name = "aftrekker1d1"
        Me.aftrekker1d1.Size = New System.Drawing.Size(56, 72)
        Me.aftrekker1d1.TabIndex = 1308
        Me.aftrekker1d1.Text = "7"
        Me.aftrekker1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stok5
        '
        Me.stok5.BackColor = System.Drawing.Color.Black
        Me.stok5.Location = New System.Drawing.Point(590, 307)
        Me.stok5.Name = "stok5"
        Me.stok5.Size = New System.Drawing.Size(3, 61)
        Me.stok5.TabIndex = 4389
        Me.stok5.Visible = False
        '
        'stok3
        '
        Me.stok3.BackColor = System.Drawing.Color.Black
        Me.stok3.Location = New System.Drawing.Point(543, 307)
        Me.stok3.Name = "stok3"
        Me.stok3.Size = New System.Drawing.Size(3, 61)
        Me.stok3.TabIndex = 4388
        Me.stok3.Visible = False
        '
        'stok1
        '
        Me.stok1.BackColor = System.Drawing.Color.Black
        Me.stok1.Location = New System.Drawing.Point(336, 286)
        Me.stok1.Name = "stok1"
        Me.stok1.Size = New System.Drawing.Size(70, 3)
        Me.stok1.TabIndex = 4387
        '
        'stok7
        '
        Me.stok7.BackColor = System.Drawing.Color.Black
        Me.stok7.Location = New System.Drawing.Point(336, 286)
        Me.stok7.Name = "stok7"
        Me.stok7.Size = New System.Drawing.Size(70, 3)
        Me.stok7.TabIndex = 4386
        Me.stok7.Visible = False
        '
        'stok2
        '
        Me.stok2.BackColor = System.Drawing.Color.Black
        Me.stok2.Location = New System.Drawing.Point(568, 200)
        Me.stok2.Name = "stok2"
        Me.stok2.Size = New System.Drawing.Size(3, 60)
        Me.stok2.TabIndex = 4385
        Me.stok2.Visible = False
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.Blue
        Me.plus1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Blue
        Me.plus1.Location = New System.Drawing.Point(376, 122)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(5, 20)
        Me.plus1.TabIndex = 4380
        Me.plus1.Text = "-"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1.Visible = False
        '
        'min1
        '
        Me.min1.BackColor = System.Drawing.Color.Blue
        Me.min1.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1.ForeColor = System.Drawing.Color.Blue
        Me.min1.Location = New System.Drawing.Point(369, 130)
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(20, 5)
        Me.min1.TabIndex = 4379
        Me.min1.Text = "-"
        Me.min1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min1.Visible = False
        '
        'raam4
        '
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(387, 458)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(90, 4)
        Me.raam4.TabIndex = 4378
        Me.raam4.Visible = False
        '
        'raam2
        '
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(388, 245)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(90, 4)
        Me.raam2.TabIndex = 4377
        Me.raam2.Visible = False
        '
        'raam3
        '
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(475, 245)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 215)
        Me.raam3.TabIndex = 4376
        Me.raam3.Visible = False
        '
        'raam1
        '
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(386, 245)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 215)
        Me.raam1.TabIndex = 4375
        Me.raam1.Visible = False
        '
        'panel1a1
        '
        Me.panel1a1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panel1a1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1a1.Controls.Add(Me.Rood9)
        Me.panel1a1.Controls.Add(Me.Rood8)
        Me.panel1a1.Controls.Add(Me.Rood7)
        Me.panel1a1.Controls.Add(Me.Rood6)
        Me.panel1a1.Controls.Add(Me.Rood5)
        Me.panel1a1.Controls.Add(Me.Rood4)
        Me.panel1a1.Controls.Add(Me.Rood3)
        Me.panel1a1.Controls.Add(Me.Rood2)
        Me.panel1a1.Controls.Add(Me.Rood1)
        Me.panel1a1.Controls.Add(Me.Rood10)
        Me.panel1a1.Location = New System.Drawing.Point(7, 71)
        Me.panel1a1.Name = "panel1a1"
        Me.panel1a1.Size = New System.Drawing.Size(330, 130)
        Me.panel1a1.TabIndex = 4371
        '
        'Rood9
        '
        Me.Rood9.BackColor = System.Drawing.Color.Red
        Me.Rood9.Location = New System.Drawing.Point(270, 13)
        Me.Rood9.Name = "Rood9"
        Me.Rood9.Size = New System.Drawing.Size(45, 45)
        Me.Rood9.TabIndex = 1621
        '
        'Rood8
        '
        Me.Rood8.BackColor = System.Drawing.Color.Red
        Me.Rood8.Location = New System.Drawing.Point(193, 68)
        Me.Rood8.Name = "Rood8"
        Me.Rood8.Size = New System.Drawing.Size(45, 45)
        Me.Rood8.TabIndex = 1620
        '
        'Rood7
        '
        Me.Rood7.BackColor = System.Drawing.Color.Red
        Me.Rood7.Location = New System.Drawing.Point(193, 13)
        Me.Rood7.Name = "Rood7"
        Me.Rood7.Size = New System.Drawing.Size(45, 45)
        Me.Rood7.TabIndex = 1619
        '
        'Rood6
        '
        Me.Rood6.BackColor = System.Drawing.Color.Red
        Me.Rood6.Location = New System.Drawing.Point(138, 68)
        Me.Rood6.Name = "Rood6"
        Me.Rood6.Size = New System.Drawing.Size(45, 45)
        Me.Rood6.TabIndex = 1618
        '
        'Rood5
        '
        Me.Rood5.BackColor = System.Drawing.Color.Red
        Me.Rood5.Location = New System.Drawing.Point(138, 13)
        Me.Rood5.Name = "Rood5"
        Me.Rood5.Size = New System.Drawing.Size(45, 45)
        Me.Rood5.TabIndex = 1617
        '
        'Rood4
        '
        Me.Rood4.BackColor = System.Drawing.Color.Red
        Me.Rood4.Location = New System.Drawing.Point(64, 68)
        Me.Rood4.Name = "Rood4"
        Me.Rood4.Size = New System.Drawing.Size(45, 45)
        Me.Rood4.TabIndex = 1616
        '
        'Rood3
        '
        Me.Rood3.BackColor = System.Drawing.Color.Red
        Me.Rood3.Location = New System.Drawing.Point(64, 13)
        Me.Rood3.Name = "Rood3"
        Me.Rood3.Size = New System.Drawing.Size(45, 45)
        Me.Rood3.TabIndex = 1615
        '
        'Rood2
        '
        Me.Rood2.BackColor = System.Drawing.Color.Red
        Me.Rood2.Location = New System.Drawing.Point(10, 68)
        Me.Rood2.Name = "Rood2"
        Me.Rood2.Size = New System.Drawing.Size(45, 45)
        Me.Rood2.TabIndex = 1614
        '
        'Rood1
        '
        Me.Rood1.BackColor = System.Drawing.Color.Red
        Me.Rood1.Location = New System.Drawing.Point(10, 13)
        Me.Rood1.Name = "Rood1"
        Me.Rood1.Size = New System.Drawing.Size(45, 45)
        Me.Rood1.TabIndex = 1613
        '
        'Rood10
        '
        Me.Rood10.BackColor = System.Drawing.Color.Red
        Me.Rood10.Location = New System.Drawing.Point(270, 68)
        Me.Rood10.Name = "Rood10"
        Me.Rood10.Size = New System.Drawing.Size(45, 45)
        Me.Rood10.TabIndex = 1612
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1a2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1a2.Controls.Add(Me.Geel10)
        Me.Panel1a2.Controls.Add(Me.Geel9)
        Me.Panel1a2.Controls.Add(Me.Geel8)
        Me.Panel1a2.Controls.Add(Me.Geel7)
        Me.Panel1a2.Controls.Add(Me.Geel6)
        Me.Panel1a2.Controls.Add(Me.Geel5)
        Me.Panel1a2.Controls.Add(Me.Geel4)
        Me.Panel1a2.Controls.Add(Me.Geel3)
        Me.Panel1a2.Controls.Add(Me.Geel2)
        Me.Panel1a2.Controls.Add(Me.Geel1)
        Me.Panel1a2.Location = New System.Drawing.Point(7, 200)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(330, 130)
        Me.Panel1a2.TabIndex = 4372
        '
        'Geel10
        '
        Me.Geel10.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel10.Location = New System.Drawing.Point(270, 68)
        Me.Geel10.Name = "Geel10"
        Me.Geel10.Size = New System.Drawing.Size(45, 45)
        Me.Geel10.TabIndex = 1621
        Me.Geel10.Visible = False
        '
        'Geel9
        '
        Me.Geel9.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel9.Location = New System.Drawing.Point(270, 13)
        Me.Geel9.Name = "Geel9"
        Me.Geel9.Size = New System.Drawing.Size(45, 45)
        Me.Geel9.TabIndex = 1620
        Me.Geel9.Visible = False
        '
        'Geel8
        '
        Me.Geel8.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel8.Location = New System.Drawing.Point(193, 68)
        Me.Geel8.Name = "Geel8"
        Me.Geel8.Size = New System.Drawing.Size(45, 45)
        Me.Geel8.TabIndex = 1619
        Me.Geel8.Visible = False
        '
        'Geel7
        '
        Me.Geel7.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel7.Location = New System.Drawing.Point(193, 13)
        Me.Geel7.Name = "Geel7"
        Me.Geel7.Size = New System.Drawing.Size(45, 45)
        Me.Geel7.TabIndex = 1618
        Me.Geel7.Visible = False
        '
        'Geel6
        '
        Me.Geel6.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel6.Location = New System.Drawing.Point(138, 68)
        Me.Geel6.Name = "Geel6"
        Me.Geel6.Size = New System.Drawing.Size(45, 45)
        Me.Geel6.TabIndex = 1617
        Me.Geel6.Visible = False
        '
        'Geel5
        '
        Me.Geel5.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel5.Location = New System.Drawing.Point(138, 13)
        Me.Geel5.Name = "Geel5"
        Me.Geel5.Size = New System.Drawing.Size(45, 45)
        Me.Geel5.TabIndex = 1616
        Me.Geel5.Visible = False
        '
        'Geel4
        '
        Me.Geel4.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel4.Location = New System.Drawing.Point(64, 68)
        Me.Geel4.Name = "Geel4"
        Me.Geel4.Size = New System.Drawing.Size(45, 45)
        Me.Geel4.TabIndex = 1615
        Me.Geel4.Visible = False
        '
        'Geel3
        '
        Me.Geel3.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel3.Location = New System.Drawing.Point(64, 13)
        Me.Geel3.Name = "Geel3"
        Me.Geel3.Size = New System.Drawing.Size(45, 45)
        Me.Geel3.TabIndex = 1614
        Me.Geel3.Visible = False
        '
        'Geel2
        '
        Me.Geel2.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel2.Location = New System.Drawing.Point(10, 68)
        Me.Geel2.Name = "Geel2"
        Me.Geel2.Size = New System.Drawing.Size(45, 45)
        Me.Geel2.TabIndex = 1613
        Me.Geel2.Visible = False
        '
        'Geel1
        '
        Me.Geel1.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel1.Location = New System.Drawing.Point(10, 13)
        Me.Geel1.Name = "Geel1"
        Me.Geel1.Size = New System.Drawing.Size(45, 45)
        Me.Geel1.TabIndex = 1612
        Me.Geel1.Visible = False
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1b1.Controls.Add(Me.blauw1)
        Me.Panel1b1.Controls.Add(Me.blauw10)
        Me.Panel1b1.Controls.Add(Me.blauw9)
        Me.Panel1b1.Controls.Add(Me.blauw8)
        Me.Panel1b1.Controls.Add(Me.blauw7)
        Me.Panel1b1.Controls.Add(Me.blauw6)
        Me.Panel1b1.Controls.Add(Me.blauw5)
        Me.Panel1b1.Controls.Add(Me.blauw4)
        Me.Panel1b1.Controls.Add(Me.blauw3)
        Me.Panel1b1.Controls.Add(Me.blauw2)
        Me.Panel1b1.Location = New System.Drawing.Point(414, 71)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(330, 130)
        Me.Panel1b1.TabIndex = 1573
        '
        'blauw1
        '
        Me.blauw1.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw1.Location = New System.Drawing.Point(10, 13)
        Me.blauw1.Name = "blauw1"
        Me.blauw1.Size = New System.Drawing.Size(45, 45)
        Me.blauw1.TabIndex = 1607
        '
        'blauw10
        '
        Me.blauw10.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw10.Location = New System.Drawing.Point(271, 68)
        Me.blauw10.Name = "blauw10"
        Me.blauw10.Size = New System.Drawing.Size(45, 45)
        Me.blauw10.TabIndex = 1606
        '
        'blauw9
        '
        Me.blauw9.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw9.Location = New System.Drawing.Point(271, 13)
        Me.blauw9.Name = "blauw9"
        Me.blauw9.Size = New System.Drawing.Size(45, 45)
        Me.blauw9.TabIndex = 1605
        '
        'blauw8
        '
        Me.blauw8.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw8.Location = New System.Drawing.Point(193, 68)
        Me.blauw8.Name = "blauw8"
        Me.blauw8.Size = New System.Drawing.Size(45, 45)
        Me.blauw8.TabIndex = 1604
        '
        'blauw7
        '
        Me.blauw7.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw7.Location = New System.Drawing.Point(193, 13)
        Me.blauw7.Name = "blauw7"
        Me.blauw7.Size = New System.Drawing.Size(45, 45)
        Me.blauw7.TabIndex = 1603
        '
        'blauw6
        '
        Me.blauw6.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw6.Location = New System.Drawing.Point(138, 68)
        Me.blauw6.Name = "blauw6"
        Me.blauw6.Size = New System.Drawing.Size(45, 45)
        Me.blauw6.TabIndex = 1602
        '
        'blauw5
        '
        Me.blauw5.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw5.Location = New System.Drawing.Point(138, 13)
        Me.blauw5.Name = "blauw5"
        Me.blauw5.Size = New System.Drawing.Size(45, 45)
        Me.blauw5.TabIndex = 1601
        '
        'blauw4
        '
        Me.blauw4.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw4.Location = New System.Drawing.Point(63, 68)
        Me.blauw4.Name = "blauw4"
        Me.blauw4.Size = New System.Drawing.Size(45, 45)
        Me.blauw4.TabIndex = 1600
        '
        'blauw3
        '
        Me.blauw3.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw3.Location = New System.Drawing.Point(64, 13)
        Me.blauw3.Name = "blauw3"
        Me.blauw3.Size = New System.Drawing.Size(45, 45)
        Me.blauw3.TabIndex = 1599
        '
        'blauw2
        '
        Me.blauw2.BackColor = System.Drawing.Color.Fuchsia
        Me.blauw2.Location = New System.Drawing.Point(10, 68)
        Me.blauw2.Name = "blauw2"
        Me.blauw2.Size = New System.Drawing.Size(45, 45)
        Me.blauw2.TabIndex = 1598
        '
        'Panel1c
        '
        Me.Panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1c.Controls.Add(Me.lijn0)
        Me.Panel1c.Controls.Add(Me.plus4)
        Me.Panel1c.Controls.Add(Me.min4)
        Me.Panel1c.Controls.Add(Me.af10)
        Me.Panel1c.Controls.Add(Me.stok6)
        Me.Panel1c.Controls.Add(Me.stok4)
        Me.Panel1c.Controls.Add(Me.splits)
        Me.Panel1c.Controls.Add(Me.tot10)
        Me.Panel1c.Controls.Add(Me.plus3)
        Me.Panel1c.Controls.Add(Me.min3)
        Me.Panel1c.Controls.Add(Me.panel1c3)
        Me.Panel1c.Location = New System.Drawing.Point(376, 326)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(485, 147)
        Me.Panel1c.TabIndex = 3
        '
        'lijn0
        '
        Me.lijn0.BackColor = System.Drawing.Color.Magenta
        Me.lijn0.Location = New System.Drawing.Point(21, 67)
        Me.lijn0.Name = "lijn0"
        Me.lijn0.Size = New System.Drawing.Size(60, 3)
        Me.lijn0.TabIndex = 2094
        Me.lijn0.Visible = False
        '
        'plus4
        '
        Me.plus4.BackColor = System.Drawing.Color.Blue
        Me.plus4.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus4.ForeColor = System.Drawing.Color.Blue
        Me.plus4.Location = New System.Drawing.Point(28, 29)
        Me.plus4.Name = "plus4"
        Me.plus4.Size = New System.Drawing.Size(5, 20)
        Me.plus4.TabIndex = 2093
        Me.plus4.Text = "-"
        Me.plus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus4.Visible = False
        '
        'min4
        '
        Me.min4.BackColor = System.Drawing.Color.Blue
        Me.min4.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min4.ForeColor = System.Drawing.Color.Blue
        Me.min4.Location = New System.Drawing.Point(20, 37)
        Me.min4.Name = "min4"
        Me.min4.Size = New System.Drawing.Size(20, 5)
        Me.min4.TabIndex = 2092
        Me.min4.Text = "-"
        Me.min4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min4.Visible = False
        '
        'af10
        '
        Me.af10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.af10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.af10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af10.ForeColor = System.Drawing.Color.Red
        Me.af10.Location = New System.Drawing.Point(285, 76)
        Me.af10.Name = "af10"
        Me.af10.Size = New System.Drawing.Size(51, 48)
        Me.af10.TabIndex = 2091
        Me.af10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af10.Visible = False
        '
        'stok6
        '
        Me.stok6.BackColor = System.Drawing.Color.Black
        Me.stok6.Location = New System.Drawing.Point(213, 39)
        Me.stok6.Name = "stok6"
        Me.stok6.Size = New System.Drawing.Size(90, 3)
        Me.stok6.TabIndex = 2090
        Me.stok6.Visible = False
        '
        'stok4
        '
        Me.stok4.BackColor = System.Drawing.Color.Black
        Me.stok4.Location = New System.Drawing.Point(79, 39)
        Me.stok4.Name = "stok4"
        Me.stok4.Size = New System.Drawing.Size(90, 3)
        Me.stok4.TabIndex = 2089
        Me.stok4.Visible = False
        '
        'splits
        '
        Me.splits.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.splits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.splits.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits.ForeColor = System.Drawing.Color.Magenta
        Me.splits.Location = New System.Drawing.Point(302, 15)
        Me.splits.Name = "splits"
        Me.splits.Size = New System.Drawing.Size(32, 48)
        Me.splits.TabIndex = 2088
        Me.splits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.splits.Visible = False
        '
        'tot10
        '
        Me.tot10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tot10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot10.ForeColor = System.Drawing.Color.SandyBrown
        Me.tot10.Location = New System.Drawing.Point(47, 15)
        Me.tot10.Name = "tot10"
        Me.tot10.Size = New System.Drawing.Size(32, 48)
        Me.tot10.TabIndex = 2087
        Me.tot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tot10.Visible = False
        '
        'plus3
        '
        Me.plus3.BackColor = System.Drawing.Color.Blue
        Me.plus3.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3.ForeColor = System.Drawing.Color.Blue
        Me.plus3.Location = New System.Drawing.Point(190, 88)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(5, 20)
        Me.plus3.TabIndex = 2084
        Me.plus3.Text = "-"
        Me.plus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus3.Visible = False
        '
        'min3
        '
        Me.min3.BackColor = System.Drawing.Color.Blue
        Me.min3.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min3.ForeColor = System.Drawing.Color.Blue
        Me.min3.Location = New System.Drawing.Point(182, 96)
        Me.min3.Name = "min3"
        Me.min3.Size = New System.Drawing.Size(20, 5)
        Me.min3.TabIndex = 2083
        Me.min3.Text = "-"
        Me.min3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min3.Visible = False
        '
        'panel1c3
        '
        Me.panel1c3.BackColor = System.Drawing.Color.Blue
        Me.panel1c3.Controls.Add(Me.tienE)
        Me.panel1c3.Controls.Add(Me.tienT)
        Me.panel1c3.Location = New System.Drawing.Point(27, 76)
        Me.panel1c3.Name = "panel1c3"
        Me.panel1c3.Size = New System.Drawing.Size(53, 50)
        Me.panel1c3.TabIndex = 2082
        Me.panel1c3.Visible = False
        '
        'tienE
        '
        Me.tienE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tienE.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienE.ForeColor = System.Drawing.Color.SandyBrown
        Me.tienE.Location = New System.Drawing.Point(23, 2)
        Me.tienE.Name = "tienE"
        Me.tienE.Size = New System.Drawing.Size(28, 46)
        Me.tienE.TabIndex = 958
        Me.tienE.Text = "88"
        Me.tienE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tienT
        '
        Me.tienT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tienT.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienT.ForeColor = System.Drawing.Color.Red
        Me.tienT.Location = New System.Drawing.Point(2, 2)
        Me.tienT.Name = "tienT"
        Me.tienT.Size = New System.Drawing.Size(28, 46)
        Me.tienT.TabIndex = 957
        Me.tienT.Text = "88"
        Me.tienT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panel1b
        '
        Me.panel1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.panel1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1b.Controls.Add(Me.raam6)
        Me.panel1b.Controls.Add(Me.min2)
        Me.panel1b.Controls.Add(Me.plus2)
        Me.panel1b.Controls.Add(Me.is1)
        Me.panel1b.Controls.Add(Me.verschil)
        Me.panel1b.Controls.Add(Me.term1)
        Me.panel1b.Controls.Add(Me.aftrekker)
        Me.panel1b.Controls.Add(Me.Panel1c1)
        Me.panel1b.Controls.Add(Me.raam7)
        Me.panel1b.Controls.Add(Me.raam5)
        Me.panel1b.Controls.Add(Me.raam8)
        Me.panel1b.Controls.Add(Me.Panel1c2)
        Me.panel1b.Location = New System.Drawing.Point(376, 239)
        Me.panel1b.Name = "panel1b"
        Me.panel1b.Size = New System.Drawing.Size(485, 88)
        Me.panel1b.TabIndex = 2
        '
        'raam6
        '
        Me.raam6.BackColor = System.Drawing.Color.Red
        Me.raam6.ForeColor = System.Drawing.Color.Black
        Me.raam6.Location = New System.Drawing.Point(10, 5)
        Me.raam6.Name = "raam6"
        Me.raam6.Size = New System.Drawing.Size(460, 4)
        Me.raam6.TabIndex = 4387
        Me.raam6.Visible = False
        '
        'min2
        '
        Me.min2.BackColor = System.Drawing.Color.Blue
        Me.min2.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2.ForeColor = System.Drawing.Color.Blue
        Me.min2.Location = New System.Drawing.Point(114, 41)
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(20, 5)
        Me.min2.TabIndex = 4386
        Me.min2.Text = "-"
        Me.min2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min2.Visible = False
        '
        'plus2
        '
        Me.plus2.BackColor = System.Drawing.Color.Blue
    End Sub

End Class
