Partial Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_zb))
        Me.verschil1c.Location = New System.Drawing.Point(2, 2)
        Me.verschil1c.Name = "verschil1c"
        Me.verschil1c.Size = New System.Drawing.Size(30, 40)
        Me.verschil1c.TabIndex = 1860
        Me.verschil1c.Text = "?"
        Me.verschil1c.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Panel3a1.BackColor = System.Drawing.Color.Black
        Me.Panel3a1.Controls.Add(Me.is1b)
        Me.Panel3a1.Controls.Add(Me.aftrekker1b)
        Me.Panel3a1.Controls.Add(Me.aftrektal1b)
        Me.Panel3a1.Controls.Add(Me.verschil1b)
        Me.Panel3a1.Controls.Add(Me.min1b)
        Me.Panel3a1.Location = New System.Drawing.Point(1, 1)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(145, 44)
        Me.Panel3a1.TabIndex = 2139
        Me.is1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Black
        Me.is1b.Location = New System.Drawing.Point(74, 2)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(46, 40)
        Me.is1b.TabIndex = 1817
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker1b.ForeColor = System.Drawing.Color.Blue
        Me.aftrekker1b.Location = New System.Drawing.Point(50, 2)
        Me.aftrekker1b.Name = "aftrekker1b"
        Me.aftrekker1b.Size = New System.Drawing.Size(24, 40)
        Me.aftrekker1b.TabIndex = 1816
        Me.aftrekker1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektal1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal1b.ForeColor = System.Drawing.Color.Blue
        Me.aftrektal1b.Location = New System.Drawing.Point(2, 2)
        Me.aftrektal1b.Name = "aftrektal1b"
        Me.aftrektal1b.Size = New System.Drawing.Size(26, 40)
        Me.aftrektal1b.TabIndex = 1815
        Me.aftrektal1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1b.ForeColor = System.Drawing.Color.Red
        Me.verschil1b.Location = New System.Drawing.Point(117, 2)
        Me.verschil1b.Name = "verschil1b"
        Me.verschil1b.Size = New System.Drawing.Size(26, 40)
        Me.verschil1b.TabIndex = 1814
        Me.verschil1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1b.ForeColor = System.Drawing.Color.Black
        Me.min1b.Location = New System.Drawing.Point(28, 2)
        Me.min1b.Name = "min1b"
        Me.min1b.Size = New System.Drawing.Size(22, 40)
        Me.min1b.TabIndex = 1813
        Me.min1b.Text = "-"
        Me.min1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3a2.BackColor = System.Drawing.Color.Black
        Me.Panel3a2.Controls.Add(Me.verschilT2b)
        Me.Panel3a2.Controls.Add(Me.aftrekkerT2b)
        Me.Panel3a2.Controls.Add(Me.aftrekkerE2b)
        Me.Panel3a2.Controls.Add(Me.verschilE2b)
        Me.Panel3a2.Controls.Add(Me.aftrektalT2b)
        Me.Panel3a2.Controls.Add(Me.is2b)
        Me.Panel3a2.Controls.Add(Me.aftrektalE2b)
        Me.Panel3a2.Controls.Add(Me.min2b)
        Me.Panel3a2.Location = New System.Drawing.Point(1, 48)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(145, 44)
        Me.Panel3a2.TabIndex = 2136
        Me.verschilT2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschilT2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilT2b.ForeColor = System.Drawing.Color.Red
        Me.verschilT2b.Location = New System.Drawing.Point(111, 2)
        Me.verschilT2b.Name = "verschilT2b"
        Me.verschilT2b.Size = New System.Drawing.Size(16, 40)
        Me.verschilT2b.TabIndex = 1831
        Me.verschilT2b.Text = "1"
        Me.verschilT2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekkerT2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekkerT2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekkerT2b.ForeColor = System.Drawing.Color.Red
        Me.aftrekkerT2b.Location = New System.Drawing.Point(54, 2)
        Me.aftrekkerT2b.Name = "aftrekkerT2b"
        Me.aftrekkerT2b.Size = New System.Drawing.Size(16, 40)
        Me.aftrekkerT2b.TabIndex = 1830
        Me.aftrekkerT2b.Text = "1"
        Me.aftrekkerT2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekkerE2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekkerE2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekkerE2b.ForeColor = System.Drawing.Color.Blue
        Me.aftrekkerE2b.Location = New System.Drawing.Point(70, 2)
        Me.aftrekkerE2b.Name = "aftrekkerE2b"
        Me.aftrekkerE2b.Size = New System.Drawing.Size(16, 40)
        Me.aftrekkerE2b.TabIndex = 1829
        Me.aftrekkerE2b.Text = "8"
        Me.aftrekkerE2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschilE2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschilE2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilE2b.ForeColor = System.Drawing.Color.Blue
        Me.verschilE2b.Location = New System.Drawing.Point(127, 2)
        Me.verschilE2b.Name = "verschilE2b"
        Me.verschilE2b.Size = New System.Drawing.Size(16, 40)
        Me.verschilE2b.TabIndex = 1827
        Me.verschilE2b.Text = "8"
        Me.verschilE2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektalT2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektalT2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektalT2b.ForeColor = System.Drawing.Color.Red
        Me.aftrektalT2b.Location = New System.Drawing.Point(2, 2)
        Me.aftrektalT2b.Name = "aftrektalT2b"
        Me.aftrektalT2b.Size = New System.Drawing.Size(16, 40)
        Me.aftrektalT2b.TabIndex = 1826
        Me.aftrektalT2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2b.ForeColor = System.Drawing.Color.Black
        Me.is2b.Location = New System.Drawing.Point(86, 2)
        Me.is2b.Name = "is2b"
        Me.is2b.Size = New System.Drawing.Size(30, 40)
        Me.is2b.TabIndex = 1825
        Me.is2b.Text = "="
        Me.is2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektalE2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektalE2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektalE2b.ForeColor = System.Drawing.Color.Blue
        Me.aftrektalE2b.Location = New System.Drawing.Point(18, 2)
        Me.aftrektalE2b.Name = "aftrektalE2b"
        Me.aftrektalE2b.Size = New System.Drawing.Size(18, 40)
        Me.aftrektalE2b.TabIndex = 1824
        Me.aftrektalE2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2b.ForeColor = System.Drawing.Color.Black
        Me.min2b.Location = New System.Drawing.Point(34, 2)
        Me.min2b.Name = "min2b"
        Me.min2b.Size = New System.Drawing.Size(22, 40)
        Me.min2b.TabIndex = 1823
        Me.min2b.Text = "-"
        Me.min2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4a.ForeColor = System.Drawing.Color.Black
        Me.raad4a.Location = New System.Drawing.Point(367, 470)
        Me.raad4a.Name = "raad4a"
        Me.raad4a.Size = New System.Drawing.Size(508, 115)
        Me.raad4a.TabIndex = 2108
        Me.raad4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4a.Visible = False
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Purple
        Me.raad3a.Location = New System.Drawing.Point(367, 505)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(506, 80)
        Me.raad3a.TabIndex = 2107
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(367, 504)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(506, 80)
        Me.raad2a.TabIndex = 2106
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(367, 504)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(506, 80)
        Me.raad1a.TabIndex = 2105
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(367, 504)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(506, 80)
        Me.info1.TabIndex = 2104
        Me.info1.Text = "Vul het volgende cijfer in."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info1.Visible = False
        Me.Panel01.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01.Controls.Add(Me.raam4)
        Me.Panel01.Controls.Add(Me.raam2)
        Me.Panel01.Controls.Add(Me.raam3)
        Me.Panel01.Controls.Add(Me.raam1)
        Me.Panel01.Controls.Add(Me.min1)
        Me.Panel01.Controls.Add(Me.goed1x)
        Me.Panel01.Controls.Add(Me.panel1a1)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.fout1a)
        Me.Panel01.Controls.Add(Me.goed1a)
        Me.Panel01.Controls.Add(Me.goed2a)
        Me.Panel01.Controls.Add(Me.goed3a)
        Me.Panel01.Controls.Add(Me.stok2)
        Me.Panel01.Controls.Add(Me.stok1)
        Me.Panel01.Controls.Add(Me.Panel1b2)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.Panel1d)
        Me.Panel01.Controls.Add(Me.panel1c)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(880, 479)
        Me.Panel01.TabIndex = 4348
        Me.Panel01.Visible = False
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(160, 466)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(90, 4)
        Me.raam4.TabIndex = 4378
        Me.raam4.Visible = False
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(160, 281)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(90, 4)
        Me.raam2.TabIndex = 4377
        Me.raam2.Visible = False
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(247, 281)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 186)
        Me.raam3.TabIndex = 4376
        Me.raam3.Visible = False
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(160, 281)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 189)
        Me.raam1.TabIndex = 4375
        Me.raam1.Visible = False
        Me.min1.BackColor = System.Drawing.Color.Blue
        Me.min1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1.ForeColor = System.Drawing.Color.Blue
        Me.min1.Location = New System.Drawing.Point(345, 201)
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(20, 4)
        Me.min1.TabIndex = 4374
        Me.min1.Text = "-"
        Me.min1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min1.Visible = False
        Me.goed1x.Image = CType(resources.GetObject("goed1x.Image"), System.Drawing.Image)
        Me.goed1x.Location = New System.Drawing.Point(771, 94)
        Me.goed1x.Name = "goed1x"
        Me.goed1x.Size = New System.Drawing.Size(64, 64)
        Me.goed1x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1x.TabIndex = 4373
        Me.goed1x.TabStop = False
        Me.goed1x.Visible = False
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
        Me.panel1a1.Location = New System.Drawing.Point(5, 64)
        Me.panel1a1.Name = "panel1a1"
        Me.panel1a1.Size = New System.Drawing.Size(330, 100)
        Me.panel1a1.TabIndex = 4371
        Me.Rood9.BackColor = System.Drawing.Color.Red
        Me.Rood9.Location = New System.Drawing.Point(285, 9)
        Me.Rood9.Name = "Rood9"
        Me.Rood9.Size = New System.Drawing.Size(35, 35)
        Me.Rood9.TabIndex = 1621
        Me.Rood8.BackColor = System.Drawing.Color.Red
        Me.Rood8.Location = New System.Drawing.Point(187, 53)
        Me.Rood8.Name = "Rood8"
        Me.Rood8.Size = New System.Drawing.Size(35, 35)
        Me.Rood8.TabIndex = 1620
        Me.Rood7.BackColor = System.Drawing.Color.Red
        Me.Rood7.Location = New System.Drawing.Point(187, 9)
        Me.Rood7.Name = "Rood7"
        Me.Rood7.Size = New System.Drawing.Size(35, 35)
        Me.Rood7.TabIndex = 1619
        Me.Rood6.BackColor = System.Drawing.Color.Red
        Me.Rood6.Location = New System.Drawing.Point(143, 53)
        Me.Rood6.Name = "Rood6"
        Me.Rood6.Size = New System.Drawing.Size(35, 35)
        Me.Rood6.TabIndex = 1618
        Me.Rood5.BackColor = System.Drawing.Color.Red
        Me.Rood5.Location = New System.Drawing.Point(143, 9)
        Me.Rood5.Name = "Rood5"
        Me.Rood5.Size = New System.Drawing.Size(35, 35)
        Me.Rood5.TabIndex = 1617
        Me.Rood4.BackColor = System.Drawing.Color.Red
        Me.Rood4.Location = New System.Drawing.Point(52, 53)
        Me.Rood4.Name = "Rood4"
        Me.Rood4.Size = New System.Drawing.Size(35, 35)
        Me.Rood4.TabIndex = 1616
        Me.Rood3.BackColor = System.Drawing.Color.Red
        Me.Rood3.Location = New System.Drawing.Point(52, 9)
        Me.Rood3.Name = "Rood3"
        Me.Rood3.Size = New System.Drawing.Size(35, 35)
        Me.Rood3.TabIndex = 1615
        Me.Rood2.BackColor = System.Drawing.Color.Red
        Me.Rood2.Location = New System.Drawing.Point(9, 53)
        Me.Rood2.Name = "Rood2"
        Me.Rood2.Size = New System.Drawing.Size(35, 35)
        Me.Rood2.TabIndex = 1614
        Me.Rood1.BackColor = System.Drawing.Color.Red
        Me.Rood1.Location = New System.Drawing.Point(9, 9)
        Me.Rood1.Name = "Rood1"
        Me.Rood1.Size = New System.Drawing.Size(35, 35)
        Me.Rood1.TabIndex = 1613
        Me.Rood10.BackColor = System.Drawing.Color.Red
        Me.Rood10.Location = New System.Drawing.Point(285, 53)
        Me.Rood10.Name = "Rood10"
        Me.Rood10.Size = New System.Drawing.Size(35, 35)
        Me.Rood10.TabIndex = 1612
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
        Me.Panel1a2.Location = New System.Drawing.Point(5, 163)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(330, 100)
        Me.Panel1a2.TabIndex = 4372
        Me.Geel10.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel10.Location = New System.Drawing.Point(285, 53)
        Me.Geel10.Name = "Geel10"
        Me.Geel10.Size = New System.Drawing.Size(35, 35)
        Me.Geel10.TabIndex = 1621
        Me.Geel10.Visible = False
        Me.Geel9.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel9.Location = New System.Drawing.Point(285, 9)
        Me.Geel9.Name = "Geel9"
        Me.Geel9.Size = New System.Drawing.Size(35, 35)
        Me.Geel9.TabIndex = 1620
        Me.Geel9.Visible = False
        Me.Geel8.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel8.Location = New System.Drawing.Point(187, 53)
        Me.Geel8.Name = "Geel8"
        Me.Geel8.Size = New System.Drawing.Size(35, 35)
        Me.Geel8.TabIndex = 1619
        Me.Geel8.Visible = False
        Me.Geel7.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel7.Location = New System.Drawing.Point(187, 9)
        Me.Geel7.Name = "Geel7"
        Me.Geel7.Size = New System.Drawing.Size(35, 35)
        Me.Geel7.TabIndex = 1618
        Me.Geel7.Visible = False
        Me.Geel6.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel6.Location = New System.Drawing.Point(143, 53)
        Me.Geel6.Name = "Geel6"
        Me.Geel6.Size = New System.Drawing.Size(35, 35)
        Me.Geel6.TabIndex = 1617
        Me.Geel6.Visible = False
        Me.Geel5.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel5.Location = New System.Drawing.Point(143, 9)
        Me.Geel5.Name = "Geel5"
        Me.Geel5.Size = New System.Drawing.Size(35, 35)
        Me.Geel5.TabIndex = 1616
        Me.Geel5.Visible = False
        Me.Geel4.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel4.Location = New System.Drawing.Point(52, 53)
        Me.Geel4.Name = "Geel4"
        Me.Geel4.Size = New System.Drawing.Size(35, 35)
        Me.Geel4.TabIndex = 1615
        Me.Geel4.Visible = False
        Me.Geel3.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel3.Location = New System.Drawing.Point(52, 9)
        Me.Geel3.Name = "Geel3"
        Me.Geel3.Size = New System.Drawing.Size(35, 35)
        Me.Geel3.TabIndex = 1614
        Me.Geel3.Visible = False
        Me.Geel2.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel2.Location = New System.Drawing.Point(9, 53)
        Me.Geel2.Name = "Geel2"
        Me.Geel2.Size = New System.Drawing.Size(35, 35)
        Me.Geel2.TabIndex = 1613
        Me.Geel2.Visible = False
        Me.Geel1.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel1.Location = New System.Drawing.Point(9, 9)
        Me.Geel1.Name = "Geel1"
        Me.Geel1.Size = New System.Drawing.Size(35, 35)
        Me.Geel1.TabIndex = 1612
        Me.Geel1.Visible = False
        Me.fout1a.BackColor = System.Drawing.Color.LightGreen
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(783, 106)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(42, 42)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4369
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(771, 91)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 2081
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(769, 90)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 2080
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(740, 61)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(123, 128)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 2079
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        Me.stok2.BackColor = System.Drawing.Color.Black
        Me.stok2.Location = New System.Drawing.Point(411, 262)
        Me.stok2.Name = "stok2"
        Me.stok2.Size = New System.Drawing.Size(3, 30)
        Me.stok2.TabIndex = 2077
        Me.stok1.BackColor = System.Drawing.Color.Black
        Me.stok1.Location = New System.Drawing.Point(204, 263)
        Me.stok1.Name = "stok1"
        Me.stok1.Size = New System.Drawing.Size(3, 30)
        Me.stok1.TabIndex = 2076
        Me.Panel1b2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1b2.Controls.Add(Me.paars1)
        Me.Panel1b2.Controls.Add(Me.paars10)
        Me.Panel1b2.Controls.Add(Me.paars9)
        Me.Panel1b2.Controls.Add(Me.paars8)
        Me.Panel1b2.Controls.Add(Me.paars7)
        Me.Panel1b2.Controls.Add(Me.paars6)
        Me.Panel1b2.Controls.Add(Me.paars5)
        Me.Panel1b2.Controls.Add(Me.paars4)
        Me.Panel1b2.Controls.Add(Me.paars3)
        Me.Panel1b2.Controls.Add(Me.paars2)
        Me.Panel1b2.Location = New System.Drawing.Point(376, 163)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(330, 100)
        Me.Panel1b2.TabIndex = 1574
        Me.paars1.BackColor = System.Drawing.Color.Magenta
        Me.paars1.Location = New System.Drawing.Point(9, 9)
        Me.paars1.Name = "paars1"
        Me.paars1.Size = New System.Drawing.Size(35, 35)
        Me.paars1.TabIndex = 1594
        Me.paars1.Visible = False
        Me.paars10.BackColor = System.Drawing.Color.Magenta
        Me.paars10.Location = New System.Drawing.Point(285, 53)
        Me.paars10.Name = "paars10"
        Me.paars10.Size = New System.Drawing.Size(35, 35)
        Me.paars10.TabIndex = 1593
        Me.paars10.Visible = False
        Me.paars9.BackColor = System.Drawing.Color.Magenta
        Me.paars9.Location = New System.Drawing.Point(285, 9)
        Me.paars9.Name = "paars9"
        Me.paars9.Size = New System.Drawing.Size(35, 35)
        Me.paars9.TabIndex = 1592
        Me.paars9.Visible = False
        Me.paars8.BackColor = System.Drawing.Color.Magenta
        Me.paars8.Location = New System.Drawing.Point(187, 53)
        Me.paars8.Name = "paars8"
        Me.paars8.Size = New System.Drawing.Size(35, 35)
        Me.paars8.TabIndex = 1591
        Me.paars8.Visible = False
        Me.paars7.BackColor = System.Drawing.Color.Magenta
        Me.paars7.Location = New System.Drawing.Point(187, 9)
        Me.paars7.Name = "paars7"
        Me.paars7.Size = New System.Drawing.Size(35, 35)
        Me.paars7.TabIndex = 1590
        Me.paars7.Visible = False
        Me.paars6.BackColor = System.Drawing.Color.Magenta
        Me.paars6.Location = New System.Drawing.Point(143, 53)
        Me.paars6.Name = "paars6"
        Me.paars6.Size = New System.Drawing.Size(35, 35)
        Me.paars6.TabIndex = 1589
        Me.paars6.Visible = False
        Me.paars5.BackColor = System.Drawing.Color.Magenta
        Me.paars5.Location = New System.Drawing.Point(143, 9)
        Me.paars5.Name = "paars5"
        Me.paars5.Size = New System.Drawing.Size(35, 35)
        Me.paars5.TabIndex = 1588
        Me.paars5.Visible = False
        Me.paars4.BackColor = System.Drawing.Color.Magenta
        Me.paars4.Location = New System.Drawing.Point(52, 53)
        Me.paars4.Name = "paars4"
        Me.paars4.Size = New System.Drawing.Size(35, 35)
        Me.paars4.TabIndex = 1587
        Me.paars4.Visible = False
        Me.paars3.BackColor = System.Drawing.Color.Magenta
        Me.paars3.Location = New System.Drawing.Point(52, 9)
        Me.paars3.Name = "paars3"
        Me.paars3.Size = New System.Drawing.Size(35, 35)
        Me.paars3.TabIndex = 1586
        Me.paars3.Visible = False
        Me.paars2.BackColor = System.Drawing.Color.Magenta
        Me.paars2.Location = New System.Drawing.Point(9, 53)
        Me.paars2.Name = "paars2"
        Me.paars2.Size = New System.Drawing.Size(35, 35)
        Me.paars2.TabIndex = 1585
        Me.paars2.Visible = False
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
        Me.Panel1b1.Location = New System.Drawing.Point(376, 64)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(330, 100)
        Me.Panel1b1.TabIndex = 1573
        Me.blauw1.BackColor = System.Drawing.Color.Red
        Me.blauw1.Location = New System.Drawing.Point(9, 9)
        Me.blauw1.Name = "blauw1"
        Me.blauw1.Size = New System.Drawing.Size(35, 35)
        Me.blauw1.TabIndex = 1607
        Me.blauw10.BackColor = System.Drawing.Color.Red
        Me.blauw10.Location = New System.Drawing.Point(285, 53)
        Me.blauw10.Name = "blauw10"
        Me.blauw10.Size = New System.Drawing.Size(35, 35)
        Me.blauw10.TabIndex = 1606
        Me.blauw9.BackColor = System.Drawing.Color.Red
        Me.blauw9.Location = New System.Drawing.Point(285, 9)
        Me.blauw9.Name = "blauw9"
        Me.blauw9.Size = New System.Drawing.Size(35, 35)
        Me.blauw9.TabIndex = 1605
        Me.blauw8.BackColor = System.Drawing.Color.Red
        Me.blauw8.Location = New System.Drawing.Point(187, 53)
        Me.blauw8.Name = "blauw8"
        Me.blauw8.Size = New System.Drawing.Size(35, 35)
        Me.blauw8.TabIndex = 1604
        Me.blauw7.BackColor = System.Drawing.Color.Red
        Me.blauw7.Location = New System.Drawing.Point(187, 9)
        Me.blauw7.Name = "blauw7"
        Me.blauw7.Size = New System.Drawing.Size(35, 35)
        Me.blauw7.TabIndex = 1603
        Me.blauw6.BackColor = System.Drawing.Color.Red
        Me.blauw6.Location = New System.Drawing.Point(143, 53)
        Me.blauw6.Name = "blauw6"
        Me.blauw6.Size = New System.Drawing.Size(35, 35)
        Me.blauw6.TabIndex = 1602
        Me.blauw5.BackColor = System.Drawing.Color.Red
        Me.blauw5.Location = New System.Drawing.Point(143, 9)
        Me.blauw5.Name = "blauw5"
        Me.blauw5.Size = New System.Drawing.Size(35, 35)
        Me.blauw5.TabIndex = 1601
        Me.blauw4.BackColor = System.Drawing.Color.Red
        Me.blauw4.Location = New System.Drawing.Point(52, 53)
        Me.blauw4.Name = "blauw4"
        Me.blauw4.Size = New System.Drawing.Size(35, 35)
        Me.blauw4.TabIndex = 1600
        Me.blauw3.BackColor = System.Drawing.Color.Red
        Me.blauw3.Location = New System.Drawing.Point(52, 9)
        Me.blauw3.Name = "blauw3"
        Me.blauw3.Size = New System.Drawing.Size(35, 35)
        Me.blauw3.TabIndex = 1599
        Me.blauw2.BackColor = System.Drawing.Color.Red
        Me.blauw2.Location = New System.Drawing.Point(9, 53)
        Me.blauw2.Name = "blauw2"
        Me.blauw2.Size = New System.Drawing.Size(35, 35)
        Me.blauw2.TabIndex = 1598
        Me.Panel1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1d.Controls.Add(Me.verschil)
        Me.Panel1d.Controls.Add(Me.aftrekker)
        Me.Panel1d.Controls.Add(Me.E2)
        Me.Panel1d.Controls.Add(Me.aftrektal)
        Me.Panel1d.Controls.Add(Me.min3)
        Me.Panel1d.Controls.Add(Me.is2)
        Me.Panel1d.Location = New System.Drawing.Point(5, 409)
        Me.Panel1d.Name = "Panel1d"
        Me.Panel1d.Size = New System.Drawing.Size(867, 64)
        Me.Panel1d.TabIndex = 3
        Me.verschil.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.verschil.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil.ForeColor = System.Drawing.Color.SandyBrown
        Me.verschil.Location = New System.Drawing.Point(708, 5)
        Me.verschil.Name = "verschil"
        Me.verschil.Size = New System.Drawing.Size(51, 48)
        Me.verschil.TabIndex = 1635
        Me.verschil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrekker.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrekker.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker.ForeColor = System.Drawing.Color.SandyBrown
        Me.aftrekker.Location = New System.Drawing.Point(387, 5)
        Me.aftrekker.Name = "aftrekker"
        Me.aftrekker.Size = New System.Drawing.Size(51, 48)
        Me.aftrekker.TabIndex = 1634
        Me.aftrekker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.E2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.SandyBrown
        Me.E2.Location = New System.Drawing.Point(557, 5)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(51, 48)
        Me.E2.TabIndex = 1633
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrektal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrektal.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal.ForeColor = System.Drawing.Color.SandyBrown
        Me.aftrektal.Location = New System.Drawing.Point(172, 5)
        Me.aftrektal.Name = "aftrektal"
        Me.aftrektal.Size = New System.Drawing.Size(51, 48)
        Me.aftrektal.TabIndex = 1632
        Me.aftrektal.Text = "8"
        Me.aftrektal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min3.BackColor = System.Drawing.Color.Blue
        Me.min3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min3.ForeColor = System.Drawing.Color.Blue
        Me.min3.Location = New System.Drawing.Point(303, 28)
        Me.min3.Name = "min3"
        Me.min3.Size = New System.Drawing.Size(20, 4)
        Me.min3.TabIndex = 1631
        Me.min3.Text = "-"
        Me.min3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min3.Visible = False
        Me.is2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Blue
        Me.is2.Location = New System.Drawing.Point(558, 6)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(48, 48)
        Me.is2.TabIndex = 1630
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is2.Visible = False
        Me.panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1c.Controls.Add(Me.min4)
        Me.panel1c.Controls.Add(Me.Panel1c1)
        Me.panel1c.Controls.Add(Me.panel2c3)
        Me.panel1c.Controls.Add(Me.raam7)
        Me.panel1c.Controls.Add(Me.raam5)
        Me.panel1c.Controls.Add(Me.raam8)
        Me.panel1c.Controls.Add(Me.raam6)
        Me.panel1c.Controls.Add(Me.stok6)
        Me.panel1c.Controls.Add(Me.stok4)
        Me.panel1c.Controls.Add(Me.stok5)
        Me.panel1c.Controls.Add(Me.stok3)
        Me.panel1c.Controls.Add(Me.E1)
        Me.panel1c.Controls.Add(Me.panel2c4)
        Me.panel1c.Controls.Add(Me.panel2c2)
        Me.panel1c.Controls.Add(Me.af)
        Me.panel1c.Controls.Add(Me.min2)
        Me.panel1c.Controls.Add(Me.is1)
        Me.panel1c.Controls.Add(Me.Panel1c2)
        Me.panel1c.Location = New System.Drawing.Point(5, 276)
        Me.panel1c.Name = "panel1c"
        Me.panel1c.Size = New System.Drawing.Size(867, 133)
        Me.panel1c.TabIndex = 2
        Me.min4.BackColor = System.Drawing.Color.Blue
        Me.min4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min4.ForeColor = System.Drawing.Color.Blue
        Me.min4.Location = New System.Drawing.Point(128, 99)
        Me.min4.Name = "min4"
        Me.min4.Size = New System.Drawing.Size(20, 4)
        Me.min4.TabIndex = 4381
        Me.min4.Text = "-"
        Me.min4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min4.Visible = False
        Me.Panel1c1.BackColor = System.Drawing.Color.Black
        Me.Panel1c1.Controls.Add(Me.AE)
        Me.Panel1c1.Controls.Add(Me.AT)
        Me.Panel1c1.Location = New System.Drawing.Point(168, 15)
        Me.Panel1c1.Name = "Panel1c1"
        Me.Panel1c1.Size = New System.Drawing.Size(58, 50)
        Me.Panel1c1.TabIndex = 4380
        Me.AE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AE.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AE.ForeColor = System.Drawing.Color.SandyBrown
        Me.AE.Location = New System.Drawing.Point(29, 1)
        Me.AE.Name = "AE"
        Me.AE.Size = New System.Drawing.Size(28, 48)
        Me.AE.TabIndex = 952
        Me.AE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AT.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AT.ForeColor = System.Drawing.Color.Red
        Me.AT.Location = New System.Drawing.Point(1, 1)
        Me.AT.Name = "AT"
        Me.AT.Size = New System.Drawing.Size(28, 48)
        Me.AT.TabIndex = 951
        Me.AT.Text = "?"
        Me.AT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.panel2c3.BackColor = System.Drawing.Color.Blue
        Me.panel2c3.Controls.Add(Me.verschil0)
        Me.panel2c3.Location = New System.Drawing.Point(706, 13)
        Me.panel2c3.Name = "panel2c3"
        Me.panel2c3.Size = New System.Drawing.Size(55, 52)
        Me.panel2c3.TabIndex = 4379
        Me.panel2c3.Visible = False
        Me.verschil0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil0.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil0.ForeColor = System.Drawing.Color.SandyBrown
        Me.verschil0.Location = New System.Drawing.Point(2, 2)
        Me.verschil0.Name = "verschil0"
        Me.verschil0.Size = New System.Drawing.Size(51, 48)
        Me.verschil0.TabIndex = 1600
        Me.verschil0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raam7.BackColor = System.Drawing.Color.Red
        Me.raam7.Location = New System.Drawing.Point(774, 4)
        Me.raam7.Name = "raam7"
        Me.raam7.Size = New System.Drawing.Size(4, 68)
        Me.raam7.TabIndex = 2090
        Me.raam7.Visible = False
        Me.raam5.BackColor = System.Drawing.Color.Red
        Me.raam5.Location = New System.Drawing.Point(154, 6)
        Me.raam5.Name = "raam5"
        Me.raam5.Size = New System.Drawing.Size(4, 65)
        Me.raam5.TabIndex = 2089
        Me.raam5.Visible = False
        Me.raam8.BackColor = System.Drawing.Color.Red
        Me.raam8.ForeColor = System.Drawing.Color.Black
        Me.raam8.Location = New System.Drawing.Point(155, 69)
        Me.raam8.Name = "raam8"
        Me.raam8.Size = New System.Drawing.Size(620, 4)
        Me.raam8.TabIndex = 2088
        Me.raam8.Visible = False
        Me.raam6.BackColor = System.Drawing.Color.Red
        Me.raam6.ForeColor = System.Drawing.Color.Black
        Me.raam6.Location = New System.Drawing.Point(158, 4)
        Me.raam6.Name = "raam6"
        Me.raam6.Size = New System.Drawing.Size(620, 4)
        Me.raam6.TabIndex = 2087
        Me.raam6.Visible = False
        Me.stok6.BackColor = System.Drawing.Color.Black
        Me.stok6.Location = New System.Drawing.Point(435, 98)
        Me.stok6.Name = "stok6"
        Me.stok6.Size = New System.Drawing.Size(123, 3)
        Me.stok6.TabIndex = 2086
        Me.stok6.Visible = False
        Me.stok4.BackColor = System.Drawing.Color.Black
        Me.stok4.Location = New System.Drawing.Point(226, 100)
        Me.stok4.Name = "stok4"
        Me.stok4.Size = New System.Drawing.Size(163, 3)
        Me.stok4.TabIndex = 2085
        Me.stok4.Visible = False
        Me.stok5.BackColor = System.Drawing.Color.Black
        Me.stok5.Location = New System.Drawing.Point(432, 63)
        Me.stok5.Name = "stok5"
        Me.stok5.Size = New System.Drawing.Size(3, 38)
        Me.stok5.TabIndex = 2084
        Me.stok5.Visible = False
        Me.stok3.BackColor = System.Drawing.Color.Black
        Me.stok3.Location = New System.Drawing.Point(387, 63)
        Me.stok3.Name = "stok3"
        Me.stok3.Size = New System.Drawing.Size(3, 40)
        Me.stok3.TabIndex = 2083
        Me.stok3.Visible = False
        Me.E1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.E1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.SandyBrown
        Me.E1.Location = New System.Drawing.Point(557, 75)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(51, 48)
        Me.E1.TabIndex = 2082
        Me.E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.panel2c4.BackColor = System.Drawing.Color.Black
        Me.panel2c4.Controls.Add(Me.tienE)
        Me.panel2c4.Controls.Add(Me.tienT)
        Me.panel2c4.Location = New System.Drawing.Point(168, 76)
        Me.panel2c4.Name = "panel2c4"
        Me.panel2c4.Size = New System.Drawing.Size(58, 50)
        Me.panel2c4.TabIndex = 2081
        Me.panel2c4.Visible = False
        Me.tienE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tienE.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienE.ForeColor = System.Drawing.Color.SandyBrown
        Me.tienE.Location = New System.Drawing.Point(29, 1)
        Me.tienE.Name = "tienE"
        Me.tienE.Size = New System.Drawing.Size(28, 48)
        Me.tienE.TabIndex = 1615
        Me.tienE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tienT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tienT.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienT.ForeColor = System.Drawing.Color.Red
        Me.tienT.Location = New System.Drawing.Point(1, 1)
        Me.tienT.Name = "tienT"
        Me.tienT.Size = New System.Drawing.Size(28, 48)
        Me.tienT.TabIndex = 1614
        Me.tienT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.panel2c2.BackColor = System.Drawing.Color.Black
        Me.panel2c2.Controls.Add(Me.afE)
        Me.panel2c2.Controls.Add(Me.afT)
        Me.panel2c2.Location = New System.Drawing.Point(382, 15)
        Me.panel2c2.Name = "panel2c2"
        Me.panel2c2.Size = New System.Drawing.Size(58, 50)
        Me.panel2c2.TabIndex = 2080
        Me.panel2c2.Visible = False
        Me.afE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.afE.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afE.ForeColor = System.Drawing.Color.SandyBrown
        Me.afE.Location = New System.Drawing.Point(29, 1)
        Me.afE.Name = "afE"
        Me.afE.Size = New System.Drawing.Size(28, 48)
        Me.afE.TabIndex = 958
        Me.afE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.afT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.afT.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.afT.ForeColor = System.Drawing.Color.Red
    End Sub

End Class
