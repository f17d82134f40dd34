Partial Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTA: De volgende procedure is vereist door de Windows Form-ontwerper
    'Hij kan worden gewijzigd met behulp van de Windows Form-ontwerper.  
    'Gebruik niet de code-editor om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_mb))
        '
        'plus2
        '
        Me.plus2.Font = New System.Drawing.Font("Arial Black", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Blue
        Me.plus2.Location = New System.Drawing.Point(121, 33)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(5, 20)
        Me.plus2.TabIndex = 4385
        Me.plus2.Text = "-"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus2.Visible = False
        '
        'is1
        '
        Me.is1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Blue
        Me.is1.Location = New System.Drawing.Point(290, 16)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(48, 48)
        Me.is1.TabIndex = 4384
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.Visible = False
        '
        'verschil
        '
        Me.verschil.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.verschil.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil.ForeColor = System.Drawing.Color.Red
        Me.verschil.Location = New System.Drawing.Point(404, 18)
        Me.verschil.Name = "verschil"
        Me.verschil.Size = New System.Drawing.Size(51, 48)
        Me.verschil.TabIndex = 4383
        Me.verschil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil.Visible = False
        '
        'term1
        '
        Me.term1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.term1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.term1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1.ForeColor = System.Drawing.Color.Red
        Me.term1.Location = New System.Drawing.Point(27, 20)
        Me.term1.Name = "term1"
        Me.term1.Size = New System.Drawing.Size(51, 48)
        Me.term1.TabIndex = 4382
        Me.term1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term1.Visible = False
        '
        'aftrekker
        '
        Me.aftrekker.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrekker.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrekker.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker.ForeColor = System.Drawing.Color.Magenta
        Me.aftrekker.Location = New System.Drawing.Point(165, 20)
        Me.aftrekker.Name = "aftrekker"
        Me.aftrekker.Size = New System.Drawing.Size(51, 48)
        Me.aftrekker.TabIndex = 4381
        Me.aftrekker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker.Visible = False
        '
        'Panel1c1
        '
        Me.Panel1c1.BackColor = System.Drawing.Color.Black
        Me.Panel1c1.Controls.Add(Me.AE)
        Me.Panel1c1.Controls.Add(Me.AT)
        Me.Panel1c1.Location = New System.Drawing.Point(27, 20)
        Me.Panel1c1.Name = "Panel1c1"
        Me.Panel1c1.Size = New System.Drawing.Size(53, 47)
        Me.Panel1c1.TabIndex = 4380
        '
        'AE
        '
        Me.AE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AE.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AE.ForeColor = System.Drawing.Color.SandyBrown
        Me.AE.Location = New System.Drawing.Point(24, 1)
        Me.AE.Name = "AE"
        Me.AE.Size = New System.Drawing.Size(28, 45)
        Me.AE.TabIndex = 952
        Me.AE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AT
        '
        Me.AT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AT.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AT.ForeColor = System.Drawing.Color.Red
        Me.AT.Location = New System.Drawing.Point(1, 1)
        Me.AT.Name = "AT"
        Me.AT.Size = New System.Drawing.Size(28, 45)
        Me.AT.TabIndex = 951
        Me.AT.Text = "?"
        Me.AT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raam7
        '
        Me.raam7.BackColor = System.Drawing.Color.Red
        Me.raam7.Location = New System.Drawing.Point(466, 6)
        Me.raam7.Name = "raam7"
        Me.raam7.Size = New System.Drawing.Size(4, 68)
        Me.raam7.TabIndex = 2090
        Me.raam7.Visible = False
        '
        'raam5
        '
        Me.raam5.BackColor = System.Drawing.Color.Red
        Me.raam5.Location = New System.Drawing.Point(10, 6)
        Me.raam5.Name = "raam5"
        Me.raam5.Size = New System.Drawing.Size(4, 72)
        Me.raam5.TabIndex = 2089
        Me.raam5.Visible = False
        '
        'raam8
        '
        Me.raam8.BackColor = System.Drawing.Color.Red
        Me.raam8.ForeColor = System.Drawing.Color.Black
        Me.raam8.Location = New System.Drawing.Point(10, 74)
        Me.raam8.Name = "raam8"
        Me.raam8.Size = New System.Drawing.Size(460, 4)
        Me.raam8.TabIndex = 2088
        Me.raam8.Visible = False
        '
        'Panel1c2
        '
        Me.Panel1c2.BackColor = System.Drawing.Color.Blue
        Me.Panel1c2.Controls.Add(Me.somE)
        Me.Panel1c2.Controls.Add(Me.somT)
        Me.Panel1c2.Location = New System.Drawing.Point(403, 17)
        Me.Panel1c2.Name = "Panel1c2"
        Me.Panel1c2.Size = New System.Drawing.Size(54, 50)
        Me.Panel1c2.TabIndex = 2076
        Me.Panel1c2.Visible = False
        '
        'somE
        '
        Me.somE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somE.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.somE.Location = New System.Drawing.Point(24, 2)
        Me.somE.Name = "somE"
        Me.somE.Size = New System.Drawing.Size(28, 46)
        Me.somE.TabIndex = 1261
        Me.somE.Text = "8"
        Me.somE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT
        '
        Me.somT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.somT.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT.ForeColor = System.Drawing.Color.Red
        Me.somT.Location = New System.Drawing.Point(2, 2)
        Me.somT.Name = "somT"
        Me.somT.Size = New System.Drawing.Size(28, 46)
        Me.somT.TabIndex = 1260
        Me.somT.Text = "8"
        Me.somT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.LightGreen
        Me.Panel02.Controls.Add(Me.is3b)
        Me.Panel02.Controls.Add(Me.is2b)
        Me.Panel02.Controls.Add(Me.is1b)
        Me.Panel02.Controls.Add(Me.oef)
        Me.Panel02.Controls.Add(Me.dus)
        Me.Panel02.Controls.Add(Me.stap2)
        Me.Panel02.Controls.Add(Me.stap1)
        Me.Panel02.Controls.Add(Me.fout1b)
        Me.Panel02.Controls.Add(Me.goed1b)
        Me.Panel02.Controls.Add(Me.goed2b)
        Me.Panel02.Controls.Add(Me.goed3b)
        Me.Panel02.Controls.Add(Me.Panel2a6)
        Me.Panel02.Controls.Add(Me.Panel2a4)
        Me.Panel02.Controls.Add(Me.Panel2a2)
        Me.Panel02.Controls.Add(Me.Panel2a5)
        Me.Panel02.Controls.Add(Me.Panel2a3)
        Me.Panel02.Controls.Add(Me.Panel2a1)
        Me.Panel02.Location = New System.Drawing.Point(3, 3)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(880, 479)
        Me.Panel02.TabIndex = 2
        '
        'is3b
        '
        Me.is3b.BackColor = System.Drawing.Color.Transparent
        Me.is3b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3b.ForeColor = System.Drawing.Color.Magenta
        Me.is3b.Location = New System.Drawing.Point(621, 414)
        Me.is3b.Name = "is3b"
        Me.is3b.Size = New System.Drawing.Size(48, 48)
        Me.is3b.TabIndex = 4396
        Me.is3b.Text = "="
        Me.is3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2b
        '
        Me.is2b.BackColor = System.Drawing.Color.Transparent
        Me.is2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2b.ForeColor = System.Drawing.Color.Magenta
        Me.is2b.Location = New System.Drawing.Point(621, 285)
        Me.is2b.Name = "is2b"
        Me.is2b.Size = New System.Drawing.Size(48, 48)
        Me.is2b.TabIndex = 4395
        Me.is2b.Text = "="
        Me.is2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1b
        '
        Me.is1b.BackColor = System.Drawing.Color.Transparent
        Me.is1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Magenta
        Me.is1b.Location = New System.Drawing.Point(621, 172)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(48, 48)
        Me.is1b.TabIndex = 4394
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(363, 91)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(150, 56)
        Me.oef.TabIndex = 4393
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dus
        '
        Me.dus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus.ForeColor = System.Drawing.Color.Blue
        Me.dus.Location = New System.Drawing.Point(140, 410)
        Me.dus.Name = "dus"
        Me.dus.Size = New System.Drawing.Size(193, 50)
        Me.dus.TabIndex = 4392
        Me.dus.Text = "D     u     s  :"
        Me.dus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(140, 290)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(193, 50)
        Me.stap2.TabIndex = 4391
        Me.stap2.Text = "Tweede stap :"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(140, 170)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(193, 50)
        Me.stap1.TabIndex = 4390
        Me.stap1.Text = "Eerste stap :"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(57, 355)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(42, 42)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4378
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'goed1b
        '
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(45, 382)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4377
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(45, 288)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4376
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'goed3b
        '
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(36, 163)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(87, 124)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4375
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'Panel2a6
        '
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.verschil2b)
        Me.Panel2a6.Location = New System.Drawing.Point(777, 408)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(52, 52)
        Me.Panel2a6.TabIndex = 1928
        '
        'verschil2b
        '
        Me.verschil2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2b.ForeColor = System.Drawing.Color.Red
        Me.verschil2b.Location = New System.Drawing.Point(2, 2)
        Me.verschil2b.Name = "verschil2b"
        Me.verschil2b.Size = New System.Drawing.Size(48, 48)
        Me.verschil2b.TabIndex = 1359
        Me.verschil2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a4
        '
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.verschil1b)
        Me.Panel2a4.Location = New System.Drawing.Point(777, 289)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(52, 52)
        Me.Panel2a4.TabIndex = 1925
        '
        'verschil1b
        '
        Me.verschil1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1b.ForeColor = System.Drawing.Color.Red
        Me.verschil1b.Location = New System.Drawing.Point(2, 2)
        Me.verschil1b.Name = "verschil1b"
        Me.verschil1b.Size = New System.Drawing.Size(48, 48)
        Me.verschil1b.TabIndex = 1344
        Me.verschil1b.Text = "8"
        Me.verschil1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.tienE1b)
        Me.Panel2a2.Controls.Add(Me.tienT1b)
        Me.Panel2a2.Location = New System.Drawing.Point(777, 170)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(52, 52)
        Me.Panel2a2.TabIndex = 1924
        '
        'tienE1b
        '
        Me.tienE1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tienE1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienE1b.ForeColor = System.Drawing.Color.Blue
        Me.tienE1b.Location = New System.Drawing.Point(24, 2)
        Me.tienE1b.Name = "tienE1b"
        Me.tienE1b.Size = New System.Drawing.Size(26, 48)
        Me.tienE1b.TabIndex = 1353
        Me.tienE1b.Text = "8"
        Me.tienE1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tienT1b
        '
        Me.tienT1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tienT1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienT1b.ForeColor = System.Drawing.Color.Red
        Me.tienT1b.Location = New System.Drawing.Point(2, 2)
        Me.tienT1b.Name = "tienT1b"
        Me.tienT1b.Size = New System.Drawing.Size(26, 48)
        Me.tienT1b.TabIndex = 1352
        Me.tienT1b.Text = "8"
        Me.tienT1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.min3b)
        Me.Panel2a5.Controls.Add(Me.aftrektal2b)
        Me.Panel2a5.Controls.Add(Me.aftrekker2b)
        Me.Panel2a5.Location = New System.Drawing.Point(358, 413)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(146, 52)
        Me.Panel2a5.TabIndex = 1922
        '
        'min3b
        '
        Me.min3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min3b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min3b.ForeColor = System.Drawing.Color.Magenta
        Me.min3b.Location = New System.Drawing.Point(66, 2)
        Me.min3b.Name = "min3b"
        Me.min3b.Size = New System.Drawing.Size(36, 48)
        Me.min3b.TabIndex = 1337
        Me.min3b.Text = "-"
        Me.min3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrektal2b
        '
        Me.aftrektal2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal2b.ForeColor = System.Drawing.Color.Black
        Me.aftrektal2b.Location = New System.Drawing.Point(2, 2)
        Me.aftrektal2b.Name = "aftrektal2b"
        Me.aftrektal2b.Size = New System.Drawing.Size(64, 48)
        Me.aftrektal2b.TabIndex = 1335
        Me.aftrektal2b.Text = "18"
        Me.aftrektal2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrekker2b
        '
        Me.aftrekker2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker2b.ForeColor = System.Drawing.Color.Black
        Me.aftrekker2b.Location = New System.Drawing.Point(102, 2)
        Me.aftrekker2b.Name = "aftrekker2b"
        Me.aftrekker2b.Size = New System.Drawing.Size(42, 48)
        Me.aftrekker2b.TabIndex = 1336
        Me.aftrekker2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.tienEx)
        Me.Panel2a3.Controls.Add(Me.tienTx)
        Me.Panel2a3.Controls.Add(Me.min2b)
        Me.Panel2a3.Controls.Add(Me.af10b)
        Me.Panel2a3.Location = New System.Drawing.Point(358, 286)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(146, 52)
        Me.Panel2a3.TabIndex = 5
        '
        'tienEx
        '
        Me.tienEx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tienEx.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienEx.ForeColor = System.Drawing.Color.Blue
        Me.tienEx.Location = New System.Drawing.Point(27, 2)
        Me.tienEx.Name = "tienEx"
        Me.tienEx.Size = New System.Drawing.Size(39, 48)
        Me.tienEx.TabIndex = 1344
        Me.tienEx.Text = "8"
        Me.tienEx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tienTx
        '
        Me.tienTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tienTx.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tienTx.ForeColor = System.Drawing.Color.Red
        Me.tienTx.Location = New System.Drawing.Point(2, 2)
        Me.tienTx.Name = "tienTx"
        Me.tienTx.Size = New System.Drawing.Size(34, 48)
        Me.tienTx.TabIndex = 1343
        Me.tienTx.Text = "8"
        Me.tienTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min2b
        '
        Me.min2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2b.ForeColor = System.Drawing.Color.Magenta
        Me.min2b.Location = New System.Drawing.Point(66, 2)
        Me.min2b.Name = "min2b"
        Me.min2b.Size = New System.Drawing.Size(36, 48)
        Me.min2b.TabIndex = 1342
        Me.min2b.Text = "-"
        Me.min2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'af10b
        '
        Me.af10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.af10b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af10b.ForeColor = System.Drawing.Color.Blue
        Me.af10b.Location = New System.Drawing.Point(102, 2)
        Me.af10b.Name = "af10b"
        Me.af10b.Size = New System.Drawing.Size(42, 48)
        Me.af10b.TabIndex = 1341
        Me.af10b.Text = "8"
        Me.af10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.min1b)
        Me.Panel2a1.Controls.Add(Me.tot10b)
        Me.Panel2a1.Controls.Add(Me.aftrektal1b)
        Me.Panel2a1.Location = New System.Drawing.Point(358, 170)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(146, 52)
        Me.Panel2a1.TabIndex = 4
        Me.Panel2a1.Visible = False
        '
        'min1b
        '
        Me.min1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1b.ForeColor = System.Drawing.Color.Magenta
        Me.min1b.Location = New System.Drawing.Point(66, 2)
        Me.min1b.Name = "min1b"
        Me.min1b.Size = New System.Drawing.Size(36, 48)
        Me.min1b.TabIndex = 1324
        Me.min1b.Text = "-"
        Me.min1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tot10b
        '
        Me.tot10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tot10b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tot10b.ForeColor = System.Drawing.Color.Blue
        Me.tot10b.Location = New System.Drawing.Point(102, 2)
        Me.tot10b.Name = "tot10b"
        Me.tot10b.Size = New System.Drawing.Size(42, 48)
        Me.tot10b.TabIndex = 1323
        Me.tot10b.Text = "?"
        Me.tot10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrektal1b
        '
        Me.aftrektal1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal1b.ForeColor = System.Drawing.Color.Black
        Me.aftrektal1b.Location = New System.Drawing.Point(2, 2)
        Me.aftrektal1b.Name = "aftrektal1b"
        Me.aftrektal1b.Size = New System.Drawing.Size(64, 48)
        Me.aftrektal1b.TabIndex = 1322
        Me.aftrektal1b.Text = "12"
        Me.aftrektal1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad0b
        '
        Me.raad0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0b.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0b.ForeColor = System.Drawing.Color.Blue
        Me.raad0b.Location = New System.Drawing.Point(10, 575)
        Me.raad0b.Name = "raad0b"
        Me.raad0b.Size = New System.Drawing.Size(880, 50)
        Me.raad0b.TabIndex = 4354
        Me.raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."
        Me.raad0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTijd2
        '
        Me.lbTijd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd2.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTijd2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTijd2.Location = New System.Drawing.Point(870, 632)
        Me.lbTijd2.Name = "lbTijd2"
        Me.lbTijd2.Size = New System.Drawing.Size(60, 42)
        Me.lbTijd2.TabIndex = 4365
        Me.lbTijd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd2.Visible = False
        '
        'lbTijd1
        '
        Me.lbTijd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd1.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTijd1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd1.ForeColor = System.Drawing.Color.Magenta
        Me.lbTijd1.Location = New System.Drawing.Point(870, 632)
        Me.lbTijd1.Name = "lbTijd1"
        Me.lbTijd1.Size = New System.Drawing.Size(60, 42)
        Me.lbTijd1.TabIndex = 4364
        Me.lbTijd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTijd1.Visible = False
        '
        'lbSec
        '
        Me.lbSec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSec.Cursor = System.Windows.Forms.Cursors.No
        Me.lbSec.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSec.ForeColor = System.Drawing.Color.Magenta
        Me.lbSec.Location = New System.Drawing.Point(921, 632)
        Me.lbSec.Name = "lbSec"
        Me.lbSec.Size = New System.Drawing.Size(66, 42)
        Me.lbSec.TabIndex = 4363
        Me.lbSec.Text = "sec."
        Me.lbSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSec.Visible = False
        '
        'tChrono
        '
        Me.tChrono.Interval = 1000
        '
        'Streep2
        '
        Me.Streep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep2.Cursor = System.Windows.Forms.Cursors.No
        Me.Streep2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep2.Location = New System.Drawing.Point(682, 563)
        Me.Streep2.Name = "Streep2"
        Me.Streep2.Size = New System.Drawing.Size(25, 4)
        Me.Streep2.TabIndex = 4379
        Me.Streep2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep2.Visible = False
        '
        'Streep1
        '
        Me.Streep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep1.Cursor = System.Windows.Forms.Cursors.No
        Me.Streep1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep1.Location = New System.Drawing.Point(360, 563)
        Me.Streep1.Name = "Streep1"
        Me.Streep1.Size = New System.Drawing.Size(25, 4)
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
        Me.raad4.Text = "Proficiat ! ...  13 - 5  =  8  en  13 - 8  =  ?"
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Blue
        Me.raad3.Location = New System.Drawing.Point(10, 525)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(885, 50)
        Me.raad3.TabIndex = 4376
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Purple
        Me.raad2.Location = New System.Drawing.Point(10, 525)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(885, 50)
        Me.raad2.TabIndex = 4375
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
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
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btHulp
        '
        Me.btHulp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHulp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHulp.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHulp.ForeColor = System.Drawing.Color.Red
        Me.btHulp.Location = New System.Drawing.Point(870, 632)
        Me.btHulp.Name = "btHulp"
        Me.btHulp.Size = New System.Drawing.Size(120, 42)
        Me.btHulp.TabIndex = 4388
        Me.btHulp.Text = "Hulp"
        Me.btHulp.UseVisualStyleBackColor = False
        Me.btHulp.Visible = False
        '
        'Streep6
        '
        Me.Streep6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep6.Location = New System.Drawing.Point(564, 563)
        Me.Streep6.Name = "Streep6"
        Me.Streep6.Size = New System.Drawing.Size(70, 4)
        Me.Streep6.TabIndex = 4390
        Me.Streep6.Text = "-"
        Me.Streep6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep6.Visible = False
        '
        'Streep5
        '
        Me.Streep5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep5.Location = New System.Drawing.Point(368, 563)
        Me.Streep5.Name = "Streep5"
        Me.Streep5.Size = New System.Drawing.Size(70, 4)
        Me.Streep5.TabIndex = 4389
        Me.Streep5.Text = "-"
        Me.Streep5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep5.Visible = False
        '
        'Streep3
        '
        Me.Streep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep3.Location = New System.Drawing.Point(468, 563)
        Me.Streep3.Name = "Streep3"
        Me.Streep3.Size = New System.Drawing.Size(25, 4)
        Me.Streep3.TabIndex = 4392
        Me.Streep3.Text = "-"
        Me.Streep3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep3.Visible = False
        '
        'Streep4
        '
        Me.Streep4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep4.Location = New System.Drawing.Point(580, 563)
        Me.Streep4.Name = "Streep4"
        Me.Streep4.Size = New System.Drawing.Size(25, 4)
        Me.Streep4.TabIndex = 4391
        Me.Streep4.Text = "-"
        Me.Streep4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Streep4.Visible = False
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4406
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4405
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
        Me.btUit.TabIndex = 4404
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
        Me.btAan.TabIndex = 4403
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
        Me.punten.Controls.Add(Me.lbRaad5)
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
        Me.punten.TabIndex = 5147
        Me.punten.Visible = False
        '
        'lbRaad5
        '
        Me.lbRaad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbRaad5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbRaad5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRaad5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbRaad5.Location = New System.Drawing.Point(8, -40)
        Me.lbRaad5.Name = "lbRaad5"
        Me.lbRaad5.Size = New System.Drawing.Size(868, 43)
        Me.lbRaad5.TabIndex = 5129
        Me.lbRaad5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbRaad5.Visible = False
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
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(125, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
    End Sub
End Class
