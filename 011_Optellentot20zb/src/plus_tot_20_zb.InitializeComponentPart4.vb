Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_20_zb))
        '
        'Rood4
        '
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
        Me.Panel1a2.Location = New System.Drawing.Point(5, 201)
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
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.LightGreen
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(770, 145)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(42, 42)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4369
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(757, 138)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 2081
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(757, 140)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 2080
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'goed3a
        '
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(721, 63)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(140, 140)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 2079
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'plus1a1
        '
        Me.plus1a1.BackColor = System.Drawing.Color.LightGreen
        Me.plus1a1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1a1.ForeColor = System.Drawing.Color.Blue
        Me.plus1a1.Location = New System.Drawing.Point(342, 171)
        Me.plus1a1.Name = "plus1a1"
        Me.plus1a1.Size = New System.Drawing.Size(36, 61)
        Me.plus1a1.TabIndex = 2078
        Me.plus1a1.Text = "+"
        Me.plus1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stok2
        '
        Me.stok2.BackColor = System.Drawing.Color.Black
        Me.stok2.Location = New System.Drawing.Point(439, 329)
        Me.stok2.Name = "stok2"
        Me.stok2.Size = New System.Drawing.Size(3, 25)
        Me.stok2.TabIndex = 2077
        '
        'stok1
        '
        Me.stok1.BackColor = System.Drawing.Color.Black
        Me.stok1.Location = New System.Drawing.Point(265, 323)
        Me.stok1.Name = "stok1"
        Me.stok1.Size = New System.Drawing.Size(3, 30)
        Me.stok1.TabIndex = 2076
        '
        'Panel1b2
        '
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
        Me.Panel1b2.Location = New System.Drawing.Point(385, 201)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(330, 130)
        Me.Panel1b2.TabIndex = 1574
        '
        'paars1
        '
        Me.paars1.BackColor = System.Drawing.Color.Magenta
        Me.paars1.Location = New System.Drawing.Point(10, 13)
        Me.paars1.Name = "paars1"
        Me.paars1.Size = New System.Drawing.Size(45, 45)
        Me.paars1.TabIndex = 1594
        Me.paars1.Visible = False
        '
        'paars10
        '
        Me.paars10.BackColor = System.Drawing.Color.Magenta
        Me.paars10.Location = New System.Drawing.Point(270, 68)
        Me.paars10.Name = "paars10"
        Me.paars10.Size = New System.Drawing.Size(45, 45)
        Me.paars10.TabIndex = 1593
        Me.paars10.Visible = False
        '
        'paars9
        '
        Me.paars9.BackColor = System.Drawing.Color.Magenta
        Me.paars9.Location = New System.Drawing.Point(270, 13)
        Me.paars9.Name = "paars9"
        Me.paars9.Size = New System.Drawing.Size(45, 45)
        Me.paars9.TabIndex = 1592
        Me.paars9.Visible = False
        '
        'paars8
        '
        Me.paars8.BackColor = System.Drawing.Color.Magenta
        Me.paars8.Location = New System.Drawing.Point(193, 68)
        Me.paars8.Name = "paars8"
        Me.paars8.Size = New System.Drawing.Size(45, 45)
        Me.paars8.TabIndex = 1591
        Me.paars8.Visible = False
        '
        'paars7
        '
        Me.paars7.BackColor = System.Drawing.Color.Magenta
        Me.paars7.Location = New System.Drawing.Point(193, 13)
        Me.paars7.Name = "paars7"
        Me.paars7.Size = New System.Drawing.Size(45, 45)
        Me.paars7.TabIndex = 1590
        Me.paars7.Visible = False
        '
        'paars6
        '
        Me.paars6.BackColor = System.Drawing.Color.Magenta
        Me.paars6.Location = New System.Drawing.Point(138, 68)
        Me.paars6.Name = "paars6"
        Me.paars6.Size = New System.Drawing.Size(45, 45)
        Me.paars6.TabIndex = 1589
        Me.paars6.Visible = False
        '
        'paars5
        '
        Me.paars5.BackColor = System.Drawing.Color.Magenta
        Me.paars5.Location = New System.Drawing.Point(138, 13)
        Me.paars5.Name = "paars5"
        Me.paars5.Size = New System.Drawing.Size(45, 45)
        Me.paars5.TabIndex = 1588
        Me.paars5.Visible = False
        '
        'paars4
        '
        Me.paars4.BackColor = System.Drawing.Color.Magenta
        Me.paars4.Location = New System.Drawing.Point(64, 68)
        Me.paars4.Name = "paars4"
        Me.paars4.Size = New System.Drawing.Size(45, 45)
        Me.paars4.TabIndex = 1587
        Me.paars4.Visible = False
        '
        'paars3
        '
        Me.paars3.BackColor = System.Drawing.Color.Magenta
        Me.paars3.Location = New System.Drawing.Point(64, 13)
        Me.paars3.Name = "paars3"
        Me.paars3.Size = New System.Drawing.Size(45, 45)
        Me.paars3.TabIndex = 1586
        Me.paars3.Visible = False
        '
        'paars2
        '
        Me.paars2.BackColor = System.Drawing.Color.Magenta
        Me.paars2.Location = New System.Drawing.Point(10, 68)
        Me.paars2.Name = "paars2"
        Me.paars2.Size = New System.Drawing.Size(45, 45)
        Me.paars2.TabIndex = 1585
        Me.paars2.Visible = False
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
        Me.Panel1b1.Location = New System.Drawing.Point(385, 73)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(330, 130)
        Me.Panel1b1.TabIndex = 1573
        '
        'blauw1
        '
        Me.blauw1.BackColor = System.Drawing.Color.Red
        Me.blauw1.Location = New System.Drawing.Point(10, 13)
        Me.blauw1.Name = "blauw1"
        Me.blauw1.Size = New System.Drawing.Size(45, 45)
        Me.blauw1.TabIndex = 1607
        '
        'blauw10
        '
        Me.blauw10.BackColor = System.Drawing.Color.Red
        Me.blauw10.Location = New System.Drawing.Point(270, 68)
        Me.blauw10.Name = "blauw10"
        Me.blauw10.Size = New System.Drawing.Size(45, 45)
        Me.blauw10.TabIndex = 1606
        '
        'blauw9
        '
        Me.blauw9.BackColor = System.Drawing.Color.Red
        Me.blauw9.Location = New System.Drawing.Point(270, 13)
        Me.blauw9.Name = "blauw9"
        Me.blauw9.Size = New System.Drawing.Size(45, 45)
        Me.blauw9.TabIndex = 1605
        '
        'blauw8
        '
        Me.blauw8.BackColor = System.Drawing.Color.Red
        Me.blauw8.Location = New System.Drawing.Point(193, 68)
        Me.blauw8.Name = "blauw8"
        Me.blauw8.Size = New System.Drawing.Size(45, 45)
        Me.blauw8.TabIndex = 1604
        '
        'blauw7
        '
        Me.blauw7.BackColor = System.Drawing.Color.Red
        Me.blauw7.Location = New System.Drawing.Point(193, 13)
        Me.blauw7.Name = "blauw7"
        Me.blauw7.Size = New System.Drawing.Size(45, 45)
        Me.blauw7.TabIndex = 1603
        '
        'blauw6
        '
        Me.blauw6.BackColor = System.Drawing.Color.Red
        Me.blauw6.Location = New System.Drawing.Point(138, 68)
        Me.blauw6.Name = "blauw6"
        Me.blauw6.Size = New System.Drawing.Size(45, 45)
        Me.blauw6.TabIndex = 1602
        '
        'blauw5
        '
        Me.blauw5.BackColor = System.Drawing.Color.Red
        Me.blauw5.Location = New System.Drawing.Point(138, 13)
        Me.blauw5.Name = "blauw5"
        Me.blauw5.Size = New System.Drawing.Size(45, 45)
        Me.blauw5.TabIndex = 1601
        '
        'blauw4
        '
        Me.blauw4.BackColor = System.Drawing.Color.Red
        Me.blauw4.Location = New System.Drawing.Point(64, 68)
        Me.blauw4.Name = "blauw4"
        Me.blauw4.Size = New System.Drawing.Size(45, 45)
        Me.blauw4.TabIndex = 1600
        '
        'blauw3
        '
        Me.blauw3.BackColor = System.Drawing.Color.Red
        Me.blauw3.Location = New System.Drawing.Point(64, 13)
        Me.blauw3.Name = "blauw3"
        Me.blauw3.Size = New System.Drawing.Size(45, 45)
        Me.blauw3.TabIndex = 1599
        '
        'blauw2
        '
        Me.blauw2.BackColor = System.Drawing.Color.Red
        Me.blauw2.Location = New System.Drawing.Point(9, 68)
        Me.blauw2.Name = "blauw2"
        Me.blauw2.Size = New System.Drawing.Size(45, 45)
        Me.blauw2.TabIndex = 1598
        '
        'Panel1d
        '
        Me.Panel1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1d.Controls.Add(Me.plus1a3)
        Me.Panel1d.Controls.Add(Me.som1b)
        Me.Panel1d.Controls.Add(Me.term1b2)
        Me.Panel1d.Controls.Add(Me.is1a2)
        Me.Panel1d.Controls.Add(Me.term1b1)
        Me.Panel1d.Location = New System.Drawing.Point(4, 411)
        Me.Panel1d.Name = "Panel1d"
        Me.Panel1d.Size = New System.Drawing.Size(872, 62)
        Me.Panel1d.TabIndex = 3
        '
        'plus1a3
        '
        Me.plus1a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1a3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1a3.ForeColor = System.Drawing.Color.Blue
        Me.plus1a3.Location = New System.Drawing.Point(338, -3)
        Me.plus1a3.Name = "plus1a3"
        Me.plus1a3.Size = New System.Drawing.Size(30, 64)
        Me.plus1a3.TabIndex = 1630
        Me.plus1a3.Text = "+"
        Me.plus1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som1b
        '
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som1b.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.SandyBrown
        Me.som1b.Location = New System.Drawing.Point(651, 6)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(51, 48)
        Me.som1b.TabIndex = 1629
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term1b2
        '
        Me.term1b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.term1b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.term1b2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1b2.ForeColor = System.Drawing.Color.SandyBrown
        Me.term1b2.Location = New System.Drawing.Point(409, 6)
        Me.term1b2.Name = "term1b2"
        Me.term1b2.Size = New System.Drawing.Size(51, 48)
        Me.term1b2.TabIndex = 1628
        Me.term1b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1a2
        '
        Me.is1a2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a2.ForeColor = System.Drawing.Color.Blue
        Me.is1a2.Location = New System.Drawing.Point(522, 6)
        Me.is1a2.Name = "is1a2"
        Me.is1a2.Size = New System.Drawing.Size(48, 45)
        Me.is1a2.TabIndex = 1627
        Me.is1a2.Text = "="
        Me.is1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term1b1
        '
        Me.term1b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.term1b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.term1b1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1b1.ForeColor = System.Drawing.Color.SandyBrown
        Me.term1b1.Location = New System.Drawing.Point(229, 6)
        Me.term1b1.Name = "term1b1"
        Me.term1b1.Size = New System.Drawing.Size(48, 48)
        Me.term1b1.TabIndex = 1626
        Me.term1b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panel1c
        '
        Me.panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1c.Controls.Add(Me.Panel1c1)
        Me.panel1c.Controls.Add(Me.Panel1c2)
        Me.panel1c.Controls.Add(Me.plus1a2)
        Me.panel1c.Controls.Add(Me.term1a2)
        Me.panel1c.Controls.Add(Me.is1a1)
        Me.panel1c.Location = New System.Drawing.Point(4, 345)
        Me.panel1c.Name = "panel1c"
        Me.panel1c.Size = New System.Drawing.Size(872, 64)
        Me.panel1c.TabIndex = 2
        '
        'Panel1c1
        '
        Me.Panel1c1.BackColor = System.Drawing.Color.Black
        Me.Panel1c1.Controls.Add(Me.termE1a1)
        Me.Panel1c1.Controls.Add(Me.termT1a1)
        Me.Panel1c1.Location = New System.Drawing.Point(232, 7)
        Me.Panel1c1.Name = "Panel1c1"
        Me.Panel1c1.Size = New System.Drawing.Size(56, 50)
        Me.Panel1c1.TabIndex = 2077
        '
        'termE1a1
        '
        Me.termE1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termE1a1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termE1a1.ForeColor = System.Drawing.Color.SandyBrown
        Me.termE1a1.Location = New System.Drawing.Point(25, 1)
        Me.termE1a1.Name = "termE1a1"
        Me.termE1a1.Size = New System.Drawing.Size(30, 48)
        Me.termE1a1.TabIndex = 2072
        Me.termE1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termT1a1
        '
        Me.termT1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termT1a1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termT1a1.ForeColor = System.Drawing.Color.Red
        Me.termT1a1.Location = New System.Drawing.Point(1, 1)
        Me.termT1a1.Name = "termT1a1"
        Me.termT1a1.Size = New System.Drawing.Size(28, 48)
        Me.termT1a1.TabIndex = 2071
        Me.termT1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1c2
        '
        Me.Panel1c2.BackColor = System.Drawing.Color.Blue
        Me.Panel1c2.Controls.Add(Me.somE1a1)
        Me.Panel1c2.Controls.Add(Me.somT1a1)
        Me.Panel1c2.Location = New System.Drawing.Point(649, 6)
        Me.Panel1c2.Name = "Panel1c2"
        Me.Panel1c2.Size = New System.Drawing.Size(58, 52)
        Me.Panel1c2.TabIndex = 2076
        '
        'somE1a1
        '
        Me.somE1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somE1a1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE1a1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.somE1a1.Location = New System.Drawing.Point(28, 2)
        Me.somE1a1.Name = "somE1a1"
        Me.somE1a1.Size = New System.Drawing.Size(28, 48)
        Me.somE1a1.TabIndex = 2074
        Me.somE1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT1a1
        '
        Me.somT1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somT1a1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT1a1.ForeColor = System.Drawing.Color.Red
        Me.somT1a1.Location = New System.Drawing.Point(2, 2)
        Me.somT1a1.Name = "somT1a1"
        Me.somT1a1.Size = New System.Drawing.Size(28, 48)
        Me.somT1a1.TabIndex = 2073
        Me.somT1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1a2
        '
        Me.plus1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1a2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1a2.ForeColor = System.Drawing.Color.Blue
        Me.plus1a2.Location = New System.Drawing.Point(336, 1)
        Me.plus1a2.Name = "plus1a2"
        Me.plus1a2.Size = New System.Drawing.Size(30, 59)
        Me.plus1a2.TabIndex = 2074
        Me.plus1a2.Text = "+"
        Me.plus1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term1a2
        '
        Me.term1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term1a2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.term1a2.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1a2.ForeColor = System.Drawing.Color.SandyBrown
        Me.term1a2.Location = New System.Drawing.Point(409, 8)
        Me.term1a2.Name = "term1a2"
        Me.term1a2.Size = New System.Drawing.Size(51, 48)
        Me.term1a2.TabIndex = 2073
        Me.term1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1a1
        '
        Me.is1a1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a1.ForeColor = System.Drawing.Color.Blue
        Me.is1a1.Location = New System.Drawing.Point(524, 5)
        Me.is1a1.Name = "is1a1"
        Me.is1a1.Size = New System.Drawing.Size(48, 48)
        Me.is1a1.TabIndex = 2068
        Me.is1a1.Text = "="
        Me.is1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1500
        '
        Me.Timer1500.Enabled = True
        Me.Timer1500.Interval = 1500
        '
        'raad0b
        '
        Me.raad0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0b.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0b.ForeColor = System.Drawing.Color.Blue
        Me.raad0b.Location = New System.Drawing.Point(17, 578)
        Me.raad0b.Name = "raad0b"
        Me.raad0b.Size = New System.Drawing.Size(870, 44)
        Me.raad0b.TabIndex = 4354
        Me.raad0b.Text = "Als je al weet hoe het moet, klik dan         ."
        Me.raad0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info2a
        '
        Me.info2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.info2a.Cursor = System.Windows.Forms.Cursors.No
        Me.info2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2a.ForeColor = System.Drawing.Color.Blue
        Me.info2a.Location = New System.Drawing.Point(20, 575)
        Me.info2a.Name = "info2a"
        Me.info2a.Size = New System.Drawing.Size(868, 44)
        Me.info2a.TabIndex = 4356
        Me.info2a.Text = "Probeer juist en vlug te werken."
        Me.info2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info2a.Visible = False
        '
        'btJa
        '
        Me.btJa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btJa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btJa.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btJa.ForeColor = System.Drawing.Color.Blue
        Me.btJa.Location = New System.Drawing.Point(570, 579)
        Me.btJa.Name = "btJa"
        Me.btJa.Size = New System.Drawing.Size(70, 40)
        Me.btJa.TabIndex = 4362
        Me.btJa.Text = "Ja"
        Me.btJa.UseVisualStyleBackColor = False
        Me.btJa.Visible = False
        '
        'btNee
        '
        Me.btNee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btNee.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btNee.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNee.ForeColor = System.Drawing.Color.Blue
        Me.btNee.Location = New System.Drawing.Point(679, 580)
        Me.btNee.Name = "btNee"
        Me.btNee.Size = New System.Drawing.Size(79, 40)
        Me.btNee.TabIndex = 4361
        Me.btNee.Text = "Nee"
        Me.btNee.UseVisualStyleBackColor = False
        Me.btNee.Visible = False
        '
        'lbTijd2
        '
        Me.lbTijd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTijd2.Location = New System.Drawing.Point(866, 632)
        Me.lbTijd2.Name = "lbTijd2"
        Me.lbTijd2.Size = New System.Drawing.Size(66, 42)
        Me.lbTijd2.TabIndex = 4365
        Me.lbTijd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd2.Visible = False
        '
        'lbTijd1
        '
        Me.lbTijd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd1.ForeColor = System.Drawing.Color.Magenta
        Me.lbTijd1.Location = New System.Drawing.Point(865, 632)
        Me.lbTijd1.Name = "lbTijd1"
        Me.lbTijd1.Size = New System.Drawing.Size(66, 42)
        Me.lbTijd1.TabIndex = 4364
        Me.lbTijd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd1.Visible = False
        '
        'lbSec
        '
        Me.lbSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSec.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSec.ForeColor = System.Drawing.Color.Magenta
        Me.lbSec.Location = New System.Drawing.Point(927, 632)
        Me.lbSec.Name = "lbSec"
        Me.lbSec.Size = New System.Drawing.Size(60, 42)
        Me.lbSec.TabIndex = 4363
        Me.lbSec.Text = "sec."
        Me.lbSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSec.Visible = False
        '
        'tChrono
        '
        Me.tChrono.Interval = 1000
        '
        'btHier1
        '
        Me.btHier1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier1.ForeColor = System.Drawing.Color.Blue
        Me.btHier1.Location = New System.Drawing.Point(631, 580)
        Me.btHier1.Name = "btHier1"
        Me.btHier1.Size = New System.Drawing.Size(70, 40)
        Me.btHier1.TabIndex = 4370
        Me.btHier1.Text = "hier"
        Me.btHier1.UseVisualStyleBackColor = False
        Me.btHier1.Visible = False
        '
        'btHier2
        '
        Me.btHier2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier2.ForeColor = System.Drawing.Color.Blue
        Me.btHier2.Location = New System.Drawing.Point(630, 579)
        Me.btHier2.Name = "btHier2"
        Me.btHier2.Size = New System.Drawing.Size(70, 40)
        Me.btHier2.TabIndex = 4371
        Me.btHier2.Text = "hier"
        Me.btHier2.UseVisualStyleBackColor = False
        Me.btHier2.Visible = False
        '
        'Streep2
        '
        Me.Streep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep2.Location = New System.Drawing.Point(526, 564)
        Me.Streep2.Name = "Streep2"
        Me.Streep2.Size = New System.Drawing.Size(75, 4)
        Me.Streep2.TabIndex = 4379
        Me.Streep2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep2.Visible = False
        '
        'Streep1
        '
        Me.Streep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep1.Location = New System.Drawing.Point(384, 564)
        Me.Streep1.Name = "Streep1"
        Me.Streep1.Size = New System.Drawing.Size(75, 4)
        Me.Streep1.TabIndex = 4378
        Me.Streep1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep1.Visible = False
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 525)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(885, 50)
        Me.raad4.TabIndex = 4377
        Me.raad4.Text = "Proficiat ! ...    5 + 13   =   13 + 5   =  18"
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Purple
        Me.raad3.Location = New System.Drawing.Point(10, 525)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(885, 50)
        Me.raad3.TabIndex = 4376
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 525)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(885, 50)
        Me.raad1.TabIndex = 4374
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'btHier
        '
        Me.btHier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier.ForeColor = System.Drawing.Color.Red
        Me.btHier.Location = New System.Drawing.Point(287, 530)
        Me.btHier.Name = "btHier"
        Me.btHier.Size = New System.Drawing.Size(70, 40)
        Me.btHier.TabIndex = 4373
        Me.btHier.Text = "hier"
        Me.btHier.UseVisualStyleBackColor = False
        Me.btHier.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 525)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(885, 50)
        Me.raad0.TabIndex = 4372
        Me.raad0.Text = "Klik            om te zien hoe het moet."
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4390
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4389
        Me.aan.TabStop = False
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4388
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4387
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel5)
        Me.punten.Controls.Add(Me.lbTel)
        Me.punten.Controls.Add(Me.lbTel6)
        Me.punten.Controls.Add(Me.lbTel7)
        Me.punten.Controls.Add(Me.lbTel4)
        Me.punten.Controls.Add(Me.Label54)
        Me.punten.Controls.Add(Me.lbOp)
        Me.punten.Controls.Add(Me.lbTel1)
        Me.punten.Controls.Add(Me.Label52)
        Me.punten.Controls.Add(Me.lbTel2)
        Me.punten.Controls.Add(Me.lbTel3)
        Me.punten.Controls.Add(Me.Label55)
        Me.punten.Controls.Add(Me.lbTot)
        Me.punten.Controls.Add(Me.lbGoed)
        Me.punten.Controls.Add(Me.Label53)
        Me.punten.Controls.Add(Me.lbFout)
        Me.punten.Cursor = System.Windows.Forms.Cursors.No
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 5127
        Me.punten.Visible = False
        '
        'lbTel8
        '
        Me.lbTel8.AutoSize = True
        Me.lbTel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel8.Location = New System.Drawing.Point(448, 9)
        Me.lbTel8.Name = "lbTel8"
        Me.lbTel8.Size = New System.Drawing.Size(15, 16)
        Me.lbTel8.TabIndex = 3702
        Me.lbTel8.Text = "0"
        Me.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel8.Visible = False
        '
        'lbTel5
        '
        Me.lbTel5.AutoSize = True
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel5.Location = New System.Drawing.Point(246, 9)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Size = New System.Drawing.Size(15, 16)
        Me.lbTel5.TabIndex = 3701
        Me.lbTel5.Text = "0"
        Me.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel5.Visible = False
        '
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel.Location = New System.Drawing.Point(543, 10)
        Me.lbTel.Name = "lbTel"
        Me.lbTel.Size = New System.Drawing.Size(16, 15)
        Me.lbTel.TabIndex = 3700
        Me.lbTel.Text = "0"
        Me.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel.Visible = False
        '
        'lbTel6
        '
        Me.lbTel6.AutoSize = True
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel6.Location = New System.Drawing.Point(348, 9)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Size = New System.Drawing.Size(15, 16)
        Me.lbTel6.TabIndex = 3700
        Me.lbTel6.Text = "0"
        Me.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel6.Visible = False
        '
        'lbTel7
        '
        Me.lbTel7.AutoSize = True
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel7.Location = New System.Drawing.Point(398, 9)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Size = New System.Drawing.Size(15, 16)
        Me.lbTel7.TabIndex = 3699
        Me.lbTel7.Text = "0"
        Me.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel7.Visible = False
        '
        'lbTel4
        '
        Me.lbTel4.AutoSize = True
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel4.Location = New System.Drawing.Point(196, 9)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Size = New System.Drawing.Size(15, 16)
        Me.lbTel4.TabIndex = 3698
        Me.lbTel4.Text = "0"
        Me.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel4.Visible = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbOp
        '
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(776, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = True
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel1.Location = New System.Drawing.Point(0, 9)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(15, 16)
        Me.lbTel1.TabIndex = 3697
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(729, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = True
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel2.Location = New System.Drawing.Point(50, 9)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Size = New System.Drawing.Size(15, 16)
        Me.lbTel2.TabIndex = 3696
        Me.lbTel2.Text = "0"
        Me.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.Visible = False
        '
        'lbTel3
        '
        Me.lbTel3.AutoSize = True
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel3.Location = New System.Drawing.Point(146, 9)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Size = New System.Drawing.Size(15, 16)
        Me.lbTel3.TabIndex = 3695
        Me.lbTel3.Text = "0"
        Me.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel3.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
