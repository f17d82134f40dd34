Partial Class educyrono
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(educyrono))
        'taalpanels
        Me.taalpanel1.Controls.Add(Me.PictureBox8)
        Me.taalpanel1.Controls.Add(Me.PictureBox9)
        Me.taalpanel1.Controls.Add(Me.Label5)
        Me.taalpanel1.Controls.Add(Me.btMenu1t)
        Me.taalpanel1.Controls.Add(Me.pic7t)
        Me.taalpanel1.Controls.Add(Me.pic6t)
        Me.taalpanel1.Controls.Add(Me.pic5t)
        Me.taalpanel1.Controls.Add(Me.pic4t)
        Me.taalpanel1.Controls.Add(Me.pic3t)
        Me.taalpanel1.Controls.Add(Me.pic2t)
        Me.taalpanel1.Controls.Add(Me.pic1t)
        Me.taalpanel1.Location = New System.Drawing.Point(-700, 32)
        Me.taalpanel1.Name = "taalpanel1"
        Me.taalpanel1.Size = New System.Drawing.Size(975, 630)
        Me.taalpanel1.TabIndex = 4341
        Me.taalpanel1.Visible = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 4379
        Me.PictureBox37.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(651, 472)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 4378
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(327, 472)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 4377
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(3, 472)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 4376
        Me.PictureBox9.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(431, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 31)
        Me.Label5.TabIndex = 4375
        Me.Label5.Text = "eerste klas"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu1t
        '
        Me.btMenu1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu1t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu1t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu1t.Location = New System.Drawing.Point(448, 250)
        Me.btMenu1t.Name = "btMenu1t"
        Me.btMenu1t.Size = New System.Drawing.Size(80, 35)
        Me.btMenu1t.TabIndex = 4374
        Me.btMenu1t.Text = "menu"
        Me.btMenu1t.UseVisualStyleBackColor = False
        '
        'pic7t
        '
        Me.pic7t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic7t.Image = CType(resources.GetObject("pic7t.Image"), System.Drawing.Image)
        Me.pic7t.Location = New System.Drawing.Point(651, 317)
        Me.pic7t.Name = "pic7t"
        Me.pic7t.Size = New System.Drawing.Size(320, 154)
        Me.pic7t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic7t.TabIndex = 4370
        Me.pic7t.TabStop = False
        '
        'pic6t
        '
        Me.pic6t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic6t.Image = CType(resources.GetObject("pic6t.Image"), System.Drawing.Image)
        Me.pic6t.Location = New System.Drawing.Point(3, 317)
        Me.pic6t.Name = "pic6t"
        Me.pic6t.Size = New System.Drawing.Size(320, 154)
        Me.pic6t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic6t.TabIndex = 4368
        Me.pic6t.TabStop = False
        '
        'pic5t
        '
        Me.pic5t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic5t.Image = CType(resources.GetObject("pic5t.Image"), System.Drawing.Image)
        Me.pic5t.Location = New System.Drawing.Point(651, 160)
        Me.pic5t.Name = "pic5t"
        Me.pic5t.Size = New System.Drawing.Size(320, 154)
        Me.pic5t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5t.TabIndex = 4367
        Me.pic5t.TabStop = False
        '
        'pic4t
        '
        Me.pic4t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic4t.Image = CType(resources.GetObject("pic4t.Image"), System.Drawing.Image)
        Me.pic4t.Location = New System.Drawing.Point(3, 160)
        Me.pic4t.Name = "pic4t"
        Me.pic4t.Size = New System.Drawing.Size(320, 154)
        Me.pic4t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4t.TabIndex = 4365
        Me.pic4t.TabStop = False
        '
        'pic3t
        '
        Me.pic3t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic3t.Image = CType(resources.GetObject("pic3t.Image"), System.Drawing.Image)
        Me.pic3t.Location = New System.Drawing.Point(651, 3)
        Me.pic3t.Name = "pic3t"
        Me.pic3t.Size = New System.Drawing.Size(320, 154)
        Me.pic3t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3t.TabIndex = 4364
        Me.pic3t.TabStop = False
        '
        'pic2t
        '
        Me.pic2t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic2t.Image = CType(resources.GetObject("pic2t.Image"), System.Drawing.Image)
        Me.pic2t.Location = New System.Drawing.Point(327, 3)
        Me.pic2t.Name = "pic2t"
        Me.pic2t.Size = New System.Drawing.Size(320, 154)
        Me.pic2t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2t.TabIndex = 4363
        Me.pic2t.TabStop = False
        '
        'pic1t
        '
        Me.pic1t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic1t.Image = CType(resources.GetObject("pic1t.Image"), System.Drawing.Image)
        Me.pic1t.Location = New System.Drawing.Point(3, 3)
        Me.pic1t.Name = "pic1t"
        Me.pic1t.Size = New System.Drawing.Size(320, 154)
        Me.pic1t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1t.TabIndex = 4362
        Me.pic1t.TabStop = False
        '
        'taalpanel2
        '
        Me.taalpanel2.BackgroundImage = CType(resources.GetObject("taalpanel2.BackgroundImage"), System.Drawing.Image)
        Me.taalpanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.taalpanel2.Controls.Add(Me.PictureBox4)
        Me.taalpanel2.Controls.Add(Me.PictureBox5)
        Me.taalpanel2.Controls.Add(Me.PictureBox6)
        Me.taalpanel2.Controls.Add(Me.PictureBox1)
        Me.taalpanel2.Controls.Add(Me.PictureBox2)
        Me.taalpanel2.Controls.Add(Me.PictureBox3)
        Me.taalpanel2.Controls.Add(Me.Label6)
        Me.taalpanel2.Controls.Add(Me.btMenu2t)
        Me.taalpanel2.Controls.Add(Me.pic12t)
        Me.taalpanel2.Controls.Add(Me.pic11t)
        Me.taalpanel2.Controls.Add(Me.pic10t)
        Me.taalpanel2.Controls.Add(Me.pic9t)
        Me.taalpanel2.Controls.Add(Me.pic8t)
        Me.taalpanel2.Location = New System.Drawing.Point(-720, 32)
        Me.taalpanel2.Name = "taalpanel2"
        Me.taalpanel2.Size = New System.Drawing.Size(975, 630)
        Me.taalpanel2.TabIndex = 4342
        Me.taalpanel2.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(651, 472)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 4381
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(327, 472)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 4380
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(3, 472)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 4379
        Me.PictureBox6.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(651, 317)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4378
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4377
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 317)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 4376
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(431, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 31)
        Me.Label6.TabIndex = 4375
        Me.Label6.Text = "tweede klas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu2t
        '
        Me.btMenu2t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu2t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu2t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu2t.Location = New System.Drawing.Point(448, 250)
        Me.btMenu2t.Name = "btMenu2t"
        Me.btMenu2t.Size = New System.Drawing.Size(80, 35)
        Me.btMenu2t.TabIndex = 4374
        Me.btMenu2t.Text = "menu"
        Me.btMenu2t.UseVisualStyleBackColor = False
        '
        'pic12t
        '
        Me.pic12t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic12t.Image = CType(resources.GetObject("pic12t.Image"), System.Drawing.Image)
        Me.pic12t.Location = New System.Drawing.Point(651, 160)
        Me.pic12t.Name = "pic12t"
        Me.pic12t.Size = New System.Drawing.Size(320, 154)
        Me.pic12t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic12t.TabIndex = 4367
        Me.pic12t.TabStop = False
        '
        'pic11t
        '
        Me.pic11t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic11t.Image = CType(resources.GetObject("pic11t.Image"), System.Drawing.Image)
        Me.pic11t.Location = New System.Drawing.Point(3, 160)
        Me.pic11t.Name = "pic11t"
        Me.pic11t.Size = New System.Drawing.Size(320, 154)
        Me.pic11t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic11t.TabIndex = 4365
        Me.pic11t.TabStop = False
        '
        'pic10t
        '
        Me.pic10t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic10t.Image = CType(resources.GetObject("pic10t.Image"), System.Drawing.Image)
        Me.pic10t.Location = New System.Drawing.Point(651, 3)
        Me.pic10t.Name = "pic10t"
        Me.pic10t.Size = New System.Drawing.Size(320, 154)
        Me.pic10t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10t.TabIndex = 4364
        Me.pic10t.TabStop = False
        '
        'pic9t
        '
        Me.pic9t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic9t.Image = CType(resources.GetObject("pic9t.Image"), System.Drawing.Image)
        Me.pic9t.Location = New System.Drawing.Point(327, 3)
        Me.pic9t.Name = "pic9t"
        Me.pic9t.Size = New System.Drawing.Size(320, 154)
        Me.pic9t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic9t.TabIndex = 4363
        Me.pic9t.TabStop = False
        '
        'pic8t
        '
        Me.pic8t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic8t.Image = CType(resources.GetObject("pic8t.Image"), System.Drawing.Image)
        Me.pic8t.Location = New System.Drawing.Point(3, 3)
        Me.pic8t.Name = "pic8t"
        Me.pic8t.Size = New System.Drawing.Size(320, 154)
        Me.pic8t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic8t.TabIndex = 4362
        Me.pic8t.TabStop = False
        '
        'taalpanel3a
        '
        Me.taalpanel3a.BackgroundImage = CType(resources.GetObject("taalpanel3a.BackgroundImage"), System.Drawing.Image)
        Me.taalpanel3a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.taalpanel3a.Controls.Add(Me.PictureBox38)
        Me.taalpanel3a.Controls.Add(Me.Label8)
        Me.taalpanel3a.Controls.Add(Me.btMenu3ta)
        Me.taalpanel3a.Controls.Add(Me.pic22t)
        Me.taalpanel3a.Controls.Add(Me.pic21t)
        Me.taalpanel3a.Controls.Add(Me.pic20t)
        Me.taalpanel3a.Controls.Add(Me.pic19t)
        Me.taalpanel3a.Controls.Add(Me.pic18t)
        Me.taalpanel3a.Controls.Add(Me.pic17t)
        Me.taalpanel3a.Controls.Add(Me.pic16t)
        Me.taalpanel3a.Controls.Add(Me.pic15t)
        Me.taalpanel3a.Controls.Add(Me.pic14t)
        Me.taalpanel3a.Controls.Add(Me.pic13t)
        Me.taalpanel3a.Location = New System.Drawing.Point(-740, 32)
        Me.taalpanel3a.Name = "taalpanel3a"
        Me.taalpanel3a.Size = New System.Drawing.Size(975, 630)
        Me.taalpanel3a.TabIndex = 4343
        Me.taalpanel3a.Visible = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 4378
        Me.PictureBox38.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(421, 180)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 31)
        Me.Label8.TabIndex = 4375
        Me.Label8.Text = "3de - 6de  klas"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu3ta
        '
        Me.btMenu3ta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu3ta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu3ta.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu3ta.Location = New System.Drawing.Point(438, 250)
        Me.btMenu3ta.Name = "btMenu3ta"
        Me.btMenu3ta.Size = New System.Drawing.Size(101, 35)
        Me.btMenu3ta.TabIndex = 4374
        Me.btMenu3ta.Text = "vervolg"
        Me.btMenu3ta.UseVisualStyleBackColor = False
        '
        'pic22t
        '
        Me.pic22t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic22t.Image = CType(resources.GetObject("pic22t.Image"), System.Drawing.Image)
        Me.pic22t.Location = New System.Drawing.Point(651, 472)
        Me.pic22t.Name = "pic22t"
        Me.pic22t.Size = New System.Drawing.Size(320, 154)
        Me.pic22t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic22t.TabIndex = 4373
        Me.pic22t.TabStop = False
        '
        'pic21t
        '
        Me.pic21t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic21t.Image = CType(resources.GetObject("pic21t.Image"), System.Drawing.Image)
        Me.pic21t.Location = New System.Drawing.Point(327, 472)
        Me.pic21t.Name = "pic21t"
        Me.pic21t.Size = New System.Drawing.Size(320, 154)
        Me.pic21t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic21t.TabIndex = 4372
        Me.pic21t.TabStop = False
        '
        'pic20t
        '
        Me.pic20t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic20t.Image = CType(resources.GetObject("pic20t.Image"), System.Drawing.Image)
        Me.pic20t.Location = New System.Drawing.Point(3, 472)
        Me.pic20t.Name = "pic20t"
        Me.pic20t.Size = New System.Drawing.Size(320, 154)
        Me.pic20t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic20t.TabIndex = 4371
        Me.pic20t.TabStop = False
        '
        'pic19t
        '
        Me.pic19t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic19t.Image = CType(resources.GetObject("pic19t.Image"), System.Drawing.Image)
        Me.pic19t.Location = New System.Drawing.Point(651, 317)
        Me.pic19t.Name = "pic19t"
        Me.pic19t.Size = New System.Drawing.Size(320, 154)
        Me.pic19t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic19t.TabIndex = 4370
        Me.pic19t.TabStop = False
        '
        'pic18t
        '
        Me.pic18t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic18t.Image = CType(resources.GetObject("pic18t.Image"), System.Drawing.Image)
        Me.pic18t.Location = New System.Drawing.Point(3, 317)
        Me.pic18t.Name = "pic18t"
        Me.pic18t.Size = New System.Drawing.Size(320, 154)
        Me.pic18t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic18t.TabIndex = 4368
        Me.pic18t.TabStop = False
        '
        'pic17t
        '
        Me.pic17t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic17t.Image = CType(resources.GetObject("pic17t.Image"), System.Drawing.Image)
        Me.pic17t.Location = New System.Drawing.Point(651, 160)
        Me.pic17t.Name = "pic17t"
        Me.pic17t.Size = New System.Drawing.Size(320, 154)
        Me.pic17t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic17t.TabIndex = 4367
        Me.pic17t.TabStop = False
        '
        'pic16t
        '
        Me.pic16t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic16t.Image = CType(resources.GetObject("pic16t.Image"), System.Drawing.Image)
        Me.pic16t.Location = New System.Drawing.Point(3, 160)
        Me.pic16t.Name = "pic16t"
        Me.pic16t.Size = New System.Drawing.Size(320, 154)
        Me.pic16t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic16t.TabIndex = 4365
        Me.pic16t.TabStop = False
        '
        'pic15t
        '
        Me.pic15t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic15t.Image = CType(resources.GetObject("pic15t.Image"), System.Drawing.Image)
        Me.pic15t.Location = New System.Drawing.Point(651, 3)
        Me.pic15t.Name = "pic15t"
        Me.pic15t.Size = New System.Drawing.Size(320, 154)
        Me.pic15t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic15t.TabIndex = 4364
        Me.pic15t.TabStop = False
        '
        'pic14t
        '
        Me.pic14t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic14t.Image = CType(resources.GetObject("pic14t.Image"), System.Drawing.Image)
        Me.pic14t.Location = New System.Drawing.Point(327, 3)
        Me.pic14t.Name = "pic14t"
        Me.pic14t.Size = New System.Drawing.Size(320, 154)
        Me.pic14t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic14t.TabIndex = 4363
        Me.pic14t.TabStop = False
        '
        'pic13t
        '
        Me.pic13t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic13t.Image = CType(resources.GetObject("pic13t.Image"), System.Drawing.Image)
        Me.pic13t.Location = New System.Drawing.Point(3, 3)
        Me.pic13t.Name = "pic13t"
        Me.pic13t.Size = New System.Drawing.Size(320, 154)
        Me.pic13t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic13t.TabIndex = 4362
        Me.pic13t.TabStop = False
        '
        'taalpanel4
        '
        Me.taalpanel4.BackgroundImage = CType(resources.GetObject("taalpanel4.BackgroundImage"), System.Drawing.Image)
        Me.taalpanel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.taalpanel4.Controls.Add(Me.PictureBox39)
        Me.taalpanel4.Controls.Add(Me.Label13)
        Me.taalpanel4.Controls.Add(Me.btMenu4t)
        Me.taalpanel4.Controls.Add(Me.pic37t)
        Me.taalpanel4.Controls.Add(Me.pic36t)
        Me.taalpanel4.Controls.Add(Me.pic35t)
        Me.taalpanel4.Controls.Add(Me.pic34t)
        Me.taalpanel4.Controls.Add(Me.pic33t)
        Me.taalpanel4.Controls.Add(Me.pic32t)
        Me.taalpanel4.Controls.Add(Me.pic31t)
        Me.taalpanel4.Controls.Add(Me.pic30t)
        Me.taalpanel4.Controls.Add(Me.pic29t)
        Me.taalpanel4.Controls.Add(Me.pic28t)
        Me.taalpanel4.Location = New System.Drawing.Point(-780, 32)
        Me.taalpanel4.Name = "taalpanel4"
        Me.taalpanel4.Size = New System.Drawing.Size(975, 630)
        Me.taalpanel4.TabIndex = 4344
        Me.taalpanel4.Visible = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 4378
        Me.PictureBox39.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(433, 180)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 31)
        Me.Label13.TabIndex = 4375
        Me.Label13.Text = "zesde  klas"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu4t
        '
        Me.btMenu4t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu4t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu4t.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu4t.Location = New System.Drawing.Point(448, 250)
        Me.btMenu4t.Name = "btMenu4t"
        Me.btMenu4t.Size = New System.Drawing.Size(80, 35)
        Me.btMenu4t.TabIndex = 4374
        Me.btMenu4t.Text = "menu"
        Me.btMenu4t.UseVisualStyleBackColor = False
        '
        'pic37t
        '
        Me.pic37t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic37t.Image = CType(resources.GetObject("pic37t.Image"), System.Drawing.Image)
        Me.pic37t.Location = New System.Drawing.Point(651, 472)
        Me.pic37t.Name = "pic37t"
        Me.pic37t.Size = New System.Drawing.Size(320, 154)
        Me.pic37t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic37t.TabIndex = 4373
        Me.pic37t.TabStop = False
        '
        'pic36t
        '
        Me.pic36t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic36t.Image = CType(resources.GetObject("pic36t.Image"), System.Drawing.Image)
        Me.pic36t.Location = New System.Drawing.Point(327, 472)
        Me.pic36t.Name = "pic36t"
        Me.pic36t.Size = New System.Drawing.Size(320, 154)
        Me.pic36t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic36t.TabIndex = 4372
        Me.pic36t.TabStop = False
        '
        'pic35t
        '
        Me.pic35t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic35t.Image = CType(resources.GetObject("pic35t.Image"), System.Drawing.Image)
        Me.pic35t.Location = New System.Drawing.Point(3, 472)
        Me.pic35t.Name = "pic35t"
        Me.pic35t.Size = New System.Drawing.Size(320, 154)
        Me.pic35t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic35t.TabIndex = 4371
        Me.pic35t.TabStop = False
        '
        'pic34t
        '
        Me.pic34t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic34t.Image = CType(resources.GetObject("pic34t.Image"), System.Drawing.Image)
        Me.pic34t.Location = New System.Drawing.Point(651, 317)
        Me.pic34t.Name = "pic34t"
        Me.pic34t.Size = New System.Drawing.Size(320, 154)
        Me.pic34t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic34t.TabIndex = 4370
        Me.pic34t.TabStop = False
        '
        'pic33t
        '
        Me.pic33t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic33t.Image = CType(resources.GetObject("pic33t.Image"), System.Drawing.Image)
        Me.pic33t.Location = New System.Drawing.Point(3, 317)
        Me.pic33t.Name = "pic33t"
        Me.pic33t.Size = New System.Drawing.Size(320, 154)
        Me.pic33t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic33t.TabIndex = 4368
        Me.pic33t.TabStop = False
        '
        'pic32t
        '
        Me.pic32t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic32t.Image = CType(resources.GetObject("pic32t.Image"), System.Drawing.Image)
        Me.pic32t.Location = New System.Drawing.Point(651, 160)
        Me.pic32t.Name = "pic32t"
        Me.pic32t.Size = New System.Drawing.Size(320, 154)
        Me.pic32t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic32t.TabIndex = 4367
        Me.pic32t.TabStop = False
        '
        'pic31t
        '
        Me.pic31t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic31t.Image = CType(resources.GetObject("pic31t.Image"), System.Drawing.Image)
        Me.pic31t.Location = New System.Drawing.Point(3, 160)
        Me.pic31t.Name = "pic31t"
        Me.pic31t.Size = New System.Drawing.Size(320, 154)
        Me.pic31t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic31t.TabIndex = 4365
        Me.pic31t.TabStop = False
        '
        'pic30t
        '
        Me.pic30t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic30t.Image = CType(resources.GetObject("pic30t.Image"), System.Drawing.Image)
        Me.pic30t.Location = New System.Drawing.Point(651, 3)
        Me.pic30t.Name = "pic30t"
        Me.pic30t.Size = New System.Drawing.Size(320, 154)
        Me.pic30t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic30t.TabIndex = 4364
        Me.pic30t.TabStop = False
        '
        'pic29t
        '
        Me.pic29t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic29t.Image = CType(resources.GetObject("pic29t.Image"), System.Drawing.Image)
        Me.pic29t.Location = New System.Drawing.Point(327, 3)
        Me.pic29t.Name = "pic29t"
        Me.pic29t.Size = New System.Drawing.Size(320, 154)
        Me.pic29t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic29t.TabIndex = 4363
        Me.pic29t.TabStop = False
        '
        'pic28t
        '
        Me.pic28t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic28t.Image = CType(resources.GetObject("pic28t.Image"), System.Drawing.Image)
        Me.pic28t.Location = New System.Drawing.Point(3, 3)
        Me.pic28t.Name = "pic28t"
        Me.pic28t.Size = New System.Drawing.Size(320, 154)
        Me.pic28t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic28t.TabIndex = 4362
        Me.pic28t.TabStop = False
        '
        'wispanel1a
        '
        Me.wispanel1a.BackgroundImage = CType(resources.GetObject("wispanel1a.BackgroundImage"), System.Drawing.Image)
        Me.wispanel1a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.wispanel1a.Controls.Add(Me.PictureBox10)
        Me.wispanel1a.Controls.Add(Me.Label14)
        Me.wispanel1a.Controls.Add(Me.btMenu1wa)
        Me.wispanel1a.Controls.Add(Me.pic10w)
        Me.wispanel1a.Controls.Add(Me.pic9w)
        Me.wispanel1a.Controls.Add(Me.pic8w)
        Me.wispanel1a.Controls.Add(Me.pic7w)
        Me.wispanel1a.Controls.Add(Me.pic6w)
        Me.wispanel1a.Controls.Add(Me.pic5w)
        Me.wispanel1a.Controls.Add(Me.pic4w)
        Me.wispanel1a.Controls.Add(Me.pic3w)
        Me.wispanel1a.Controls.Add(Me.pic2w)
        Me.wispanel1a.Controls.Add(Me.pic1w)
        Me.wispanel1a.Location = New System.Drawing.Point(-800, 20)
        Me.wispanel1a.Name = "wispanel1a"
        Me.wispanel1a.Size = New System.Drawing.Size(975, 630)
        Me.wispanel1a.TabIndex = 4345
        Me.wispanel1a.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 4376
        Me.PictureBox10.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(433, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 31)
        Me.Label14.TabIndex = 4375
        Me.Label14.Text = "eerste  klas"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu1wa
        '
        Me.btMenu1wa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu1wa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu1wa.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu1wa.Location = New System.Drawing.Point(438, 250)
        Me.btMenu1wa.Name = "btMenu1wa"
        Me.btMenu1wa.Size = New System.Drawing.Size(102, 35)
        Me.btMenu1wa.TabIndex = 4374
        Me.btMenu1wa.Text = "vervolg"
        Me.btMenu1wa.UseVisualStyleBackColor = False
        '
        'pic10w
        '
        Me.pic10w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic10w.Image = CType(resources.GetObject("pic10w.Image"), System.Drawing.Image)
        Me.pic10w.Location = New System.Drawing.Point(651, 472)
        Me.pic10w.Name = "pic10w"
        Me.pic10w.Size = New System.Drawing.Size(320, 154)
        Me.pic10w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10w.TabIndex = 4373
        Me.pic10w.TabStop = False
        '
        'pic9w
        '
        Me.pic9w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic9w.Image = CType(resources.GetObject("pic9w.Image"), System.Drawing.Image)
        Me.pic9w.Location = New System.Drawing.Point(327, 472)
        Me.pic9w.Name = "pic9w"
        Me.pic9w.Size = New System.Drawing.Size(320, 154)
        Me.pic9w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic9w.TabIndex = 4372
        Me.pic9w.TabStop = False
        '
        'pic8w
        '
        Me.pic8w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic8w.Image = CType(resources.GetObject("pic8w.Image"), System.Drawing.Image)
        Me.pic8w.Location = New System.Drawing.Point(3, 472)
        Me.pic8w.Name = "pic8w"
        Me.pic8w.Size = New System.Drawing.Size(320, 154)
        Me.pic8w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic8w.TabIndex = 4371
        Me.pic8w.TabStop = False
        '
        'pic7w
        '
        Me.pic7w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic7w.Image = CType(resources.GetObject("pic7w.Image"), System.Drawing.Image)
        Me.pic7w.Location = New System.Drawing.Point(651, 317)
        Me.pic7w.Name = "pic7w"
        Me.pic7w.Size = New System.Drawing.Size(320, 154)
        Me.pic7w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic7w.TabIndex = 4370
        Me.pic7w.TabStop = False
        '
        'pic6w
        '
        Me.pic6w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic6w.Image = CType(resources.GetObject("pic6w.Image"), System.Drawing.Image)
        Me.pic6w.Location = New System.Drawing.Point(3, 317)
        Me.pic6w.Name = "pic6w"
        Me.pic6w.Size = New System.Drawing.Size(320, 154)
        Me.pic6w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic6w.TabIndex = 4368
        Me.pic6w.TabStop = False
        '
        'pic5w
        '
        Me.pic5w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic5w.Image = CType(resources.GetObject("pic5w.Image"), System.Drawing.Image)
        Me.pic5w.Location = New System.Drawing.Point(651, 160)
        Me.pic5w.Name = "pic5w"
        Me.pic5w.Size = New System.Drawing.Size(320, 154)
        Me.pic5w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5w.TabIndex = 4367
        Me.pic5w.TabStop = False
        '
        'pic4w
        '
        Me.pic4w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic4w.Image = CType(resources.GetObject("pic4w.Image"), System.Drawing.Image)
        Me.pic4w.Location = New System.Drawing.Point(3, 160)
        Me.pic4w.Name = "pic4w"
        Me.pic4w.Size = New System.Drawing.Size(320, 154)
        Me.pic4w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4w.TabIndex = 4365
        Me.pic4w.TabStop = False
        '
        'pic3w
        '
        Me.pic3w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic3w.Image = CType(resources.GetObject("pic3w.Image"), System.Drawing.Image)
        Me.pic3w.Location = New System.Drawing.Point(651, 3)
        Me.pic3w.Name = "pic3w"
        Me.pic3w.Size = New System.Drawing.Size(320, 154)
        Me.pic3w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3w.TabIndex = 4364
        Me.pic3w.TabStop = False
        '
        'pic2w
        '
        Me.pic2w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic2w.Image = CType(resources.GetObject("pic2w.Image"), System.Drawing.Image)
        Me.pic2w.Location = New System.Drawing.Point(327, 3)
        Me.pic2w.Name = "pic2w"
        Me.pic2w.Size = New System.Drawing.Size(320, 154)
        Me.pic2w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2w.TabIndex = 4363
        Me.pic2w.TabStop = False
        '
        'pic1w
        '
        Me.pic1w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic1w.Image = CType(resources.GetObject("pic1w.Image"), System.Drawing.Image)
        Me.pic1w.Location = New System.Drawing.Point(3, 3)
        Me.pic1w.Name = "pic1w"
        Me.pic1w.Size = New System.Drawing.Size(320, 154)
        Me.pic1w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1w.TabIndex = 4362
        Me.pic1w.TabStop = False
        '
        'wispanel2a
        '
        Me.wispanel2a.BackgroundImage = CType(resources.GetObject("wispanel2a.BackgroundImage"), System.Drawing.Image)
        Me.wispanel2a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.wispanel2a.Controls.Add(Me.PictureBox11)
        Me.wispanel2a.Controls.Add(Me.Label15)
        Me.wispanel2a.Controls.Add(Me.btMenu2wa)
        Me.wispanel2a.Controls.Add(Me.pic25w)
        Me.wispanel2a.Controls.Add(Me.pic24w)
        Me.wispanel2a.Controls.Add(Me.pic23w)
        Me.wispanel2a.Controls.Add(Me.pic22w)
        Me.wispanel2a.Controls.Add(Me.pic21w)
        Me.wispanel2a.Controls.Add(Me.pic20w)
        Me.wispanel2a.Controls.Add(Me.pic19w)
        Me.wispanel2a.Controls.Add(Me.pic18w)
        Me.wispanel2a.Controls.Add(Me.pic17w)
        Me.wispanel2a.Controls.Add(Me.pic16w)
        Me.wispanel2a.Location = New System.Drawing.Point(-840, 20)
        Me.wispanel2a.Name = "wispanel2a"
        Me.wispanel2a.Size = New System.Drawing.Size(975, 630)
        Me.wispanel2a.TabIndex = 4346
        Me.wispanel2a.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 4376
        Me.PictureBox11.TabStop = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(426, 180)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 31)
        Me.Label15.TabIndex = 4375
        Me.Label15.Text = "tweede  klas"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu2wa
        '
        Me.btMenu2wa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu2wa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu2wa.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu2wa.Location = New System.Drawing.Point(438, 250)
        Me.btMenu2wa.Name = "btMenu2wa"
        Me.btMenu2wa.Size = New System.Drawing.Size(97, 35)
        Me.btMenu2wa.TabIndex = 4374
        Me.btMenu2wa.Text = "vervolg"
        Me.btMenu2wa.UseVisualStyleBackColor = False
        '
        'pic25w
        '
        Me.pic25w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic25w.Image = CType(resources.GetObject("pic25w.Image"), System.Drawing.Image)
        Me.pic25w.Location = New System.Drawing.Point(651, 472)
        Me.pic25w.Name = "pic25w"
        Me.pic25w.Size = New System.Drawing.Size(320, 154)
        Me.pic25w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic25w.TabIndex = 4373
        Me.pic25w.TabStop = False
        '
        'pic24w
        '
        Me.pic24w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic24w.Image = CType(resources.GetObject("pic24w.Image"), System.Drawing.Image)
        Me.pic24w.Location = New System.Drawing.Point(327, 472)
        Me.pic24w.Name = "pic24w"
        Me.pic24w.Size = New System.Drawing.Size(320, 154)
        Me.pic24w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic24w.TabIndex = 4372
        Me.pic24w.TabStop = False
        '
        'pic23w
        '
        Me.pic23w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic23w.Image = CType(resources.GetObject("pic23w.Image"), System.Drawing.Image)
        Me.pic23w.Location = New System.Drawing.Point(3, 472)
        Me.pic23w.Name = "pic23w"
        Me.pic23w.Size = New System.Drawing.Size(320, 154)
        Me.pic23w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic23w.TabIndex = 4371
        Me.pic23w.TabStop = False
        '
        'pic22w
        '
        Me.pic22w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic22w.Image = CType(resources.GetObject("pic22w.Image"), System.Drawing.Image)
        Me.pic22w.Location = New System.Drawing.Point(651, 317)
        Me.pic22w.Name = "pic22w"
        Me.pic22w.Size = New System.Drawing.Size(320, 154)
        Me.pic22w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic22w.TabIndex = 4370
        Me.pic22w.TabStop = False
        '
        'pic21w
        '
        Me.pic21w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic21w.Image = CType(resources.GetObject("pic21w.Image"), System.Drawing.Image)
        Me.pic21w.Location = New System.Drawing.Point(3, 317)
        Me.pic21w.Name = "pic21w"
        Me.pic21w.Size = New System.Drawing.Size(320, 154)
        Me.pic21w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic21w.TabIndex = 4368
        Me.pic21w.TabStop = False
        '
        'pic20w
        '
        Me.pic20w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic20w.Image = CType(resources.GetObject("pic20w.Image"), System.Drawing.Image)
        Me.pic20w.Location = New System.Drawing.Point(651, 160)
        Me.pic20w.Name = "pic20w"
        Me.pic20w.Size = New System.Drawing.Size(320, 154)
        Me.pic20w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic20w.TabIndex = 4367
        Me.pic20w.TabStop = False
        '
        'pic19w
        '
        Me.pic19w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic19w.Image = CType(resources.GetObject("pic19w.Image"), System.Drawing.Image)
        Me.pic19w.Location = New System.Drawing.Point(3, 160)
        Me.pic19w.Name = "pic19w"
        Me.pic19w.Size = New System.Drawing.Size(320, 154)
        Me.pic19w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic19w.TabIndex = 4365
        Me.pic19w.TabStop = False
        '
        'pic18w
        '
        Me.pic18w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic18w.Image = CType(resources.GetObject("pic18w.Image"), System.Drawing.Image)
        Me.pic18w.Location = New System.Drawing.Point(651, 3)
        Me.pic18w.Name = "pic18w"
        Me.pic18w.Size = New System.Drawing.Size(320, 154)
        Me.pic18w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic18w.TabIndex = 4364
        Me.pic18w.TabStop = False
        '
        'pic17w
        '
        Me.pic17w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic17w.Image = CType(resources.GetObject("pic17w.Image"), System.Drawing.Image)
        Me.pic17w.Location = New System.Drawing.Point(327, 3)
        Me.pic17w.Name = "pic17w"
        Me.pic17w.Size = New System.Drawing.Size(320, 154)
        Me.pic17w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic17w.TabIndex = 4363
        Me.pic17w.TabStop = False
        '
        'pic16w
        '
        Me.pic16w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic16w.Image = CType(resources.GetObject("pic16w.Image"), System.Drawing.Image)
        Me.pic16w.Location = New System.Drawing.Point(3, 3)
        Me.pic16w.Name = "pic16w"
        Me.pic16w.Size = New System.Drawing.Size(320, 154)
        Me.pic16w.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic16w.TabIndex = 4362
        Me.pic16w.TabStop = False
        '
        'wispanel3
        '
        Me.wispanel3.BackgroundImage = CType(resources.GetObject("wispanel3.BackgroundImage"), System.Drawing.Image)
        Me.wispanel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.wispanel3.Controls.Add(Me.PictureBox15)
        Me.wispanel3.Controls.Add(Me.PictureBox12)
        Me.wispanel3.Controls.Add(Me.PictureBox13)
        Me.wispanel3.Controls.Add(Me.PictureBox14)
        Me.wispanel3.Controls.Add(Me.Label16)
        Me.wispanel3.Controls.Add(Me.btMenu3w)
        Me.wispanel3.Controls.Add(Me.pic50w)
        Me.wispanel3.Controls.Add(Me.pic49w)
        Me.wispanel3.Controls.Add(Me.pic48w)
        Me.wispanel3.Controls.Add(Me.pic47w)
        Me.wispanel3.Controls.Add(Me.pic46w)
        Me.wispanel3.Controls.Add(Me.pic45w)
        Me.wispanel3.Controls.Add(Me.pic44w)
        Me.wispanel3.Location = New System.Drawing.Point(-900, 50)
        Me.wispanel3.Name = "wispanel3"
        Me.wispanel3.Size = New System.Drawing.Size(975, 630)
        Me.wispanel3.TabIndex = 4347
        Me.wispanel3.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(327, 317)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 4379
        Me.PictureBox15.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(651, 472)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 4378
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(327, 472)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 4377
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.No
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(3, 472)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(320, 154)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 4376
        Me.PictureBox14.TabStop = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(429, 180)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 31)
        Me.Label16.TabIndex = 4375
        Me.Label16.Text = "derde  klas"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btMenu3w
        '
        Me.btMenu3w.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btMenu3w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btMenu3w.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMenu3w.Location = New System.Drawing.Point(448, 250)
        Me.btMenu3w.Name = "btMenu3w"
    End Sub

End Class
