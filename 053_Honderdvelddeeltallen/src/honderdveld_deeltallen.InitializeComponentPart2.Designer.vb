Partial Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    'BELANGRIJK: de volgende procedure is vereist voor de Windows Form-ontwerper
    'Kan worden gewijzigd met de Windows Form-ontwerper.  
    'Gebruik niet de code-editor om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveld_deeltallen))
        fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        fout1.TabIndex = 2373
        fout1.TabStop = False
        fout1.Visible = False
        lbRaad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbRaad3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbRaad3.ForeColor = System.Drawing.Color.Red
        lbRaad3.Location = New System.Drawing.Point(582, 301)
        lbRaad3.Name = "lbRaad3"
        lbRaad3.Size = New System.Drawing.Size(315, 80)
        lbRaad3.TabIndex = 2372
        lbRaad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRaad3.Visible = False
        lbRaad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbRaad5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbRaad5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbRaad5.ForeColor = System.Drawing.Color.Blue
        lbRaad5.Location = New System.Drawing.Point(617, 426)
        lbRaad5.Name = "lbRaad5"
        lbRaad5.Size = New System.Drawing.Size(250, 80)
        lbRaad5.TabIndex = 2371
        lbRaad5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRaad5.Visible = False
        lbRaad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbRaad4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbRaad4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        lbRaad4.Location = New System.Drawing.Point(582, 381)
        lbRaad4.Name = "lbRaad4"
        lbRaad4.Size = New System.Drawing.Size(315, 65)
        lbRaad4.TabIndex = 2370
        lbRaad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRaad4.Visible = False
        lbRaad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbRaad0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbRaad0.ForeColor = System.Drawing.Color.Red
        lbRaad0.Location = New System.Drawing.Point(582, 183)
        lbRaad0.Name = "lbRaad0"
        lbRaad0.Size = New System.Drawing.Size(315, 80)
        lbRaad0.TabIndex = 2369
        lbRaad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRaad0.Visible = False
        lbRaad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbRaad1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbRaad1.ForeColor = System.Drawing.Color.Red
        lbRaad1.Location = New System.Drawing.Point(582, 183)
        lbRaad1.Name = "lbRaad1"
        lbRaad1.Size = New System.Drawing.Size(315, 80)
        lbRaad1.TabIndex = 2368
        lbRaad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRaad1.Visible = False
        lbRaad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lbRaad2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbRaad2.ForeColor = System.Drawing.Color.Blue
        lbRaad2.Location = New System.Drawing.Point(582, 263)
        lbRaad2.Name = "lbRaad2"
        lbRaad2.Size = New System.Drawing.Size(315, 80)
        lbRaad2.TabIndex = 2367
        lbRaad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbRaad2.Visible = False
        lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lbKlik.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbKlik.ForeColor = System.Drawing.Color.Blue
        lbKlik.Location = New System.Drawing.Point(582, 66)
        lbKlik.Name = "lbKlik"
        lbKlik.Size = New System.Drawing.Size(315, 115)
        lbKlik.TabIndex = 2366
        lbKlik.Text = "Klik op de getallen die je precies door 2 kan delen.  Je moet op 10 getallen klik" & _
            "ken."
        lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbInfo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbInfo2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbInfo2.ForeColor = System.Drawing.Color.Red
        lbInfo2.Location = New System.Drawing.Point(582, 210)
        lbInfo2.Name = "lbInfo2"
        lbInfo2.Size = New System.Drawing.Size(315, 121)
        lbInfo2.TabIndex = 2364
        lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbInfo2.Visible = False
        lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        lbInfo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbInfo1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbInfo1.ForeColor = System.Drawing.Color.Blue
        lbInfo1.Location = New System.Drawing.Point(582, 70)
        lbInfo1.Name = "lbInfo1"
        lbInfo1.Size = New System.Drawing.Size(315, 140)
        lbInfo1.TabIndex = 2365
        lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lbInfo1.Visible = False
        btHulp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btHulp.Cursor = System.Windows.Forms.Cursors.Hand
        btHulp.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btHulp.ForeColor = System.Drawing.Color.Red
        btHulp.Location = New System.Drawing.Point(705, 526)
        btHulp.Name = "btHulp"
        btHulp.Size = New System.Drawing.Size(80, 36)
        btHulp.TabIndex = 2363
        btHulp.Text = "Hulp"
        btHulp.UseVisualStyleBackColor = False
        btHulp.Visible = False
        Panel2a.BackColor = System.Drawing.Color.Moccasin
        Panel2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2a.Controls.Add(Me.zon)
        Panel2a.Controls.Add(Me.pic93)
        Panel2a.Controls.Add(Me.pic81)
        Panel2a.Controls.Add(Me.pic90)
        Panel2a.Controls.Add(Me.pic83)
        Panel2a.Controls.Add(Me.pic84)
        Panel2a.Controls.Add(Me.pic73)
        Panel2a.Controls.Add(Me.pic75)
        Panel2a.Controls.Add(Me.pic72)
        Panel2a.Controls.Add(Me.pic80)
        Panel2a.Controls.Add(Me.pic66)
        Panel2a.Controls.Add(Me.pic67)
        Panel2a.Controls.Add(Me.pic64)
        Panel2a.Controls.Add(Me.pic63)
        Panel2a.Controls.Add(Me.pic70)
        Panel2a.Controls.Add(Me.pic53)
        Panel2a.Controls.Add(Me.pic57)
        Panel2a.Controls.Add(Me.pic51)
        Panel2a.Controls.Add(Me.pic59)
        Panel2a.Controls.Add(Me.pic52)
        Panel2a.Controls.Add(Me.pic55)
        Panel2a.Controls.Add(Me.pic60)
        Panel2a.Controls.Add(Me.pic56)
        Panel2a.Controls.Add(Me.pic54)
        Panel2a.Controls.Add(Me.pic49)
        Panel2a.Controls.Add(Me.pic48)
        Panel2a.Controls.Add(Me.pic42)
        Panel2a.Controls.Add(Me.pic43)
        Panel2a.Controls.Add(Me.pic41)
        Panel2a.Controls.Add(Me.pic46)
        Panel2a.Controls.Add(Me.pic50)
        Panel2a.Controls.Add(Me.pic45)
        Panel2a.Controls.Add(Me.pic31)
        Panel2a.Controls.Add(Me.pic37)
        Panel2a.Controls.Add(Me.pic33)
        Panel2a.Controls.Add(Me.pic39)
        Panel2a.Controls.Add(Me.pic38)
        Panel2a.Controls.Add(Me.pic40)
        Panel2a.Controls.Add(Me.pic36)
        Panel2a.Controls.Add(Me.pic35)
        Panel2a.Controls.Add(Me.pic32)
        Panel2a.Controls.Add(Me.pic26)
        Panel2a.Controls.Add(Me.pic29)
        Panel2a.Controls.Add(Me.pic22)
        Panel2a.Controls.Add(Me.pic23)
        Panel2a.Controls.Add(Me.pic30)
        Panel2a.Controls.Add(Me.pic28)
        Panel2a.Controls.Add(Me.pic27)
        Panel2a.Controls.Add(Me.pic25)
        Panel2a.Controls.Add(Me.pic24)
        Panel2a.Controls.Add(Me.pic21)
        Panel2a.Controls.Add(Me.pic11)
        Panel2a.Controls.Add(Me.pic17)
        Panel2a.Controls.Add(Me.pic19)
        Panel2a.Controls.Add(Me.pic13)
        Panel2a.Controls.Add(Me.pic20)
        Panel2a.Controls.Add(Me.pic18)
        Panel2a.Controls.Add(Me.pic16)
        Panel2a.Controls.Add(Me.pic15)
        Panel2a.Controls.Add(Me.pic14)
        Panel2a.Controls.Add(Me.pic12)
        Panel2a.Controls.Add(Me.pic2)
        Panel2a.Controls.Add(Me.pic7)
        Panel2a.Controls.Add(Me.pic1)
        Panel2a.Controls.Add(Me.pic10)
        Panel2a.Controls.Add(Me.pic9)
        Panel2a.Controls.Add(Me.pic8)
        Panel2a.Controls.Add(Me.pic6)
        Panel2a.Controls.Add(Me.pic5)
        Panel2a.Controls.Add(Me.pic4)
        Panel2a.Controls.Add(Me.pic3)
        Panel2a.Controls.Add(Me.lb40)
        Panel2a.Controls.Add(Me.lb100)
        Panel2a.Controls.Add(Me.lb99)
        Panel2a.Controls.Add(Me.lb98)
        Panel2a.Controls.Add(Me.lb97)
        Panel2a.Controls.Add(Me.lb96)
        Panel2a.Controls.Add(Me.lb95)
        Panel2a.Controls.Add(Me.lb94)
        Panel2a.Controls.Add(Me.lb93)
        Panel2a.Controls.Add(Me.lb92)
        Panel2a.Controls.Add(Me.lb91)
        Panel2a.Controls.Add(Me.lb90)
        Panel2a.Controls.Add(Me.lb89)
        Panel2a.Controls.Add(Me.lb88)
        Panel2a.Controls.Add(Me.lb87)
        Panel2a.Controls.Add(Me.lb86)
        Panel2a.Controls.Add(Me.lb85)
        Panel2a.Controls.Add(Me.lb84)
        Panel2a.Controls.Add(Me.lb83)
        Panel2a.Controls.Add(Me.lb82)
        Panel2a.Controls.Add(Me.lb81)
        Panel2a.Controls.Add(Me.lb80)
        Panel2a.Controls.Add(Me.lb79)
        Panel2a.Controls.Add(Me.lb78)
        Panel2a.Controls.Add(Me.lb77)
        Panel2a.Controls.Add(Me.lb76)
        Panel2a.Controls.Add(Me.lb75)
        Panel2a.Controls.Add(Me.lb74)
        Panel2a.Controls.Add(Me.lb73)
        Panel2a.Controls.Add(Me.lb72)
        Panel2a.Controls.Add(Me.lb71)
        Panel2a.Controls.Add(Me.lb70)
        Panel2a.Controls.Add(Me.lb69)
        Panel2a.Controls.Add(Me.lb68)
        Panel2a.Controls.Add(Me.lb67)
        Panel2a.Controls.Add(Me.lb66)
        Panel2a.Controls.Add(Me.lb65)
        Panel2a.Controls.Add(Me.lb64)
        Panel2a.Controls.Add(Me.lb63)
        Panel2a.Controls.Add(Me.lb62)
        Panel2a.Controls.Add(Me.lb61)
        Panel2a.Controls.Add(Me.lb60)
        Panel2a.Controls.Add(Me.lb59)
        Panel2a.Controls.Add(Me.lb58)
        Panel2a.Controls.Add(Me.lb57)
        Panel2a.Controls.Add(Me.lb56)
        Panel2a.Controls.Add(Me.lb55)
        Panel2a.Controls.Add(Me.lb54)
        Panel2a.Controls.Add(Me.lb53)
        Panel2a.Controls.Add(Me.lb52)
        Panel2a.Controls.Add(Me.lb51)
        Panel2a.Controls.Add(Me.lb50)
        Panel2a.Controls.Add(Me.lb49)
        Panel2a.Controls.Add(Me.lb48)
        Panel2a.Controls.Add(Me.lb47)
        Panel2a.Controls.Add(Me.lb46)
        Panel2a.Controls.Add(Me.lb45)
        Panel2a.Controls.Add(Me.lb44)
        Panel2a.Controls.Add(Me.lb43)
        Panel2a.Controls.Add(Me.lb42)
        Panel2a.Controls.Add(Me.lb41)
        Panel2a.Controls.Add(Me.lb39)
        Panel2a.Controls.Add(Me.lb38)
        Panel2a.Controls.Add(Me.lb37)
        Panel2a.Controls.Add(Me.lb36)
        Panel2a.Controls.Add(Me.lb35)
        Panel2a.Controls.Add(Me.lb34)
        Panel2a.Controls.Add(Me.lb33)
        Panel2a.Controls.Add(Me.lb32)
        Panel2a.Controls.Add(Me.lb31)
        Panel2a.Controls.Add(Me.lb30)
        Panel2a.Controls.Add(Me.lb29)
        Panel2a.Controls.Add(Me.lb28)
        Panel2a.Controls.Add(Me.lb27)
        Panel2a.Controls.Add(Me.lb26)
        Panel2a.Controls.Add(Me.lb25)
        Panel2a.Controls.Add(Me.lb24)
        Panel2a.Controls.Add(Me.lb23)
        Panel2a.Controls.Add(Me.lb22)
        Panel2a.Controls.Add(Me.lb21)
        Panel2a.Controls.Add(Me.lb20)
        Panel2a.Controls.Add(Me.lb19)
        Panel2a.Controls.Add(Me.lb18)
        Panel2a.Controls.Add(Me.lb17)
        Panel2a.Controls.Add(Me.lb16)
        Panel2a.Controls.Add(Me.lb15)
        Panel2a.Controls.Add(Me.lb14)
        Panel2a.Controls.Add(Me.lb13)
        Panel2a.Controls.Add(Me.lb12)
        Panel2a.Controls.Add(Me.lb11)
        Panel2a.Controls.Add(Me.lb10)
        Panel2a.Controls.Add(Me.lb9)
        Panel2a.Controls.Add(Me.lb8)
        Panel2a.Controls.Add(Me.lb7)
        Panel2a.Controls.Add(Me.lb6)
        Panel2a.Controls.Add(Me.lb5)
        Panel2a.Controls.Add(Me.lb4)
        Panel2a.Controls.Add(Me.lb3)
        Panel2a.Controls.Add(Me.lb2)
        Panel2a.Controls.Add(Me.lb1)
        Panel2a.Cursor = System.Windows.Forms.Cursors.No
        Panel2a.Location = New System.Drawing.Point(10, 70)
        Panel2a.Name = "Panel2a"
        Panel2a.Size = New System.Drawing.Size(500, 500)
        Panel2a.TabIndex = 1364
        zon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        zon.Image = CType(resources.GetObject("zon.Image"), System.Drawing.Image)
        zon.Location = New System.Drawing.Point(7, 7)
        zon.Name = "zon"
        zon.Size = New System.Drawing.Size(485, 485)
        zon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        zon.TabIndex = 1498
        zon.TabStop = False
        zon.Visible = False
        pic93.BackColor = System.Drawing.Color.LemonChiffon
        pic93.Image = CType(resources.GetObject("pic93.Image"), System.Drawing.Image)
        pic93.Location = New System.Drawing.Point(116, 481)
        pic93.Name = "pic93"
        pic93.Size = New System.Drawing.Size(16, 16)
        pic93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic93.TabIndex = 1497
        pic93.TabStop = False
        pic93.Visible = False
        pic81.BackColor = System.Drawing.Color.LemonChiffon
        pic81.Image = CType(resources.GetObject("pic81.Image"), System.Drawing.Image)
        pic81.Location = New System.Drawing.Point(20, 430)
        pic81.Name = "pic81"
        pic81.Size = New System.Drawing.Size(16, 16)
        pic81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic81.TabIndex = 1496
        pic81.TabStop = False
        pic81.Visible = False
        pic90.BackColor = System.Drawing.Color.LemonChiffon
        pic90.Image = CType(resources.GetObject("pic90.Image"), System.Drawing.Image)
        pic90.Location = New System.Drawing.Point(458, 430)
        pic90.Name = "pic90"
        pic90.Size = New System.Drawing.Size(16, 16)
        pic90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic90.TabIndex = 1495
        pic90.TabStop = False
        pic90.Visible = False
        pic83.BackColor = System.Drawing.Color.LemonChiffon
        pic83.Image = CType(resources.GetObject("pic83.Image"), System.Drawing.Image)
        pic83.Location = New System.Drawing.Point(116, 430)
        pic83.Name = "pic83"
        pic83.Size = New System.Drawing.Size(16, 16)
        pic83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic83.TabIndex = 1494
        pic83.TabStop = False
        pic83.Visible = False
        pic84.BackColor = System.Drawing.Color.LemonChiffon
        pic84.Image = CType(resources.GetObject("pic84.Image"), System.Drawing.Image)
        pic84.Location = New System.Drawing.Point(164, 430)
        pic84.Name = "pic84"
        pic84.Size = New System.Drawing.Size(16, 16)
        pic84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic84.TabIndex = 1493
        pic84.TabStop = False
        pic84.Visible = False
        pic73.BackColor = System.Drawing.Color.LemonChiffon
        pic73.Image = CType(resources.GetObject("pic73.Image"), System.Drawing.Image)
        pic73.Location = New System.Drawing.Point(116, 382)
        pic73.Name = "pic73"
        pic73.Size = New System.Drawing.Size(16, 16)
        pic73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic73.TabIndex = 1492
        pic73.TabStop = False
        pic73.Visible = False
        pic75.BackColor = System.Drawing.Color.LemonChiffon
        pic75.Image = CType(resources.GetObject("pic75.Image"), System.Drawing.Image)
        pic75.Location = New System.Drawing.Point(212, 382)
        pic75.Name = "pic75"
        pic75.Size = New System.Drawing.Size(16, 16)
        pic75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic75.TabIndex = 1491
        pic75.TabStop = False
        pic75.Visible = False
        pic72.BackColor = System.Drawing.Color.LemonChiffon
        pic72.Image = CType(resources.GetObject("pic72.Image"), System.Drawing.Image)
        pic72.Location = New System.Drawing.Point(68, 382)
        pic72.Name = "pic72"
        pic72.Size = New System.Drawing.Size(16, 16)
        pic72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic72.TabIndex = 1490
        pic72.TabStop = False
        pic72.Visible = False
        pic80.BackColor = System.Drawing.Color.LemonChiffon
        pic80.Image = CType(resources.GetObject("pic80.Image"), System.Drawing.Image)
        pic80.Location = New System.Drawing.Point(458, 382)
        pic80.Name = "pic80"
        pic80.Size = New System.Drawing.Size(16, 16)
        pic80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic80.TabIndex = 1489
        pic80.TabStop = False
        pic80.Visible = False
        pic66.BackColor = System.Drawing.Color.LemonChiffon
        pic66.Image = CType(resources.GetObject("pic66.Image"), System.Drawing.Image)
        pic66.Location = New System.Drawing.Point(268, 337)
        pic66.Name = "pic66"
        pic66.Size = New System.Drawing.Size(16, 16)
        pic66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic66.TabIndex = 1488
        pic66.TabStop = False
        pic66.Visible = False
        pic67.BackColor = System.Drawing.Color.LemonChiffon
        pic67.Image = CType(resources.GetObject("pic67.Image"), System.Drawing.Image)
        pic67.Location = New System.Drawing.Point(315, 337)
        pic67.Name = "pic67"
        pic67.Size = New System.Drawing.Size(16, 16)
        pic67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic67.TabIndex = 1487
        pic67.TabStop = False
        pic67.Visible = False
        pic64.BackColor = System.Drawing.Color.LemonChiffon
        pic64.Image = CType(resources.GetObject("pic64.Image"), System.Drawing.Image)
        pic64.Location = New System.Drawing.Point(164, 337)
        pic64.Name = "pic64"
        pic64.Size = New System.Drawing.Size(16, 16)
        pic64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic64.TabIndex = 1486
        pic64.TabStop = False
        pic64.Visible = False
        pic63.BackColor = System.Drawing.Color.LemonChiffon
        pic63.Image = CType(resources.GetObject("pic63.Image"), System.Drawing.Image)
        pic63.Location = New System.Drawing.Point(116, 337)
        pic63.Name = "pic63"
        pic63.Size = New System.Drawing.Size(16, 16)
        pic63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic63.TabIndex = 1485
        pic63.TabStop = False
        pic63.Visible = False
        pic70.BackColor = System.Drawing.Color.LemonChiffon
        pic70.Image = CType(resources.GetObject("pic70.Image"), System.Drawing.Image)
        pic70.Location = New System.Drawing.Point(458, 337)
        pic70.Name = "pic70"
        pic70.Size = New System.Drawing.Size(16, 16)
        pic70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic70.TabIndex = 1484
        pic70.TabStop = False
        pic70.Visible = False
        pic53.BackColor = System.Drawing.Color.LemonChiffon
        pic53.Image = CType(resources.GetObject("pic53.Image"), System.Drawing.Image)
        pic53.Location = New System.Drawing.Point(116, 288)
        pic53.Name = "pic53"
        pic53.Size = New System.Drawing.Size(16, 16)
        pic53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic53.TabIndex = 1483
        pic53.TabStop = False
        pic53.Visible = False
        pic57.BackColor = System.Drawing.Color.LemonChiffon
        pic57.Image = CType(resources.GetObject("pic57.Image"), System.Drawing.Image)
        pic57.Location = New System.Drawing.Point(315, 288)
        pic57.Name = "pic57"
        pic57.Size = New System.Drawing.Size(16, 16)
        pic57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic57.TabIndex = 1482
        pic57.TabStop = False
        pic57.Visible = False
        pic51.BackColor = System.Drawing.Color.LemonChiffon
        pic51.Image = CType(resources.GetObject("pic51.Image"), System.Drawing.Image)
        pic51.Location = New System.Drawing.Point(20, 288)
        pic51.Name = "pic51"
        pic51.Size = New System.Drawing.Size(16, 16)
        pic51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic51.TabIndex = 1481
        pic51.TabStop = False
        pic51.Visible = False
        pic59.BackColor = System.Drawing.Color.LemonChiffon
        pic59.Image = CType(resources.GetObject("pic59.Image"), System.Drawing.Image)
        pic59.Location = New System.Drawing.Point(411, 288)
        pic59.Name = "pic59"
        pic59.Size = New System.Drawing.Size(16, 16)
        pic59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic59.TabIndex = 1480
        pic59.TabStop = False
        pic59.Visible = False
        pic52.BackColor = System.Drawing.Color.LemonChiffon
        pic52.Image = CType(resources.GetObject("pic52.Image"), System.Drawing.Image)
        pic52.Location = New System.Drawing.Point(68, 288)
        pic52.Name = "pic52"
        pic52.Size = New System.Drawing.Size(16, 16)
        pic52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic52.TabIndex = 1479
        pic52.TabStop = False
        pic52.Visible = False
        pic55.BackColor = System.Drawing.Color.LemonChiffon
        pic55.Image = CType(resources.GetObject("pic55.Image"), System.Drawing.Image)
        pic55.Location = New System.Drawing.Point(212, 288)
        pic55.Name = "pic55"
        pic55.Size = New System.Drawing.Size(16, 16)
        pic55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic55.TabIndex = 1478
        pic55.TabStop = False
        pic55.Visible = False
        pic60.BackColor = System.Drawing.Color.LemonChiffon
        pic60.Image = CType(resources.GetObject("pic60.Image"), System.Drawing.Image)
        pic60.Location = New System.Drawing.Point(458, 288)
        pic60.Name = "pic60"
        pic60.Size = New System.Drawing.Size(16, 16)
        pic60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic60.TabIndex = 1477
        pic60.TabStop = False
        pic60.Visible = False
        pic56.BackColor = System.Drawing.Color.LemonChiffon
        pic56.Image = CType(resources.GetObject("pic56.Image"), System.Drawing.Image)
        pic56.Location = New System.Drawing.Point(268, 288)
        pic56.Name = "pic56"
        pic56.Size = New System.Drawing.Size(16, 16)
        pic56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic56.TabIndex = 1476
        pic56.TabStop = False
        pic56.Visible = False
        pic54.BackColor = System.Drawing.Color.LemonChiffon
        pic54.Image = CType(resources.GetObject("pic54.Image"), System.Drawing.Image)
        pic54.Location = New System.Drawing.Point(164, 288)
        pic54.Name = "pic54"
        pic54.Size = New System.Drawing.Size(16, 16)
        pic54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic54.TabIndex = 1475
        pic54.TabStop = False
        pic54.Visible = False
        pic49.BackColor = System.Drawing.Color.LemonChiffon
        pic49.Image = CType(resources.GetObject("pic49.Image"), System.Drawing.Image)
        pic49.Location = New System.Drawing.Point(411, 229)
        pic49.Name = "pic49"
        pic49.Size = New System.Drawing.Size(16, 16)
        pic49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic49.TabIndex = 1474
        pic49.TabStop = False
        pic49.Visible = False
        pic48.BackColor = System.Drawing.Color.LemonChiffon
        pic48.Image = CType(resources.GetObject("pic48.Image"), System.Drawing.Image)
        pic48.Location = New System.Drawing.Point(364, 229)
        pic48.Name = "pic48"
        pic48.Size = New System.Drawing.Size(16, 16)
        pic48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic48.TabIndex = 1473
        pic48.TabStop = False
        pic48.Visible = False
        pic42.BackColor = System.Drawing.Color.LemonChiffon
        pic42.Image = CType(resources.GetObject("pic42.Image"), System.Drawing.Image)
        pic42.Location = New System.Drawing.Point(68, 229)
        pic42.Name = "pic42"
        pic42.Size = New System.Drawing.Size(16, 16)
        pic42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic42.TabIndex = 1472
        pic42.TabStop = False
        pic42.Visible = False
        pic43.BackColor = System.Drawing.Color.LemonChiffon
        pic43.Image = CType(resources.GetObject("pic43.Image"), System.Drawing.Image)
        pic43.Location = New System.Drawing.Point(116, 229)
        pic43.Name = "pic43"
        pic43.Size = New System.Drawing.Size(16, 16)
        pic43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic43.TabIndex = 1471
        pic43.TabStop = False
        pic43.Visible = False
        pic41.BackColor = System.Drawing.Color.LemonChiffon
        pic41.Image = CType(resources.GetObject("pic41.Image"), System.Drawing.Image)
        pic41.Location = New System.Drawing.Point(20, 229)
        pic41.Name = "pic41"
        pic41.Size = New System.Drawing.Size(16, 16)
        pic41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic41.TabIndex = 1470
        pic41.TabStop = False
        pic41.Visible = False
        pic46.BackColor = System.Drawing.Color.LemonChiffon
        pic46.Image = CType(resources.GetObject("pic46.Image"), System.Drawing.Image)
        pic46.Location = New System.Drawing.Point(268, 229)
        pic46.Name = "pic46"
        pic46.Size = New System.Drawing.Size(16, 16)
        pic46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic46.TabIndex = 1469
        pic46.TabStop = False
        pic46.Visible = False
        pic50.BackColor = System.Drawing.Color.LemonChiffon
        pic50.Image = CType(resources.GetObject("pic50.Image"), System.Drawing.Image)
        pic50.Location = New System.Drawing.Point(458, 229)
        pic50.Name = "pic50"
        pic50.Size = New System.Drawing.Size(16, 16)
        pic50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic50.TabIndex = 1468
        pic50.TabStop = False
        pic50.Visible = False
        pic45.BackColor = System.Drawing.Color.LemonChiffon
        pic45.Image = CType(resources.GetObject("pic45.Image"), System.Drawing.Image)
        pic45.Location = New System.Drawing.Point(212, 229)
        pic45.Name = "pic45"
        pic45.Size = New System.Drawing.Size(16, 16)
        pic45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic45.TabIndex = 1467
        pic45.TabStop = False
        pic45.Visible = False
        pic31.BackColor = System.Drawing.Color.LemonChiffon
        pic31.Image = CType(resources.GetObject("pic31.Image"), System.Drawing.Image)
        pic31.Location = New System.Drawing.Point(20, 183)
        pic31.Name = "pic31"
        pic31.Size = New System.Drawing.Size(16, 16)
        pic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic31.TabIndex = 1466
        pic31.TabStop = False
        pic31.Visible = False
        pic37.BackColor = System.Drawing.Color.LemonChiffon
        pic37.Image = CType(resources.GetObject("pic37.Image"), System.Drawing.Image)
        pic37.Location = New System.Drawing.Point(315, 183)
        pic37.Name = "pic37"
        pic37.Size = New System.Drawing.Size(16, 16)
        pic37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic37.TabIndex = 1465
        pic37.TabStop = False
        pic37.Visible = False
        pic33.BackColor = System.Drawing.Color.LemonChiffon
        pic33.Image = CType(resources.GetObject("pic33.Image"), System.Drawing.Image)
        pic33.Location = New System.Drawing.Point(116, 183)
        pic33.Name = "pic33"
        pic33.Size = New System.Drawing.Size(16, 16)
        pic33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic33.TabIndex = 1464
        pic33.TabStop = False
        pic33.Visible = False
        pic39.BackColor = System.Drawing.Color.LemonChiffon
        pic39.Image = CType(resources.GetObject("pic39.Image"), System.Drawing.Image)
        pic39.Location = New System.Drawing.Point(411, 183)
        pic39.Name = "pic39"
        pic39.Size = New System.Drawing.Size(16, 16)
        pic39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic39.TabIndex = 1463
        pic39.TabStop = False
        pic39.Visible = False
        pic38.BackColor = System.Drawing.Color.LemonChiffon
        pic38.Image = CType(resources.GetObject("pic38.Image"), System.Drawing.Image)
        pic38.Location = New System.Drawing.Point(364, 183)
        pic38.Name = "pic38"
        pic38.Size = New System.Drawing.Size(16, 16)
        pic38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic38.TabIndex = 1462
        pic38.TabStop = False
        pic38.Visible = False
        pic40.BackColor = System.Drawing.Color.LemonChiffon
        pic40.Image = CType(resources.GetObject("pic40.Image"), System.Drawing.Image)
        pic40.Location = New System.Drawing.Point(458, 183)
        pic40.Name = "pic40"
        pic40.Size = New System.Drawing.Size(16, 16)
        pic40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic40.TabIndex = 1461
        pic40.TabStop = False
        pic40.Visible = False
        pic36.BackColor = System.Drawing.Color.LemonChiffon
        pic36.Image = CType(resources.GetObject("pic36.Image"), System.Drawing.Image)
        pic36.Location = New System.Drawing.Point(268, 183)
        pic36.Name = "pic36"
        pic36.Size = New System.Drawing.Size(16, 16)
        pic36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic36.TabIndex = 1460
        pic36.TabStop = False
        pic36.Visible = False
        pic35.BackColor = System.Drawing.Color.LemonChiffon
        pic35.Image = CType(resources.GetObject("pic35.Image"), System.Drawing.Image)
        pic35.Location = New System.Drawing.Point(212, 183)
        pic35.Name = "pic35"
        pic35.Size = New System.Drawing.Size(16, 16)
        pic35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic35.TabIndex = 1459
        pic35.TabStop = False
        pic35.Visible = False
        pic32.BackColor = System.Drawing.Color.LemonChiffon
        pic32.Image = CType(resources.GetObject("pic32.Image"), System.Drawing.Image)
        pic32.Location = New System.Drawing.Point(68, 183)
        pic32.Name = "pic32"
        pic32.Size = New System.Drawing.Size(16, 16)
        pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic32.TabIndex = 1458
        pic32.TabStop = False
        pic32.Visible = False
        pic26.BackColor = System.Drawing.Color.LemonChiffon
        pic26.Image = CType(resources.GetObject("pic26.Image"), System.Drawing.Image)
        pic26.Location = New System.Drawing.Point(268, 136)
        pic26.Name = "pic26"
        pic26.Size = New System.Drawing.Size(16, 16)
        pic26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic26.TabIndex = 1457
        pic26.TabStop = False
        pic26.Visible = False
        pic29.BackColor = System.Drawing.Color.LemonChiffon
        pic29.Image = CType(resources.GetObject("pic29.Image"), System.Drawing.Image)
        pic29.Location = New System.Drawing.Point(411, 136)
        pic29.Name = "pic29"
        pic29.Size = New System.Drawing.Size(16, 16)
        pic29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic29.TabIndex = 1456
        pic29.TabStop = False
        pic29.Visible = False
        pic22.BackColor = System.Drawing.Color.LemonChiffon
        pic22.Image = CType(resources.GetObject("pic22.Image"), System.Drawing.Image)
        pic22.Location = New System.Drawing.Point(68, 136)
        pic22.Name = "pic22"
        pic22.Size = New System.Drawing.Size(16, 16)
        pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic22.TabIndex = 1455
        pic22.TabStop = False
        pic22.Visible = False
        pic23.BackColor = System.Drawing.Color.LemonChiffon
        pic23.Image = CType(resources.GetObject("pic23.Image"), System.Drawing.Image)
        pic23.Location = New System.Drawing.Point(112, 136)
        pic23.Name = "pic23"
        pic23.Size = New System.Drawing.Size(16, 16)
        pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic23.TabIndex = 1454
        pic23.TabStop = False
        pic23.Visible = False
        pic30.BackColor = System.Drawing.Color.LemonChiffon
        pic30.Image = CType(resources.GetObject("pic30.Image"), System.Drawing.Image)
        pic30.Location = New System.Drawing.Point(458, 136)
        pic30.Name = "pic30"
        pic30.Size = New System.Drawing.Size(16, 16)
        pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic30.TabIndex = 1453
        pic30.TabStop = False
        pic30.Visible = False
        pic28.BackColor = System.Drawing.Color.LemonChiffon
        pic28.Image = CType(resources.GetObject("pic28.Image"), System.Drawing.Image)
        pic28.Location = New System.Drawing.Point(364, 136)
        pic28.Name = "pic28"
        pic28.Size = New System.Drawing.Size(16, 16)
        pic28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic28.TabIndex = 1452
        pic28.TabStop = False
        pic28.Visible = False
        pic27.BackColor = System.Drawing.Color.LemonChiffon
        pic27.Image = CType(resources.GetObject("pic27.Image"), System.Drawing.Image)
        pic27.Location = New System.Drawing.Point(315, 136)
        pic27.Name = "pic27"
        pic27.Size = New System.Drawing.Size(16, 16)
        pic27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic27.TabIndex = 1451
        pic27.TabStop = False
        pic27.Visible = False
        pic25.BackColor = System.Drawing.Color.LemonChiffon
        pic25.Image = CType(resources.GetObject("pic25.Image"), System.Drawing.Image)
        pic25.Location = New System.Drawing.Point(212, 136)
        pic25.Name = "pic25"
        pic25.Size = New System.Drawing.Size(16, 16)
        pic25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic25.TabIndex = 1450
        pic25.TabStop = False
        pic25.Visible = False
        pic24.BackColor = System.Drawing.Color.LemonChiffon
        pic24.Image = CType(resources.GetObject("pic24.Image"), System.Drawing.Image)
        pic24.Location = New System.Drawing.Point(164, 136)
        pic24.Name = "pic24"
        pic24.Size = New System.Drawing.Size(16, 16)
        pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic24.TabIndex = 1449
        pic24.TabStop = False
        pic24.Visible = False
        pic21.BackColor = System.Drawing.Color.LemonChiffon
        pic21.Image = CType(resources.GetObject("pic21.Image"), System.Drawing.Image)
        pic21.Location = New System.Drawing.Point(20, 136)
        pic21.Name = "pic21"
        pic21.Size = New System.Drawing.Size(16, 16)
        pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic21.TabIndex = 1448
        pic21.TabStop = False
        pic21.Visible = False
        pic11.BackColor = System.Drawing.Color.LemonChiffon
        pic11.Image = CType(resources.GetObject("pic11.Image"), System.Drawing.Image)
        pic11.Location = New System.Drawing.Point(20, 90)
        pic11.Name = "pic11"
        pic11.Size = New System.Drawing.Size(16, 16)
        pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic11.TabIndex = 1447
        pic11.TabStop = False
        pic11.Visible = False
        pic17.BackColor = System.Drawing.Color.LemonChiffon
        pic17.Image = CType(resources.GetObject("pic17.Image"), System.Drawing.Image)
        pic17.Location = New System.Drawing.Point(315, 90)
        pic17.Name = "pic17"
        pic17.Size = New System.Drawing.Size(16, 16)
        pic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic17.TabIndex = 1446
        pic17.TabStop = False
        pic17.Visible = False
        pic19.BackColor = System.Drawing.Color.LemonChiffon
        pic19.Image = CType(resources.GetObject("pic19.Image"), System.Drawing.Image)
        pic19.Location = New System.Drawing.Point(411, 90)
        pic19.Name = "pic19"
        pic19.Size = New System.Drawing.Size(16, 16)
        pic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic19.TabIndex = 1445
        pic19.TabStop = False
        pic19.Visible = False
        pic13.BackColor = System.Drawing.Color.LemonChiffon
        pic13.Image = CType(resources.GetObject("pic13.Image"), System.Drawing.Image)
        pic13.Location = New System.Drawing.Point(116, 90)
        pic13.Name = "pic13"
        pic13.Size = New System.Drawing.Size(16, 16)
        pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic13.TabIndex = 1444
        pic13.TabStop = False
        pic13.Visible = False
        pic20.BackColor = System.Drawing.Color.LemonChiffon
        pic20.Image = CType(resources.GetObject("pic20.Image"), System.Drawing.Image)
        pic20.Location = New System.Drawing.Point(458, 90)
        pic20.Name = "pic20"
        pic20.Size = New System.Drawing.Size(16, 16)
        pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic20.TabIndex = 1443
        pic20.TabStop = False
        pic20.Visible = False
        pic18.BackColor = System.Drawing.Color.LemonChiffon
        pic18.Image = CType(resources.GetObject("pic18.Image"), System.Drawing.Image)
        pic18.Location = New System.Drawing.Point(364, 90)
        pic18.Name = "pic18"
        pic18.Size = New System.Drawing.Size(16, 16)
        pic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic18.TabIndex = 1442
        pic18.TabStop = False
        pic18.Visible = False
        pic16.BackColor = System.Drawing.Color.LemonChiffon
        pic16.Image = CType(resources.GetObject("pic16.Image"), System.Drawing.Image)
        pic16.Location = New System.Drawing.Point(268, 90)
        pic16.Name = "pic16"
        pic16.Size = New System.Drawing.Size(16, 16)
        pic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic16.TabIndex = 1441
        pic16.TabStop = False
        pic16.Visible = False
        pic15.BackColor = System.Drawing.Color.LemonChiffon
        pic15.Image = CType(resources.GetObject("pic15.Image"), System.Drawing.Image)
        pic15.Location = New System.Drawing.Point(212, 90)
        pic15.Name = "pic15"
        pic15.Size = New System.Drawing.Size(16, 16)
        pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic15.TabIndex = 1440
        pic15.TabStop = False
        pic15.Visible = False
        pic14.BackColor = System.Drawing.Color.LemonChiffon
        pic14.Image = CType(resources.GetObject("pic14.Image"), System.Drawing.Image)
        pic14.Location = New System.Drawing.Point(164, 90)
        pic14.Name = "pic14"
        pic14.Size = New System.Drawing.Size(16, 16)
        pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic14.TabIndex = 1439
        pic14.TabStop = False
        pic14.Visible = False
        pic12.BackColor = System.Drawing.Color.LemonChiffon
        pic12.Image = CType(resources.GetObject("pic12.Image"), System.Drawing.Image)
        pic12.Location = New System.Drawing.Point(68, 90)
        pic12.Name = "pic12"
        pic12.Size = New System.Drawing.Size(16, 16)
        pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic12.TabIndex = 1438
        pic12.TabStop = False
        pic12.Visible = False
        pic2.BackColor = System.Drawing.Color.LemonChiffon
        pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        pic2.Location = New System.Drawing.Point(68, 39)
        pic2.Name = "pic2"
        pic2.Size = New System.Drawing.Size(16, 16)
        pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic2.TabIndex = 1437
        pic2.TabStop = False
        pic2.Visible = False
        pic7.BackColor = System.Drawing.Color.LemonChiffon
        pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        pic7.Location = New System.Drawing.Point(315, 39)
        pic7.Name = "pic7"
        pic7.Size = New System.Drawing.Size(16, 16)
        pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic7.TabIndex = 1436
        pic7.TabStop = False
        pic7.Visible = False
        pic1.BackColor = System.Drawing.Color.LemonChiffon
        pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        pic1.Location = New System.Drawing.Point(20, 39)
        pic1.Name = "pic1"
        pic1.Size = New System.Drawing.Size(16, 16)
        pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic1.TabIndex = 1435
        pic1.TabStop = False
        pic1.Visible = False
        pic10.BackColor = System.Drawing.Color.LemonChiffon
        pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        pic10.Location = New System.Drawing.Point(458, 39)
        pic10.Name = "pic10"
        pic10.Size = New System.Drawing.Size(16, 16)
        pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic10.TabIndex = 1434
        pic10.TabStop = False
        pic10.Visible = False
        pic9.BackColor = System.Drawing.Color.LemonChiffon
        pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        pic9.Location = New System.Drawing.Point(411, 39)
        pic9.Name = "pic9"
        pic9.Size = New System.Drawing.Size(16, 16)
        pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic9.TabIndex = 1433
        pic9.TabStop = False
        pic9.Visible = False
        pic8.BackColor = System.Drawing.Color.LemonChiffon
        pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        pic8.Location = New System.Drawing.Point(364, 39)
        pic8.Name = "pic8"
        pic8.Size = New System.Drawing.Size(16, 16)
        pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic8.TabIndex = 1432
        pic8.TabStop = False
        pic8.Visible = False
        pic6.BackColor = System.Drawing.Color.LemonChiffon
        pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        pic6.Location = New System.Drawing.Point(268, 39)
        pic6.Name = "pic6"
        pic6.Size = New System.Drawing.Size(16, 16)
        pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pic6.TabIndex = 1431
        pic6.TabStop = False
        pic6.Visible = False
        pic5.BackColor = System.Drawing.Color.LemonChiffon
        pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        pic5.Location = New System.Drawing.Point(212, 39)
        pic5.Name = "pic5"
        pic5.Size = New System.Drawing.Size(16, 16)
    End Sub

End Class
