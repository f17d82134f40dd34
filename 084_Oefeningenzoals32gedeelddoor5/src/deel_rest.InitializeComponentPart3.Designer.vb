Partial Class deel_rest
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deel_rest))
        '
        'lbFout
        '
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.titel)
        Me.Panel1.Controls.Add(Me.Panel01)
        Me.Panel1.Controls.Add(Me.Panel1b)
        Me.Panel1.Location = New System.Drawing.Point(12, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 590)
        Me.Panel1.TabIndex = 5131
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(232, 15)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(427, 42)
        Me.titel.TabIndex = 5139
        Me.titel.Text = "Maak de deling in twee stappen."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01.Controls.Add(Me.tip)
        Me.Panel01.Controls.Add(Me.Panel1a1)
        Me.Panel01.Controls.Add(Me.gelijk3)
        Me.Panel01.Controls.Add(Me.gelijk2)
        Me.Panel01.Controls.Add(Me.gelijk1)
        Me.Panel01.Controls.Add(Me.goed3)
        Me.Panel01.Controls.Add(Me.fout1)
        Me.Panel01.Controls.Add(Me.goed1)
        Me.Panel01.Controls.Add(Me.goed2)
        Me.Panel01.Controls.Add(Me.Panel13)
        Me.Panel01.Controls.Add(Me.hulp)
        Me.Panel01.Controls.Add(Me.Panel12)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.Panel10)
        Me.Panel01.Controls.Add(Me.Panel52)
        Me.Panel01.Controls.Add(Me.oef)
        Me.Panel01.Controls.Add(Me.lbStap3)
        Me.Panel01.Controls.Add(Me.lbStap2)
        Me.Panel01.Controls.Add(Me.lbStap1)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(884, 526)
        Me.Panel01.TabIndex = 4323
        Me.Panel01.Visible = False
        '
        'tip
        '
        Me.tip.BackColor = System.Drawing.Color.Navy
        Me.tip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tip.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tip.Location = New System.Drawing.Point(283, 142)
        Me.tip.Name = "tip"
        Me.tip.Size = New System.Drawing.Size(312, 66)
        Me.tip.TabIndex = 4346
        Me.tip.Text = "Welk getal van bijna 19 kun je wel delen door 2 zonder rest ?"
        Me.tip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tip.Visible = False
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.oef0)
        Me.Panel1a1.Location = New System.Drawing.Point(284, 460)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(121, 49)
        Me.Panel1a1.TabIndex = 4345
        Me.Panel1a1.Visible = False
        '
        'oef0
        '
        Me.oef0.BackColor = System.Drawing.Color.Maroon
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef0.Location = New System.Drawing.Point(1, 2)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(117, 45)
        Me.oef0.TabIndex = 2504
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk3
        '
        Me.gelijk3.BackColor = System.Drawing.Color.Transparent
        Me.gelijk3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gelijk3.Location = New System.Drawing.Point(535, 457)
        Me.gelijk3.Name = "gelijk3"
        Me.gelijk3.Size = New System.Drawing.Size(48, 48)
        Me.gelijk3.TabIndex = 4343
        Me.gelijk3.Text = "="
        Me.gelijk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk3.Visible = False
        '
        'gelijk2
        '
        Me.gelijk2.BackColor = System.Drawing.Color.Transparent
        Me.gelijk2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gelijk2.Location = New System.Drawing.Point(535, 338)
        Me.gelijk2.Name = "gelijk2"
        Me.gelijk2.Size = New System.Drawing.Size(48, 48)
        Me.gelijk2.TabIndex = 4341
        Me.gelijk2.Text = "="
        Me.gelijk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk1
        '
        Me.gelijk1.BackColor = System.Drawing.Color.Transparent
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gelijk1.Location = New System.Drawing.Point(535, 218)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 4340
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(412, 141)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 4339
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(425, 58)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4338
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(160, 80)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4337
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'goed2
        '
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(660, 80)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4336
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Controls.Add(Me.e2)
        Me.Panel13.Controls.Add(Me.t2)
        Me.Panel13.Controls.Add(Me.verschil)
        Me.Panel13.Location = New System.Drawing.Point(680, 338)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(58, 47)
        Me.Panel13.TabIndex = 4334
        '
        'e2
        '
        Me.e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2.ForeColor = System.Drawing.Color.Magenta
        Me.e2.Location = New System.Drawing.Point(29, 1)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(28, 45)
        Me.e2.TabIndex = 2779
        Me.e2.Text = "8"
        Me.e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.Magenta
        Me.t2.Location = New System.Drawing.Point(1, 1)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(40, 45)
        Me.t2.TabIndex = 2778
        Me.t2.Text = "8"
        Me.t2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschil
        '
        Me.verschil.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschil.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil.ForeColor = System.Drawing.Color.Magenta
        Me.verschil.Location = New System.Drawing.Point(1, 1)
        Me.verschil.Name = "verschil"
        Me.verschil.Size = New System.Drawing.Size(56, 45)
        Me.verschil.TabIndex = 2777
        Me.verschil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp
        '
        Me.hulp.BackColor = System.Drawing.Color.Fuchsia
        Me.hulp.Controls.Add(Me.vb4)
        Me.hulp.Controls.Add(Me.vb3)
        Me.hulp.Controls.Add(Me.vb2)
        Me.hulp.Controls.Add(Me.vb1)
        Me.hulp.Location = New System.Drawing.Point(30, 133)
        Me.hulp.Name = "hulp"
        Me.hulp.Size = New System.Drawing.Size(248, 198)
        Me.hulp.TabIndex = 4333
        Me.hulp.Visible = False
        '
        'vb4
        '
        Me.vb4.BackColor = System.Drawing.Color.Navy
        Me.vb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb4.ForeColor = System.Drawing.Color.White
        Me.vb4.Location = New System.Drawing.Point(2, 156)
        Me.vb4.Name = "vb4"
        Me.vb4.Size = New System.Drawing.Size(244, 40)
        Me.vb4.TabIndex = 2537
        Me.vb4.Text = "Juist   na :  9 x 9  =  81"
        Me.vb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb3
        '
        Me.vb3.BackColor = System.Drawing.Color.Navy
        Me.vb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb3.Location = New System.Drawing.Point(2, 116)
        Me.vb3.Name = "vb3"
        Me.vb3.Size = New System.Drawing.Size(244, 40)
        Me.vb3.TabIndex = 2536
        Me.vb3.Text = "Oef. :   8 x 9 + 4  =  76"
        Me.vb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb2
        '
        Me.vb2.BackColor = System.Drawing.Color.Navy
        Me.vb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb2.ForeColor = System.Drawing.Color.White
        Me.vb2.Location = New System.Drawing.Point(2, 76)
        Me.vb2.Name = "vb2"
        Me.vb2.Size = New System.Drawing.Size(244, 40)
        Me.vb2.TabIndex = 2535
        Me.vb2.Text = "Juist voor: 8 x 9  =  72"
        Me.vb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb1
        '
        Me.vb1.BackColor = System.Drawing.Color.Navy
        Me.vb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb1.Location = New System.Drawing.Point(2, 1)
        Me.vb1.Name = "vb1"
        Me.vb1.Size = New System.Drawing.Size(244, 74)
        Me.vb1.TabIndex = 2534
        Me.vb1.Text = "     VOORBEELD :      76   =   ? x 9 + ?"
        Me.vb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Controls.Add(Me.quot)
        Me.Panel12.Location = New System.Drawing.Point(680, 218)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(58, 47)
        Me.Panel12.TabIndex = 4332
        '
        'quot
        '
        Me.quot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.quot.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot.ForeColor = System.Drawing.Color.Magenta
        Me.quot.Location = New System.Drawing.Point(1, 1)
        Me.quot.Name = "quot"
        Me.quot.Size = New System.Drawing.Size(56, 45)
        Me.quot.TabIndex = 2264
        Me.quot.Text = "88"
        Me.quot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.rest)
        Me.Panel1a2.Controls.Add(Me.quot1)
        Me.Panel1a2.Controls.Add(Me.rest1)
        Me.Panel1a2.Location = New System.Drawing.Point(680, 458)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(164, 47)
        Me.Panel1a2.TabIndex = 4331
        Me.Panel1a2.Visible = False
        '
        'rest
        '
        Me.rest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rest.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rest.Location = New System.Drawing.Point(48, 1)
        Me.rest.Name = "rest"
        Me.rest.Size = New System.Drawing.Size(70, 45)
        Me.rest.TabIndex = 2528
        Me.rest.Text = "rest"
        Me.rest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot1
        '
        Me.quot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1.ForeColor = System.Drawing.Color.Magenta
        Me.quot1.Location = New System.Drawing.Point(0, 0)
        Me.quot1.Name = "quot1"
        Me.quot1.Size = New System.Drawing.Size(48, 47)
        Me.quot1.TabIndex = 2527
        Me.quot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest1
        '
        Me.rest1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rest1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest1.ForeColor = System.Drawing.Color.Magenta
        Me.rest1.Location = New System.Drawing.Point(117, 1)
        Me.rest1.Name = "rest1"
        Me.rest1.Size = New System.Drawing.Size(46, 45)
        Me.rest1.TabIndex = 2526
        Me.rest1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.maal1)
        Me.Panel10.Controls.Add(Me.fac1)
        Me.Panel10.Controls.Add(Me.fac2)
        Me.Panel10.Controls.Add(Me.min)
        Me.Panel10.Controls.Add(Me.e00)
        Me.Panel10.Controls.Add(Me.t00)
        Me.Panel10.Controls.Add(Me.e0)
        Me.Panel10.Controls.Add(Me.t0)
        Me.Panel10.Location = New System.Drawing.Point(284, 340)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(158, 47)
        Me.Panel10.TabIndex = 4330
        '
        'maal1
        '
        Me.maal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.maal1.Location = New System.Drawing.Point(59, 1)
        Me.maal1.Name = "maal1"
        Me.maal1.Size = New System.Drawing.Size(40, 45)
        Me.maal1.TabIndex = 2785
        Me.maal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1
        '
        Me.fac1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1.ForeColor = System.Drawing.Color.Red
        Me.fac1.Location = New System.Drawing.Point(1, 1)
        Me.fac1.Name = "fac1"
        Me.fac1.Size = New System.Drawing.Size(58, 45)
        Me.fac1.TabIndex = 2783
        Me.fac1.Text = "88"
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac2
        '
        Me.fac2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2.ForeColor = System.Drawing.Color.Red
        Me.fac2.Location = New System.Drawing.Point(99, 1)
        Me.fac2.Name = "fac2"
        Me.fac2.Size = New System.Drawing.Size(58, 45)
        Me.fac2.TabIndex = 2784
        Me.fac2.Text = "88"
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min
        '
        Me.min.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.min.Location = New System.Drawing.Point(59, 1)
        Me.min.Name = "min"
        Me.min.Size = New System.Drawing.Size(40, 45)
        Me.min.TabIndex = 2782
        Me.min.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e00
        '
        Me.e00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e00.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e00.ForeColor = System.Drawing.Color.Red
        Me.e00.Location = New System.Drawing.Point(127, 1)
        Me.e00.Name = "e00"
        Me.e00.Size = New System.Drawing.Size(30, 45)
        Me.e00.TabIndex = 2781
        Me.e00.Text = "8"
        Me.e00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e00.Visible = False
        '
        't00
        '
        Me.t00.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t00.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t00.ForeColor = System.Drawing.Color.Red
        Me.t00.Location = New System.Drawing.Point(99, 1)
        Me.t00.Name = "t00"
        Me.t00.Size = New System.Drawing.Size(40, 45)
        Me.t00.TabIndex = 2780
        Me.t00.Text = "8"
        Me.t00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t00.Visible = False
        '
        'e0
        '
        Me.e0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e0.ForeColor = System.Drawing.Color.Red
        Me.e0.Location = New System.Drawing.Point(29, 1)
        Me.e0.Name = "e0"
        Me.e0.Size = New System.Drawing.Size(30, 45)
        Me.e0.TabIndex = 2779
        Me.e0.Text = "8"
        Me.e0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e0.Visible = False
        '
        't0
        '
        Me.t0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t0.ForeColor = System.Drawing.Color.Red
        Me.t0.Location = New System.Drawing.Point(1, 1)
        Me.t0.Name = "t0"
        Me.t0.Size = New System.Drawing.Size(40, 45)
        Me.t0.TabIndex = 2778
        Me.t0.Text = "8"
        Me.t0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t0.Visible = False
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Black
        Me.Panel52.Controls.Add(Me.e1)
        Me.Panel52.Controls.Add(Me.t1)
        Me.Panel52.Controls.Add(Me.deel1)
        Me.Panel52.Controls.Add(Me.deler)
        Me.Panel52.Location = New System.Drawing.Point(285, 220)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(158, 47)
        Me.Panel52.TabIndex = 4329
        '
        'e1
        '
        Me.e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1.ForeColor = System.Drawing.Color.Red
        Me.e1.Location = New System.Drawing.Point(29, 1)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(30, 45)
        Me.e1.TabIndex = 2775
        Me.e1.Text = "8"
        Me.e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.Red
        Me.t1.Location = New System.Drawing.Point(1, 1)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(40, 45)
        Me.t1.TabIndex = 2773
        Me.t1.Text = "8"
        Me.t1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel1
        '
        Me.deel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.deel1.Location = New System.Drawing.Point(59, 1)
        Me.deel1.Name = "deel1"
        Me.deel1.Size = New System.Drawing.Size(40, 45)
        Me.deel1.TabIndex = 2772
        Me.deel1.Text = ":"
        Me.deel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler
        '
        Me.deler.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler.ForeColor = System.Drawing.Color.Blue
        Me.deler.Location = New System.Drawing.Point(99, 1)
        Me.deler.Name = "deler"
        Me.deler.Size = New System.Drawing.Size(58, 45)
        Me.deler.TabIndex = 2771
        Me.deler.Text = "88"
        Me.deler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.Color.Maroon
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef.Location = New System.Drawing.Point(293, 98)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(292, 44)
        Me.oef.TabIndex = 4328
        Me.oef.Text = "32 : 5  =  ? , rest ?"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap3
        '
        Me.lbStap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap3.ForeColor = System.Drawing.Color.Blue
        Me.lbStap3.Location = New System.Drawing.Point(30, 460)
        Me.lbStap3.Name = "lbStap3"
        Me.lbStap3.Size = New System.Drawing.Size(194, 47)
        Me.lbStap3.TabIndex = 4327
        Me.lbStap3.Text = "  En dus :"
        Me.lbStap3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbStap3.Visible = False
        '
        'lbStap2
        '
        Me.lbStap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap2.ForeColor = System.Drawing.Color.Blue
        Me.lbStap2.Location = New System.Drawing.Point(30, 340)
        Me.lbStap2.Name = "lbStap2"
        Me.lbStap2.Size = New System.Drawing.Size(194, 47)
        Me.lbStap2.TabIndex = 4326
        Me.lbStap2.Text = "  Ik   doe :"
        Me.lbStap2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbStap1
        '
        Me.lbStap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap1.ForeColor = System.Drawing.Color.Blue
        Me.lbStap1.Location = New System.Drawing.Point(30, 220)
        Me.lbStap1.Name = "lbStap1"
        Me.lbStap1.Size = New System.Drawing.Size(194, 47)
        Me.lbStap1.TabIndex = 4325
        Me.lbStap1.Text = "  Ik  weet :"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1b
        '
        Me.Panel1b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel1b.Controls.Add(Me.Panel11)
        Me.Panel1b.Controls.Add(Me.Panel50)
        Me.Panel1b.Controls.Add(Me.Panel49)
        Me.Panel1b.Controls.Add(Me.Panel48)
        Me.Panel1b.Controls.Add(Me.Panel47)
        Me.Panel1b.Controls.Add(Me.Panel46)
        Me.Panel1b.Controls.Add(Me.Panel45)
        Me.Panel1b.Controls.Add(Me.Panel44)
        Me.Panel1b.Controls.Add(Me.Panel43)
        Me.Panel1b.Controls.Add(Me.Panel42)
        Me.Panel1b.Controls.Add(Me.Panel41)
        Me.Panel1b.Controls.Add(Me.Panel40)
        Me.Panel1b.Controls.Add(Me.Panel39)
        Me.Panel1b.Controls.Add(Me.Panel38)
        Me.Panel1b.Controls.Add(Me.Panel37)
        Me.Panel1b.Controls.Add(Me.Panel36)
        Me.Panel1b.Controls.Add(Me.Panel35)
        Me.Panel1b.Controls.Add(Me.Panel34)
        Me.Panel1b.Controls.Add(Me.Panel33)
        Me.Panel1b.Controls.Add(Me.Panel32)
        Me.Panel1b.Controls.Add(Me.Panel31)
        Me.Panel1b.Controls.Add(Me.Panel30)
        Me.Panel1b.Controls.Add(Me.Panel29)
        Me.Panel1b.Controls.Add(Me.Panel28)
        Me.Panel1b.Controls.Add(Me.Panel27)
        Me.Panel1b.Controls.Add(Me.Panel26)
        Me.Panel1b.Controls.Add(Me.Panel25)
        Me.Panel1b.Controls.Add(Me.Panel24)
        Me.Panel1b.Controls.Add(Me.Panel23)
        Me.Panel1b.Controls.Add(Me.Panel22)
        Me.Panel1b.Controls.Add(Me.Panel21)
        Me.Panel1b.Controls.Add(Me.Panel20)
        Me.Panel1b.Controls.Add(Me.Panel19)
        Me.Panel1b.Controls.Add(Me.Panel18)
        Me.Panel1b.Controls.Add(Me.Panel17)
        Me.Panel1b.Controls.Add(Me.Panel16)
        Me.Panel1b.Controls.Add(Me.Panel15)
        Me.Panel1b.Controls.Add(Me.Panel14)
        Me.Panel1b.Controls.Add(Me.Panel8)
        Me.Panel1b.Controls.Add(Me.Panel4)
        Me.Panel1b.Controls.Add(Me.Panel7)
        Me.Panel1b.Controls.Add(Me.is16)
        Me.Panel1b.Controls.Add(Me.is17)
        Me.Panel1b.Controls.Add(Me.is18)
        Me.Panel1b.Controls.Add(Me.is19)
        Me.Panel1b.Controls.Add(Me.is20)
        Me.Panel1b.Controls.Add(Me.is15)
        Me.Panel1b.Controls.Add(Me.is14)
        Me.Panel1b.Controls.Add(Me.is13)
        Me.Panel1b.Controls.Add(Me.is12)
        Me.Panel1b.Controls.Add(Me.is11)
        Me.Panel1b.Controls.Add(Me.is8)
        Me.Panel1b.Controls.Add(Me.is9)
        Me.Panel1b.Controls.Add(Me.is10)
        Me.Panel1b.Controls.Add(Me.is6)
        Me.Panel1b.Controls.Add(Me.is7)
        Me.Panel1b.Controls.Add(Me.is5)
        Me.Panel1b.Controls.Add(Me.is4)
        Me.Panel1b.Controls.Add(Me.is3)
        Me.Panel1b.Controls.Add(Me.is2)
        Me.Panel1b.Controls.Add(Me.is1)
        Me.Panel1b.Controls.Add(Me.Panel6)
        Me.Panel1b.Controls.Add(Me.picG1)
        Me.Panel1b.Controls.Add(Me.picG2)
        Me.Panel1b.Controls.Add(Me.raad3a)
        Me.Panel1b.Controls.Add(Me.raad2a)
        Me.Panel1b.Controls.Add(Me.raad1a)
        Me.Panel1b.Controls.Add(Me.raad0a)
        Me.Panel1b.Controls.Add(Me.Panel5)
        Me.Panel1b.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1b.Location = New System.Drawing.Point(3, 3)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(884, 584)
        Me.Panel1b.TabIndex = 4322
        Me.Panel1b.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.rest14b)
        Me.Panel11.Controls.Add(Me.quot14)
        Me.Panel11.Controls.Add(Me.rest14a)
        Me.Panel11.Location = New System.Drawing.Point(743, 80)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(100, 32)
        Me.Panel11.TabIndex = 3057
        '
        'rest14b
        '
        Me.rest14b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest14b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest14b.ForeColor = System.Drawing.Color.Red
        Me.rest14b.Location = New System.Drawing.Point(75, 1)
        Me.rest14b.Name = "rest14b"
        Me.rest14b.Size = New System.Drawing.Size(24, 30)
        Me.rest14b.TabIndex = 2976
        Me.rest14b.Text = "2"
        Me.rest14b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot14
        '
        Me.quot14.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot14.ForeColor = System.Drawing.Color.Red
        Me.quot14.Location = New System.Drawing.Point(0, 0)
        Me.quot14.Name = "quot14"
        Me.quot14.Size = New System.Drawing.Size(28, 32)
        Me.quot14.TabIndex = 2975
        Me.quot14.Text = "6"
        Me.quot14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest14a
        '
        Me.rest14a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest14a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest14a.ForeColor = System.Drawing.Color.Blue
        Me.rest14a.Location = New System.Drawing.Point(27, 1)
        Me.rest14a.Name = "rest14a"
        Me.rest14a.Size = New System.Drawing.Size(47, 30)
        Me.rest14a.TabIndex = 2974
        Me.rest14a.Text = "rest"
        Me.rest14a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.Black
        Me.Panel50.Controls.Add(Me.rest20b)
        Me.Panel50.Controls.Add(Me.quot20)
        Me.Panel50.Controls.Add(Me.rest20a)
        Me.Panel50.Location = New System.Drawing.Point(743, 330)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(100, 32)
        Me.Panel50.TabIndex = 3056
        '
        'rest20b
        '
        Me.rest20b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest20b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest20b.ForeColor = System.Drawing.Color.Red
        Me.rest20b.Location = New System.Drawing.Point(75, 1)
        Me.rest20b.Name = "rest20b"
        Me.rest20b.Size = New System.Drawing.Size(24, 30)
        Me.rest20b.TabIndex = 2990
        Me.rest20b.Text = "2"
        Me.rest20b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot20
        '
        Me.quot20.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot20.ForeColor = System.Drawing.Color.Red
        Me.quot20.Location = New System.Drawing.Point(0, 0)
        Me.quot20.Name = "quot20"
        Me.quot20.Size = New System.Drawing.Size(28, 32)
        Me.quot20.TabIndex = 2989
        Me.quot20.Text = "6"
        Me.quot20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest20a
        '
        Me.rest20a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest20a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest20a.ForeColor = System.Drawing.Color.Blue
        Me.rest20a.Location = New System.Drawing.Point(27, 1)
        Me.rest20a.Name = "rest20a"
        Me.rest20a.Size = New System.Drawing.Size(47, 30)
        Me.rest20a.TabIndex = 2988
        Me.rest20a.Text = "rest"
        Me.rest20a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Black
        Me.Panel49.Controls.Add(Me.rest19b)
        Me.Panel49.Controls.Add(Me.quot19)
        Me.Panel49.Controls.Add(Me.rest19a)
        Me.Panel49.Location = New System.Drawing.Point(743, 289)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(100, 32)
        Me.Panel49.TabIndex = 3055
        '
        'rest19b
        '
        Me.rest19b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest19b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest19b.ForeColor = System.Drawing.Color.Red
        Me.rest19b.Location = New System.Drawing.Point(75, 1)
        Me.rest19b.Name = "rest19b"
        Me.rest19b.Size = New System.Drawing.Size(24, 30)
        Me.rest19b.TabIndex = 2997
        Me.rest19b.Text = "2"
        Me.rest19b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot19
        '
        Me.quot19.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot19.ForeColor = System.Drawing.Color.Red
        Me.quot19.Location = New System.Drawing.Point(0, 0)
        Me.quot19.Name = "quot19"
        Me.quot19.Size = New System.Drawing.Size(28, 32)
        Me.quot19.TabIndex = 2996
        Me.quot19.Text = "6"
        Me.quot19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest19a
        '
        Me.rest19a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest19a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest19a.ForeColor = System.Drawing.Color.Blue
        Me.rest19a.Location = New System.Drawing.Point(27, 1)
        Me.rest19a.Name = "rest19a"
        Me.rest19a.Size = New System.Drawing.Size(47, 30)
        Me.rest19a.TabIndex = 2995
        Me.rest19a.Text = "rest"
        Me.rest19a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Black
        Me.Panel48.Controls.Add(Me.rest18b)
        Me.Panel48.Controls.Add(Me.quot18)
        Me.Panel48.Controls.Add(Me.rest18a)
        Me.Panel48.Location = New System.Drawing.Point(743, 247)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(100, 32)
        Me.Panel48.TabIndex = 3054
        '
        'rest18b
        '
        Me.rest18b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest18b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest18b.ForeColor = System.Drawing.Color.Red
        Me.rest18b.Location = New System.Drawing.Point(75, 1)
        Me.rest18b.Name = "rest18b"
        Me.rest18b.Size = New System.Drawing.Size(24, 30)
        Me.rest18b.TabIndex = 3004
        Me.rest18b.Text = "2"
        Me.rest18b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot18
        '
        Me.quot18.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot18.ForeColor = System.Drawing.Color.Red
        Me.quot18.Location = New System.Drawing.Point(0, 0)
        Me.quot18.Name = "quot18"
        Me.quot18.Size = New System.Drawing.Size(28, 32)
        Me.quot18.TabIndex = 3003
        Me.quot18.Text = "6"
        Me.quot18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest18a
        '
        Me.rest18a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest18a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest18a.ForeColor = System.Drawing.Color.Blue
        Me.rest18a.Location = New System.Drawing.Point(27, 1)
        Me.rest18a.Name = "rest18a"
        Me.rest18a.Size = New System.Drawing.Size(47, 30)
        Me.rest18a.TabIndex = 3002
        Me.rest18a.Text = "rest"
        Me.rest18a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Black
        Me.Panel47.Controls.Add(Me.rest17b)
        Me.Panel47.Controls.Add(Me.quot17)
        Me.Panel47.Controls.Add(Me.rest17a)
        Me.Panel47.Location = New System.Drawing.Point(743, 205)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(100, 32)
        Me.Panel47.TabIndex = 3053
        '
        'rest17b
        '
        Me.rest17b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest17b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest17b.ForeColor = System.Drawing.Color.Red
        Me.rest17b.Location = New System.Drawing.Point(75, 1)
        Me.rest17b.Name = "rest17b"
        Me.rest17b.Size = New System.Drawing.Size(24, 30)
        Me.rest17b.TabIndex = 3011
        Me.rest17b.Text = "2"
        Me.rest17b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot17
        '
        Me.quot17.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot17.ForeColor = System.Drawing.Color.Red
        Me.quot17.Location = New System.Drawing.Point(0, 0)
        Me.quot17.Name = "quot17"
        Me.quot17.Size = New System.Drawing.Size(28, 32)
        Me.quot17.TabIndex = 3010
        Me.quot17.Text = "6"
        Me.quot17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest17a
        '
        Me.rest17a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest17a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest17a.ForeColor = System.Drawing.Color.Blue
        Me.rest17a.Location = New System.Drawing.Point(27, 1)
        Me.rest17a.Name = "rest17a"
        Me.rest17a.Size = New System.Drawing.Size(47, 30)
        Me.rest17a.TabIndex = 3009
        Me.rest17a.Text = "rest"
        Me.rest17a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Black
        Me.Panel46.Controls.Add(Me.rest16b)
        Me.Panel46.Controls.Add(Me.quot16)
        Me.Panel46.Controls.Add(Me.rest16a)
        Me.Panel46.Location = New System.Drawing.Point(743, 163)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(100, 32)
        Me.Panel46.TabIndex = 3052
        '
        'rest16b
        '
        Me.rest16b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest16b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest16b.ForeColor = System.Drawing.Color.Red
        Me.rest16b.Location = New System.Drawing.Point(75, 1)
        Me.rest16b.Name = "rest16b"
        Me.rest16b.Size = New System.Drawing.Size(24, 30)
        Me.rest16b.TabIndex = 3018
        Me.rest16b.Text = "2"
        Me.rest16b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot16
        '
        Me.quot16.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot16.ForeColor = System.Drawing.Color.Red
        Me.quot16.Location = New System.Drawing.Point(0, 0)
        Me.quot16.Name = "quot16"
        Me.quot16.Size = New System.Drawing.Size(28, 32)
        Me.quot16.TabIndex = 3017
        Me.quot16.Text = "6"
        Me.quot16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest16a
        '
        Me.rest16a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest16a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest16a.ForeColor = System.Drawing.Color.Blue
        Me.rest16a.Location = New System.Drawing.Point(27, 1)
        Me.rest16a.Name = "rest16a"
        Me.rest16a.Size = New System.Drawing.Size(47, 30)
        Me.rest16a.TabIndex = 3016
        Me.rest16a.Text = "rest"
        Me.rest16a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Black
        Me.Panel45.Controls.Add(Me.rest15b)
        Me.Panel45.Controls.Add(Me.quot15)
        Me.Panel45.Controls.Add(Me.rest15a)
        Me.Panel45.Location = New System.Drawing.Point(743, 121)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(100, 32)
        Me.Panel45.TabIndex = 3051
        '
        'rest15b
        '
        Me.rest15b.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest15b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest15b.ForeColor = System.Drawing.Color.Red
        Me.rest15b.Location = New System.Drawing.Point(75, 1)
        Me.rest15b.Name = "rest15b"
        Me.rest15b.Size = New System.Drawing.Size(24, 30)
        Me.rest15b.TabIndex = 2983
        Me.rest15b.Text = "2"
        Me.rest15b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot15
        '
        Me.quot15.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.quot15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot15.ForeColor = System.Drawing.Color.Red
        Me.quot15.Location = New System.Drawing.Point(0, 0)
        Me.quot15.Name = "quot15"
        Me.quot15.Size = New System.Drawing.Size(28, 32)
        Me.quot15.TabIndex = 2982
        Me.quot15.Text = "6"
        Me.quot15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rest15a
        '
        Me.rest15a.BackColor = System.Drawing.Color.LemonChiffon
        Me.rest15a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rest15a.ForeColor = System.Drawing.Color.Blue
        Me.rest15a.Location = New System.Drawing.Point(27, 1)
        Me.rest15a.Name = "rest15a"
        Me.rest15a.Size = New System.Drawing.Size(47, 30)
        Me.rest15a.TabIndex = 2981
        Me.rest15a.Text = "rest"
        Me.rest15a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Black
        Me.Panel44.Controls.Add(Me.deel19)
        Me.Panel44.Controls.Add(Me.deler19)
        Me.Panel44.Controls.Add(Me.deeltal19)
        Me.Panel44.Location = New System.Drawing.Point(610, 289)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(72, 32)
        Me.Panel44.TabIndex = 3050
        '
        'deel19
        '
        Me.deel19.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel19.ForeColor = System.Drawing.Color.Magenta
        Me.deel19.Location = New System.Drawing.Point(35, 1)
        Me.deel19.Name = "deel19"
        Me.deel19.Size = New System.Drawing.Size(12, 30)
        Me.deel19.TabIndex = 2994
        Me.deel19.Text = ":"
        Me.deel19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler19
        '
        Me.deler19.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler19.ForeColor = System.Drawing.Color.Blue
        Me.deler19.Location = New System.Drawing.Point(47, 1)
        Me.deler19.Name = "deler19"
        Me.deler19.Size = New System.Drawing.Size(24, 30)
        Me.deler19.TabIndex = 2993
        Me.deler19.Text = "5"
        Me.deler19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal19
        '
        Me.deeltal19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal19.ForeColor = System.Drawing.Color.Black
        Me.deeltal19.Location = New System.Drawing.Point(1, 1)
        Me.deeltal19.Name = "deeltal19"
        Me.deeltal19.Size = New System.Drawing.Size(34, 30)
        Me.deeltal19.TabIndex = 2992
        Me.deeltal19.Text = "32"
        Me.deeltal19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Black
        Me.Panel43.Controls.Add(Me.deel18)
        Me.Panel43.Controls.Add(Me.deler18)
        Me.Panel43.Controls.Add(Me.deeltal18)
        Me.Panel43.Location = New System.Drawing.Point(610, 247)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(72, 32)
        Me.Panel43.TabIndex = 3049
        '
        'deel18
        '
        Me.deel18.BackColor = System.Drawing.Color.LemonChiffon
        Me.deel18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel18.ForeColor = System.Drawing.Color.Magenta
        Me.deel18.Location = New System.Drawing.Point(35, 1)
        Me.deel18.Name = "deel18"
        Me.deel18.Size = New System.Drawing.Size(12, 30)
        Me.deel18.TabIndex = 3001
        Me.deel18.Text = ":"
        Me.deel18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'deler18
        '
        Me.deler18.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

End Class
