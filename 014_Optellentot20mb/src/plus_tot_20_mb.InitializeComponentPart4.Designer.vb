Partial Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_20_mb))
        '
        'hulp4
        '
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(0, 7)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(106, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-BEELD"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp4.Visible = False
        '
        'hulp3
        '
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(106, 83)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(256, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "17 - 14     =       3"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp3.Visible = False
        '
        'hulp2
        '
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(106, 45)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(256, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "17 -   4     =     13"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp2.Visible = False
        '
        'hulp1
        '
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(106, 7)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(256, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "  7 -   4     =       3"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp1.Visible = False
        '
        'goed1c
        '
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(749, 125)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 2129
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        '
        'goed2c
        '
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(748, 123)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 2128
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'goed3c
        '
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(712, 83)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(140, 140)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 2127
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        '
        'Panel3a
        '
        Me.Panel3a.Controls.Add(Me.Panel3b)
        Me.Panel3a.Controls.Add(Me.lbSom5)
        Me.Panel3a.Controls.Add(Me.lbSom4)
        Me.Panel3a.Controls.Add(Me.Panel3a1)
        Me.Panel3a.Controls.Add(Me.Panel3a2)
        Me.Panel3a.Controls.Add(Me.Panel3a3)
        Me.Panel3a.Location = New System.Drawing.Point(708, 308)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(159, 149)
        Me.Panel3a.TabIndex = 2126
        '
        'Panel3b
        '
        Me.Panel3b.BackColor = System.Drawing.Color.Black
        Me.Panel3b.Controls.Add(Me.lbSom6)
        Me.Panel3b.Location = New System.Drawing.Point(51, 104)
        Me.Panel3b.Name = "Panel3b"
        Me.Panel3b.Size = New System.Drawing.Size(64, 44)
        Me.Panel3b.TabIndex = 4545
        '
        'lbSom6
        '
        Me.lbSom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom6.ForeColor = System.Drawing.Color.Red
        Me.lbSom6.Location = New System.Drawing.Point(2, 2)
        Me.lbSom6.Name = "lbSom6"
        Me.lbSom6.Size = New System.Drawing.Size(60, 40)
        Me.lbSom6.TabIndex = 4553
        Me.lbSom6.Text = "18"
        Me.lbSom6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbSom5
        '
        Me.lbSom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom5.ForeColor = System.Drawing.Color.Red
        Me.lbSom5.Location = New System.Drawing.Point(19, 2)
        Me.lbSom5.Name = "lbSom5"
        Me.lbSom5.Size = New System.Drawing.Size(128, 40)
        Me.lbSom5.TabIndex = 4551
        Me.lbSom5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom5.Visible = False
        '
        'lbSom4
        '
        Me.lbSom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom4.ForeColor = System.Drawing.Color.Blue
        Me.lbSom4.Location = New System.Drawing.Point(18, 50)
        Me.lbSom4.Name = "lbSom4"
        Me.lbSom4.Size = New System.Drawing.Size(128, 40)
        Me.lbSom4.TabIndex = 4550
        Me.lbSom4.Text = "6 + 8"
        Me.lbSom4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a1
        '
        Me.Panel3a1.BackColor = System.Drawing.Color.Black
        Me.Panel3a1.Controls.Add(Me.lbSom3)
        Me.Panel3a1.Controls.Add(Me.lbSom2)
        Me.Panel3a1.Controls.Add(Me.lbSom1)
        Me.Panel3a1.Location = New System.Drawing.Point(4, 1)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(160, 44)
        Me.Panel3a1.TabIndex = 4547
        '
        'lbSom3
        '
        Me.lbSom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom3.ForeColor = System.Drawing.Color.Red
        Me.lbSom3.Location = New System.Drawing.Point(132, 2)
        Me.lbSom3.Name = "lbSom3"
        Me.lbSom3.Size = New System.Drawing.Size(21, 40)
        Me.lbSom3.TabIndex = 1017
        Me.lbSom3.Text = "8"
        Me.lbSom3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbSom2
        '
        Me.lbSom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom2.ForeColor = System.Drawing.Color.Red
        Me.lbSom2.Location = New System.Drawing.Point(112, 2)
        Me.lbSom2.Name = "lbSom2"
        Me.lbSom2.Size = New System.Drawing.Size(26, 40)
        Me.lbSom2.TabIndex = 1016
        Me.lbSom2.Text = "?"
        Me.lbSom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbSom1
        '
        Me.lbSom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom1.ForeColor = System.Drawing.Color.Blue
        Me.lbSom1.Location = New System.Drawing.Point(2, 2)
        Me.lbSom1.Name = "lbSom1"
        Me.lbSom1.Size = New System.Drawing.Size(118, 40)
        Me.lbSom1.TabIndex = 1015
        Me.lbSom1.Text = "6 + 8 ="
        Me.lbSom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a2
        '
        Me.Panel3a2.BackColor = System.Drawing.Color.Black
        Me.Panel3a2.Controls.Add(Me.lbStap2)
        Me.Panel3a2.Controls.Add(Me.lbStap1)
        Me.Panel3a2.Location = New System.Drawing.Point(30, 54)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(105, 44)
        Me.Panel3a2.TabIndex = 2139
        '
        'lbStap2
        '
        Me.lbStap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbStap2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap2.ForeColor = System.Drawing.Color.Red
        Me.lbStap2.Location = New System.Drawing.Point(77, 2)
        Me.lbStap2.Name = "lbStap2"
        Me.lbStap2.Size = New System.Drawing.Size(26, 40)
        Me.lbStap2.TabIndex = 1013
        Me.lbStap2.Text = "?"
        Me.lbStap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap1
        '
        Me.lbStap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbStap1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap1.ForeColor = System.Drawing.Color.Blue
        Me.lbStap1.Location = New System.Drawing.Point(2, 2)
        Me.lbStap1.Name = "lbStap1"
        Me.lbStap1.Size = New System.Drawing.Size(75, 40)
        Me.lbStap1.TabIndex = 1012
        Me.lbStap1.Text = "6  +"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a3
        '
        Me.Panel3a3.BackColor = System.Drawing.Color.Black
        Me.Panel3a3.Controls.Add(Me.lbStap4)
        Me.Panel3a3.Controls.Add(Me.lbStap3)
        Me.Panel3a3.Location = New System.Drawing.Point(30, 104)
        Me.Panel3a3.Name = "Panel3a3"
        Me.Panel3a3.Size = New System.Drawing.Size(105, 44)
        Me.Panel3a3.TabIndex = 2136
        '
        'lbStap4
        '
        Me.lbStap4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbStap4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap4.ForeColor = System.Drawing.Color.Red
        Me.lbStap4.Location = New System.Drawing.Point(77, 2)
        Me.lbStap4.Name = "lbStap4"
        Me.lbStap4.Size = New System.Drawing.Size(26, 40)
        Me.lbStap4.TabIndex = 1015
        Me.lbStap4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap3
        '
        Me.lbStap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbStap3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap3.ForeColor = System.Drawing.Color.Blue
        Me.lbStap3.Location = New System.Drawing.Point(2, 2)
        Me.lbStap3.Name = "lbStap3"
        Me.lbStap3.Size = New System.Drawing.Size(75, 40)
        Me.lbStap3.TabIndex = 1014
        Me.lbStap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad4a
        '
        Me.raad4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4a.ForeColor = System.Drawing.Color.Black
        Me.raad4a.Location = New System.Drawing.Point(368, 471)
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
        Me.raad3a.Location = New System.Drawing.Point(368, 515)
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
        Me.raad2a.Location = New System.Drawing.Point(368, 515)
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
        Me.raad1a.Location = New System.Drawing.Point(368, 515)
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
        Me.info1.Location = New System.Drawing.Point(368, 471)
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
        Me.Panel01.Controls.Add(Me.raam2)
        Me.Panel01.Controls.Add(Me.raam7)
        Me.Panel01.Controls.Add(Me.raam5)
        Me.Panel01.Controls.Add(Me.raam3)
        Me.Panel01.Controls.Add(Me.raam8)
        Me.Panel01.Controls.Add(Me.raam6)
        Me.Panel01.Controls.Add(Me.raam4)
        Me.Panel01.Controls.Add(Me.raam1)
        Me.Panel01.Controls.Add(Me.panel1a1)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.lbPlus1)
        Me.Panel01.Controls.Add(Me.stok1)
        Me.Panel01.Controls.Add(Me.Panel1e)
        Me.Panel01.Controls.Add(Me.stok2)
        Me.Panel01.Controls.Add(Me.Panel1c1)
        Me.Panel01.Controls.Add(Me.Panel1d)
        Me.Panel01.Controls.Add(Me.panel1c)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(880, 479)
        Me.Panel01.TabIndex = 4348
        Me.Panel01.Visible = False
        '
        'raam2
        '
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(162, 239)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(90, 4)
        Me.raam2.TabIndex = 4399
        Me.raam2.Visible = False
        '
        'raam7
        '
        Me.raam7.BackColor = System.Drawing.Color.Red
        Me.raam7.Location = New System.Drawing.Point(757, 239)
        Me.raam7.Name = "raam7"
        Me.raam7.Size = New System.Drawing.Size(4, 70)
        Me.raam7.TabIndex = 4396
        Me.raam7.Visible = False
        '
        'raam5
        '
        Me.raam5.BackColor = System.Drawing.Color.Red
        Me.raam5.Location = New System.Drawing.Point(161, 239)
        Me.raam5.Name = "raam5"
        Me.raam5.Size = New System.Drawing.Size(4, 70)
        Me.raam5.TabIndex = 4395
        Me.raam5.Visible = False
        '
        'raam3
        '
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(249, 239)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 222)
        Me.raam3.TabIndex = 4398
        Me.raam3.Visible = False
        '
        'raam8
        '
        Me.raam8.BackColor = System.Drawing.Color.Red
        Me.raam8.ForeColor = System.Drawing.Color.Black
        Me.raam8.Location = New System.Drawing.Point(161, 306)
        Me.raam8.Name = "raam8"
        Me.raam8.Size = New System.Drawing.Size(600, 4)
        Me.raam8.TabIndex = 4394
        Me.raam8.Visible = False
        '
        'raam6
        '
        Me.raam6.BackColor = System.Drawing.Color.Red
        Me.raam6.ForeColor = System.Drawing.Color.Black
        Me.raam6.Location = New System.Drawing.Point(161, 239)
        Me.raam6.Name = "raam6"
        Me.raam6.Size = New System.Drawing.Size(600, 4)
        Me.raam6.TabIndex = 4393
        Me.raam6.Visible = False
        '
        'raam4
        '
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(162, 457)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(91, 4)
        Me.raam4.TabIndex = 4400
        Me.raam4.Visible = False
        '
        'raam1
        '
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(162, 239)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 222)
        Me.raam1.TabIndex = 4397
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
        Me.panel1a1.Location = New System.Drawing.Point(45, 84)
        Me.panel1a1.Name = "panel1a1"
        Me.panel1a1.Size = New System.Drawing.Size(330, 130)
        Me.panel1a1.TabIndex = 4391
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
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1b1.Controls.Add(Me.Geel10)
        Me.Panel1b1.Controls.Add(Me.Geel9)
        Me.Panel1b1.Controls.Add(Me.Geel8)
        Me.Panel1b1.Controls.Add(Me.Geel7)
        Me.Panel1b1.Controls.Add(Me.Geel6)
        Me.Panel1b1.Controls.Add(Me.Geel5)
        Me.Panel1b1.Controls.Add(Me.Geel4)
        Me.Panel1b1.Controls.Add(Me.Geel3)
        Me.Panel1b1.Controls.Add(Me.Geel2)
        Me.Panel1b1.Controls.Add(Me.Geel1)
        Me.Panel1b1.Location = New System.Drawing.Point(447, 84)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(330, 130)
        Me.Panel1b1.TabIndex = 4392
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
        'lbPlus1
        '
        Me.lbPlus1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus1.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus1.Location = New System.Drawing.Point(389, 117)
        Me.lbPlus1.Name = "lbPlus1"
        Me.lbPlus1.Size = New System.Drawing.Size(48, 71)
        Me.lbPlus1.TabIndex = 4390
        Me.lbPlus1.Text = "+"
        Me.lbPlus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stok1
        '
        Me.stok1.BackColor = System.Drawing.Color.Black
        Me.stok1.Location = New System.Drawing.Point(215, 214)
        Me.stok1.Name = "stok1"
        Me.stok1.Size = New System.Drawing.Size(3, 37)
        Me.stok1.TabIndex = 4389
        '
        'Panel1e
        '
        Me.Panel1e.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1e.Controls.Add(Me.Label4)
        Me.Panel1e.Controls.Add(Me.Label5)
        Me.Panel1e.Controls.Add(Me.Stokje)
        Me.Panel1e.Controls.Add(Me.Label6)
        Me.Panel1e.Controls.Add(Me.Ta)
        Me.Panel1e.Controls.Add(Me.Tb)
        Me.Panel1e.Controls.Add(Me.Label7)
        Me.Panel1e.Controls.Add(Me.Bij10)
        Me.Panel1e.Controls.Add(Me.Spl)
        Me.Panel1e.Controls.Add(Me.Tot10)
        Me.Panel1e.Controls.Add(Me.Plus2)
        Me.Panel1e.Controls.Add(Me.Is1)
        Me.Panel1e.Controls.Add(Me.Plus1)
        Me.Panel1e.Controls.Add(Me.Panel1e4)
        Me.Panel1e.Controls.Add(Me.Panel1e3)
        Me.Panel1e.Controls.Add(Me.Panel1e2)
        Me.Panel1e.Controls.Add(Me.Panel1e1)
        Me.Panel1e.Location = New System.Drawing.Point(9, 230)
        Me.Panel1e.Name = "Panel1e"
        Me.Panel1e.Size = New System.Drawing.Size(862, 245)
        Me.Panel1e.TabIndex = 4388
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(457, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 2)
        Me.Label4.TabIndex = 1015
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(186, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 2)
        Me.Label5.TabIndex = 1014
        '
        'Stokje
        '
        Me.Stokje.BackColor = System.Drawing.Color.Red
        Me.Stokje.Location = New System.Drawing.Point(430, 124)
        Me.Stokje.Name = "Stokje"
        Me.Stokje.Size = New System.Drawing.Size(2, 54)
        Me.Stokje.TabIndex = 1013
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(728, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(2, 131)
        Me.Label6.TabIndex = 1012
        '
        'Ta
        '
        Me.Ta.BackColor = System.Drawing.Color.Magenta
        Me.Ta.Location = New System.Drawing.Point(325, 71)
        Me.Ta.Name = "Ta"
        Me.Ta.Size = New System.Drawing.Size(145, 4)
        Me.Ta.TabIndex = 1011
        '
        'Tb
        '
        Me.Tb.BackColor = System.Drawing.Color.Magenta
        Me.Tb.Location = New System.Drawing.Point(392, 71)
        Me.Tb.Name = "Tb"
        Me.Tb.Size = New System.Drawing.Size(4, 72)
        Me.Tb.TabIndex = 1010
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(184, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(2, 105)
        Me.Label7.TabIndex = 1009
        '
        'Bij10
        '
        Me.Bij10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bij10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bij10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bij10.ForeColor = System.Drawing.Color.Blue
        Me.Bij10.Location = New System.Drawing.Point(409, 176)
        Me.Bij10.Name = "Bij10"
        Me.Bij10.Size = New System.Drawing.Size(48, 44)
        Me.Bij10.TabIndex = 1008
        Me.Bij10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Spl
        '
        Me.Spl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Spl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Spl.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spl.ForeColor = System.Drawing.Color.Blue
        Me.Spl.Location = New System.Drawing.Point(409, 80)
        Me.Spl.Name = "Spl"
        Me.Spl.Size = New System.Drawing.Size(48, 44)
        Me.Spl.TabIndex = 1007
        Me.Spl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Tot10
        '
        Me.Tot10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tot10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tot10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tot10.ForeColor = System.Drawing.Color.Red
        Me.Tot10.Location = New System.Drawing.Point(331, 80)
        Me.Tot10.Name = "Tot10"
        Me.Tot10.Size = New System.Drawing.Size(48, 44)
        Me.Tot10.TabIndex = 1006
        Me.Tot10.Text = "?"
        Me.Tot10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Plus2
        '
        Me.Plus2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plus2.ForeColor = System.Drawing.Color.Black
        Me.Plus2.Location = New System.Drawing.Point(294, 167)
        Me.Plus2.Name = "Plus2"
        Me.Plus2.Size = New System.Drawing.Size(48, 48)
        Me.Plus2.TabIndex = 1005
        Me.Plus2.Text = "+"
        Me.Plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is1
        '
        Me.Is1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is1.ForeColor = System.Drawing.Color.Black
        Me.Is1.Location = New System.Drawing.Point(542, 6)
        Me.Is1.Name = "Is1"
        Me.Is1.Size = New System.Drawing.Size(48, 48)
        Me.Is1.TabIndex = 1004
        Me.Is1.Text = "="
        Me.Is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Plus1
        '
        Me.Plus1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plus1.ForeColor = System.Drawing.Color.Black
        Me.Plus1.Location = New System.Drawing.Point(270, 6)
        Me.Plus1.Name = "Plus1"
        Me.Plus1.Size = New System.Drawing.Size(48, 48)
        Me.Plus1.TabIndex = 1003
        Me.Plus1.Text = "+"
        Me.Plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1e4
        '
        Me.Panel1e4.BackColor = System.Drawing.Color.Blue
        Me.Panel1e4.Controls.Add(Me.Eenh0)
        Me.Panel1e4.Controls.Add(Me.Tiental)
        Me.Panel1e4.Location = New System.Drawing.Point(159, 171)
        Me.Panel1e4.Name = "Panel1e4"
        Me.Panel1e4.Size = New System.Drawing.Size(54, 48)
        Me.Panel1e4.TabIndex = 3
        '
        'Eenh0
        '
        Me.Eenh0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eenh0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eenh0.ForeColor = System.Drawing.Color.Blue
        Me.Eenh0.Location = New System.Drawing.Point(25, 2)
        Me.Eenh0.Name = "Eenh0"
        Me.Eenh0.Size = New System.Drawing.Size(27, 44)
        Me.Eenh0.TabIndex = 928
        Me.Eenh0.Text = "8"
        Me.Eenh0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Tiental
        '
        Me.Tiental.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tiental.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiental.ForeColor = System.Drawing.Color.Red
        Me.Tiental.Location = New System.Drawing.Point(2, 2)
        Me.Tiental.Name = "Tiental"
        Me.Tiental.Size = New System.Drawing.Size(29, 44)
        Me.Tiental.TabIndex = 927
        Me.Tiental.Text = "8"
        Me.Tiental.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1e3
        '
        Me.Panel1e3.BackColor = System.Drawing.Color.Blue
        Me.Panel1e3.Controls.Add(Me.SomE)
        Me.Panel1e3.Controls.Add(Me.SomT)
        Me.Panel1e3.Location = New System.Drawing.Point(696, 6)
        Me.Panel1e3.Name = "Panel1e3"
        Me.Panel1e3.Size = New System.Drawing.Size(62, 62)
        Me.Panel1e3.TabIndex = 2
        '
        'SomE
        '
        Me.SomE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SomE.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SomE.ForeColor = System.Drawing.Color.Blue
        Me.SomE.Location = New System.Drawing.Point(29, 3)
        Me.SomE.Name = "SomE"
        Me.SomE.Size = New System.Drawing.Size(30, 56)
        Me.SomE.TabIndex = 925
        Me.SomE.Text = "8"
        Me.SomE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SomT
        '
        Me.SomT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SomT.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SomT.ForeColor = System.Drawing.Color.Red
        Me.SomT.Location = New System.Drawing.Point(3, 3)
        Me.SomT.Name = "SomT"
        Me.SomT.Size = New System.Drawing.Size(30, 56)
        Me.SomT.TabIndex = 924
        Me.SomT.Text = "8"
        Me.SomT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1e2
        '
        Me.Panel1e2.BackColor = System.Drawing.Color.Black
        Me.Panel1e2.Controls.Add(Me.Term2)
        Me.Panel1e2.Location = New System.Drawing.Point(362, 6)
        Me.Panel1e2.Name = "Panel1e2"
        Me.Panel1e2.Size = New System.Drawing.Size(60, 62)
        Me.Panel1e2.TabIndex = 1
        '
        'Term2
        '
        Me.Term2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Term2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Term2.ForeColor = System.Drawing.Color.Blue
        Me.Term2.Location = New System.Drawing.Point(2, 2)
        Me.Term2.Name = "Term2"
        Me.Term2.Size = New System.Drawing.Size(56, 58)
        Me.Term2.TabIndex = 920
        Me.Term2.Text = "7"
        Me.Term2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1e1
        '
        Me.Panel1e1.BackColor = System.Drawing.Color.Black
        Me.Panel1e1.Controls.Add(Me.Term1)
        Me.Panel1e1.Location = New System.Drawing.Point(156, 6)
        Me.Panel1e1.Name = "Panel1e1"
        Me.Panel1e1.Size = New System.Drawing.Size(60, 62)
        Me.Panel1e1.TabIndex = 0
        '
        'Term1
        '
        Me.Term1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Term1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Term1.ForeColor = System.Drawing.Color.Red
        Me.Term1.Location = New System.Drawing.Point(2, 2)
        Me.Term1.Name = "Term1"
        Me.Term1.Size = New System.Drawing.Size(56, 58)
        Me.Term1.TabIndex = 914
        Me.Term1.Text = "8"
        Me.Term1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stok2
        '
        Me.stok2.BackColor = System.Drawing.Color.Black
        Me.stok2.Location = New System.Drawing.Point(472, 214)
        Me.stok2.Name = "stok2"
        Me.stok2.Size = New System.Drawing.Size(3, 37)
        Me.stok2.TabIndex = 2077
        '
        'Panel1c1
        '
        Me.Panel1c1.BackColor = System.Drawing.Color.Blue
        Me.Panel1c1.Controls.Add(Me.lbEenh0)
        Me.Panel1c1.Controls.Add(Me.lbTiental)
        Me.Panel1c1.Location = New System.Drawing.Point(180, 400)
        Me.Panel1c1.Name = "Panel1c1"
        Me.Panel1c1.Size = New System.Drawing.Size(57, 52)
        Me.Panel1c1.TabIndex = 2075
        '
        'lbEenh0
        '
        Me.lbEenh0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEenh0.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEenh0.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbEenh0.Location = New System.Drawing.Point(27, 2)
        Me.lbEenh0.Name = "lbEenh0"
        Me.lbEenh0.Size = New System.Drawing.Size(28, 48)
        Me.lbEenh0.TabIndex = 592
        Me.lbEenh0.Text = "8"
        Me.lbEenh0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTiental
        '
        Me.lbTiental.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbTiental.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTiental.ForeColor = System.Drawing.Color.Red
        Me.lbTiental.Location = New System.Drawing.Point(2, 2)
        Me.lbTiental.Name = "lbTiental"
        Me.lbTiental.Size = New System.Drawing.Size(28, 48)
        Me.lbTiental.TabIndex = 591
        Me.lbTiental.Text = "8"
        Me.lbTiental.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1d
        '
        Me.Panel1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1d.Controls.Add(Me.lbPlus3)
        Me.Panel1d.Controls.Add(Me.lbBij10)
        Me.Panel1d.Location = New System.Drawing.Point(9, 385)
        Me.Panel1d.Name = "Panel1d"
        Me.Panel1d.Size = New System.Drawing.Size(862, 90)
        Me.Panel1d.TabIndex = 3
        '
        'lbPlus3
        '
        Me.lbPlus3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus3.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus3.Location = New System.Drawing.Point(448, 13)
        Me.lbPlus3.Name = "lbPlus3"
        Me.lbPlus3.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus3.TabIndex = 578
        Me.lbPlus3.Text = "+"
        Me.lbPlus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus3.Visible = False
        '
        'lbBij10
        '
        Me.lbBij10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbBij10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbBij10.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBij10.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbBij10.Location = New System.Drawing.Point(693, 17)
        Me.lbBij10.Name = "lbBij10"
        Me.lbBij10.Size = New System.Drawing.Size(51, 48)
        Me.lbBij10.TabIndex = 577
        Me.lbBij10.Text = "8"
        Me.lbBij10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbBij10.Visible = False
        '
        'panel1c
        '
        Me.panel1c.BackColor = System.Drawing.Color.LemonChiffon
        Me.panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1c.Controls.Add(Me.lijn0)
        Me.panel1c.Controls.Add(Me.lbPlus4)
        Me.panel1c.Controls.Add(Me.lbIs)
        Me.panel1c.Controls.Add(Me.lbPlus2)
        Me.panel1c.Controls.Add(Me.lbStok4)
        Me.panel1c.Controls.Add(Me.lbStok2)
        Me.panel1c.Controls.Add(Me.lbStok3)
        Me.panel1c.Controls.Add(Me.lbStok1)
        Me.panel1c.Controls.Add(Me.goed1x)
        Me.panel1c.Controls.Add(Me.lbSpl)
        Me.panel1c.Controls.Add(Me.lbTot10)
        Me.panel1c.Controls.Add(Me.lbTerm2)
        Me.panel1c.Controls.Add(Me.lbTerm1)
        Me.panel1c.Controls.Add(Me.Panel1c2)
        Me.panel1c.Location = New System.Drawing.Point(9, 230)
        Me.panel1c.Name = "panel1c"
        Me.panel1c.Size = New System.Drawing.Size(862, 245)
        Me.panel1c.TabIndex = 2
        '
        'lijn0
        '
        Me.lijn0.BackColor = System.Drawing.Color.Magenta
        Me.lijn0.Location = New System.Drawing.Point(158, 148)
        Me.lijn0.Name = "lijn0"
        Me.lijn0.Size = New System.Drawing.Size(65, 3)
        Me.lijn0.TabIndex = 1012
        Me.lijn0.Visible = False
        '
        'lbPlus4
        '
        Me.lbPlus4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus4.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus4.Location = New System.Drawing.Point(154, 90)
        Me.lbPlus4.Name = "lbPlus4"
        Me.lbPlus4.Size = New System.Drawing.Size(34, 48)
        Me.lbPlus4.TabIndex = 4408
        Me.lbPlus4.Text = "+"
        Me.lbPlus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus4.Visible = False
        '
        'lbIs
        '
        Me.lbIs.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs.ForeColor = System.Drawing.Color.Blue
        Me.lbIs.Location = New System.Drawing.Point(571, 14)
        Me.lbIs.Name = "lbIs"
        Me.lbIs.Size = New System.Drawing.Size(48, 48)
        Me.lbIs.TabIndex = 4402
        Me.lbIs.Text = "="
        Me.lbIs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs.Visible = False
        '
        'lbPlus2
        '
        Me.lbPlus2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus2.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus2.Location = New System.Drawing.Point(283, 13)
        Me.lbPlus2.Name = "lbPlus2"
        Me.lbPlus2.Size = New System.Drawing.Size(48, 58)
        Me.lbPlus2.TabIndex = 4401
        Me.lbPlus2.Text = "+"
        Me.lbPlus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus2.Visible = False
        '
        'lbStok4
        '
        Me.lbStok4.BackColor = System.Drawing.Color.Black
        Me.lbStok4.Location = New System.Drawing.Point(485, 115)
        Me.lbStok4.Name = "lbStok4"
        Me.lbStok4.Size = New System.Drawing.Size(210, 3)
        Me.lbStok4.TabIndex = 4400
        Me.lbStok4.Visible = False
        '
        'lbStok2
        '
        Me.lbStok2.BackColor = System.Drawing.Color.Black
        Me.lbStok2.Location = New System.Drawing.Point(223, 115)
        Me.lbStok2.Name = "lbStok2"
        Me.lbStok2.Size = New System.Drawing.Size(216, 3)
        Me.lbStok2.TabIndex = 4399
        Me.lbStok2.Visible = False
        '
        'lbStok3
        '
        Me.lbStok3.BackColor = System.Drawing.Color.Black
        Me.lbStok3.Location = New System.Drawing.Point(485, 65)
        Me.lbStok3.Name = "lbStok3"
        Me.lbStok3.Size = New System.Drawing.Size(3, 52)
        Me.lbStok3.TabIndex = 4398
        Me.lbStok3.Visible = False
        '
        'lbStok1
        '
        Me.lbStok1.BackColor = System.Drawing.Color.Black
        Me.lbStok1.Location = New System.Drawing.Point(437, 66)
        Me.lbStok1.Name = "lbStok1"
        Me.lbStok1.Size = New System.Drawing.Size(3, 52)
        Me.lbStok1.TabIndex = 4397
        Me.lbStok1.Visible = False
        '
        'goed1x
        '
        Me.goed1x.BackColor = System.Drawing.Color.LightGreen
        Me.goed1x.Image = CType(resources.GetObject("goed1x.Image"), System.Drawing.Image)
        Me.goed1x.Location = New System.Drawing.Point(39, 65)
        Me.goed1x.Name = "goed1x"
        Me.goed1x.Size = New System.Drawing.Size(64, 64)
        Me.goed1x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1x.TabIndex = 4407
        Me.goed1x.TabStop = False
        Me.goed1x.Visible = False
        '
        'lbSpl
        '
        Me.lbSpl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbSpl.Location = New System.Drawing.Point(694, 93)
        Me.lbSpl.Name = "lbSpl"
        Me.lbSpl.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl.TabIndex = 4396
        Me.lbSpl.Text = "8"
        Me.lbSpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl.Visible = False
        '
        'lbTot10
        '
        Me.lbTot10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTot10.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot10.ForeColor = System.Drawing.Color.SandyBrown
    End Sub

End Class
