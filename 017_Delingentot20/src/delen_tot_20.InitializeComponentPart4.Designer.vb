Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(delen_tot_20))
        '
        'blij33
        '
        Me.blij33.Location = New System.Drawing.Point(265, 241)
        Me.blij33.Name = "blij33"
        Me.blij33.Size = New System.Drawing.Size(40, 40)
        Me.blij33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij33.TabIndex = 4559
        Me.blij33.TabStop = False
        Me.blij33.Visible = False
        '
        'blij32
        '
        Me.blij32.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij32.Image = CType(resources.GetObject("blij32.Image"), System.Drawing.Image)
        Me.blij32.Location = New System.Drawing.Point(204, 241)
        Me.blij32.Name = "blij32"
        Me.blij32.Size = New System.Drawing.Size(40, 40)
        Me.blij32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij32.TabIndex = 4558
        Me.blij32.TabStop = False
        Me.blij32.Visible = False
        '
        'blij31
        '
        Me.blij31.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij31.Image = CType(resources.GetObject("blij31.Image"), System.Drawing.Image)
        Me.blij31.Location = New System.Drawing.Point(143, 241)
        Me.blij31.Name = "blij31"
        Me.blij31.Size = New System.Drawing.Size(40, 40)
        Me.blij31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij31.TabIndex = 4557
        Me.blij31.TabStop = False
        Me.blij31.Visible = False
        '
        'blij30
        '
        Me.blij30.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij30.Image = CType(resources.GetObject("blij30.Image"), System.Drawing.Image)
        Me.blij30.Location = New System.Drawing.Point(82, 241)
        Me.blij30.Name = "blij30"
        Me.blij30.Size = New System.Drawing.Size(40, 40)
        Me.blij30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij30.TabIndex = 4556
        Me.blij30.TabStop = False
        Me.blij30.Visible = False
        '
        'blij29
        '
        Me.blij29.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij29.Image = CType(resources.GetObject("blij29.Image"), System.Drawing.Image)
        Me.blij29.Location = New System.Drawing.Point(26, 241)
        Me.blij29.Name = "blij29"
        Me.blij29.Size = New System.Drawing.Size(40, 40)
        Me.blij29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij29.TabIndex = 4555
        Me.blij29.TabStop = False
        Me.blij29.Visible = False
        '
        'blij28
        '
        Me.blij28.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij28.Image = CType(resources.GetObject("blij28.Image"), System.Drawing.Image)
        Me.blij28.Location = New System.Drawing.Point(389, 182)
        Me.blij28.Name = "blij28"
        Me.blij28.Size = New System.Drawing.Size(40, 40)
        Me.blij28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij28.TabIndex = 4554
        Me.blij28.TabStop = False
        Me.blij28.Visible = False
        '
        'blij27
        '
        Me.blij27.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij27.Image = CType(resources.GetObject("blij27.Image"), System.Drawing.Image)
        Me.blij27.Location = New System.Drawing.Point(328, 182)
        Me.blij27.Name = "blij27"
        Me.blij27.Size = New System.Drawing.Size(40, 40)
        Me.blij27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij27.TabIndex = 4553
        Me.blij27.TabStop = False
        Me.blij27.Visible = False
        '
        'blij26
        '
        Me.blij26.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij26.Image = CType(resources.GetObject("blij26.Image"), System.Drawing.Image)
        Me.blij26.Location = New System.Drawing.Point(265, 182)
        Me.blij26.Name = "blij26"
        Me.blij26.Size = New System.Drawing.Size(40, 40)
        Me.blij26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij26.TabIndex = 4552
        Me.blij26.TabStop = False
        Me.blij26.Visible = False
        '
        'blij25
        '
        Me.blij25.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij25.Image = CType(resources.GetObject("blij25.Image"), System.Drawing.Image)
        Me.blij25.Location = New System.Drawing.Point(204, 182)
        Me.blij25.Name = "blij25"
        Me.blij25.Size = New System.Drawing.Size(40, 40)
        Me.blij25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij25.TabIndex = 4551
        Me.blij25.TabStop = False
        Me.blij25.Visible = False
        '
        'blij24
        '
        Me.blij24.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij24.Image = CType(resources.GetObject("blij24.Image"), System.Drawing.Image)
        Me.blij24.Location = New System.Drawing.Point(143, 182)
        Me.blij24.Name = "blij24"
        Me.blij24.Size = New System.Drawing.Size(40, 40)
        Me.blij24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij24.TabIndex = 4550
        Me.blij24.TabStop = False
        Me.blij24.Visible = False
        '
        'blij23
        '
        Me.blij23.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij23.Image = CType(resources.GetObject("blij23.Image"), System.Drawing.Image)
        Me.blij23.Location = New System.Drawing.Point(82, 182)
        Me.blij23.Name = "blij23"
        Me.blij23.Size = New System.Drawing.Size(40, 40)
        Me.blij23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij23.TabIndex = 4549
        Me.blij23.TabStop = False
        Me.blij23.Visible = False
        '
        'blij22
        '
        Me.blij22.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij22.Image = CType(resources.GetObject("blij22.Image"), System.Drawing.Image)
        Me.blij22.Location = New System.Drawing.Point(26, 182)
        Me.blij22.Name = "blij22"
        Me.blij22.Size = New System.Drawing.Size(40, 40)
        Me.blij22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij22.TabIndex = 4548
        Me.blij22.TabStop = False
        Me.blij22.Visible = False
        '
        'blij21
        '
        Me.blij21.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij21.Image = CType(resources.GetObject("blij21.Image"), System.Drawing.Image)
        Me.blij21.Location = New System.Drawing.Point(389, 122)
        Me.blij21.Name = "blij21"
        Me.blij21.Size = New System.Drawing.Size(40, 40)
        Me.blij21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij21.TabIndex = 4547
        Me.blij21.TabStop = False
        Me.blij21.Visible = False
        '
        'blij20
        '
        Me.blij20.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij20.Image = CType(resources.GetObject("blij20.Image"), System.Drawing.Image)
        Me.blij20.Location = New System.Drawing.Point(328, 122)
        Me.blij20.Name = "blij20"
        Me.blij20.Size = New System.Drawing.Size(40, 40)
        Me.blij20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij20.TabIndex = 4546
        Me.blij20.TabStop = False
        Me.blij20.Visible = False
        '
        'blij19
        '
        Me.blij19.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij19.Image = CType(resources.GetObject("blij19.Image"), System.Drawing.Image)
        Me.blij19.Location = New System.Drawing.Point(265, 122)
        Me.blij19.Name = "blij19"
        Me.blij19.Size = New System.Drawing.Size(40, 40)
        Me.blij19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij19.TabIndex = 4545
        Me.blij19.TabStop = False
        Me.blij19.Visible = False
        '
        'blij18
        '
        Me.blij18.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij18.Image = CType(resources.GetObject("blij18.Image"), System.Drawing.Image)
        Me.blij18.Location = New System.Drawing.Point(204, 122)
        Me.blij18.Name = "blij18"
        Me.blij18.Size = New System.Drawing.Size(40, 40)
        Me.blij18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij18.TabIndex = 4544
        Me.blij18.TabStop = False
        Me.blij18.Visible = False
        '
        'blij17
        '
        Me.blij17.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij17.Image = CType(resources.GetObject("blij17.Image"), System.Drawing.Image)
        Me.blij17.Location = New System.Drawing.Point(143, 122)
        Me.blij17.Name = "blij17"
        Me.blij17.Size = New System.Drawing.Size(40, 40)
        Me.blij17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij17.TabIndex = 4543
        Me.blij17.TabStop = False
        Me.blij17.Visible = False
        '
        'blij16
        '
        Me.blij16.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij16.Image = CType(resources.GetObject("blij16.Image"), System.Drawing.Image)
        Me.blij16.Location = New System.Drawing.Point(82, 122)
        Me.blij16.Name = "blij16"
        Me.blij16.Size = New System.Drawing.Size(40, 40)
        Me.blij16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij16.TabIndex = 4542
        Me.blij16.TabStop = False
        Me.blij16.Visible = False
        '
        'blij15
        '
        Me.blij15.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij15.Image = CType(resources.GetObject("blij15.Image"), System.Drawing.Image)
        Me.blij15.Location = New System.Drawing.Point(26, 122)
        Me.blij15.Name = "blij15"
        Me.blij15.Size = New System.Drawing.Size(40, 40)
        Me.blij15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij15.TabIndex = 4541
        Me.blij15.TabStop = False
        Me.blij15.Visible = False
        '
        'blij14
        '
        Me.blij14.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij14.Image = CType(resources.GetObject("blij14.Image"), System.Drawing.Image)
        Me.blij14.Location = New System.Drawing.Point(389, 66)
        Me.blij14.Name = "blij14"
        Me.blij14.Size = New System.Drawing.Size(40, 40)
        Me.blij14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij14.TabIndex = 4540
        Me.blij14.TabStop = False
        Me.blij14.Visible = False
        '
        'blij13
        '
        Me.blij13.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij13.Image = CType(resources.GetObject("blij13.Image"), System.Drawing.Image)
        Me.blij13.Location = New System.Drawing.Point(328, 66)
        Me.blij13.Name = "blij13"
        Me.blij13.Size = New System.Drawing.Size(40, 40)
        Me.blij13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij13.TabIndex = 4539
        Me.blij13.TabStop = False
        Me.blij13.Visible = False
        '
        'blij12
        '
        Me.blij12.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij12.Image = CType(resources.GetObject("blij12.Image"), System.Drawing.Image)
        Me.blij12.Location = New System.Drawing.Point(265, 66)
        Me.blij12.Name = "blij12"
        Me.blij12.Size = New System.Drawing.Size(40, 40)
        Me.blij12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij12.TabIndex = 4538
        Me.blij12.TabStop = False
        Me.blij12.Visible = False
        '
        'blij11
        '
        Me.blij11.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij11.Image = CType(resources.GetObject("blij11.Image"), System.Drawing.Image)
        Me.blij11.Location = New System.Drawing.Point(204, 66)
        Me.blij11.Name = "blij11"
        Me.blij11.Size = New System.Drawing.Size(40, 40)
        Me.blij11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij11.TabIndex = 4537
        Me.blij11.TabStop = False
        Me.blij11.Visible = False
        '
        'blij10
        '
        Me.blij10.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij10.Image = CType(resources.GetObject("blij10.Image"), System.Drawing.Image)
        Me.blij10.Location = New System.Drawing.Point(143, 66)
        Me.blij10.Name = "blij10"
        Me.blij10.Size = New System.Drawing.Size(40, 40)
        Me.blij10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij10.TabIndex = 4536
        Me.blij10.TabStop = False
        Me.blij10.Visible = False
        '
        'blij9
        '
        Me.blij9.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij9.Image = CType(resources.GetObject("blij9.Image"), System.Drawing.Image)
        Me.blij9.Location = New System.Drawing.Point(82, 66)
        Me.blij9.Name = "blij9"
        Me.blij9.Size = New System.Drawing.Size(40, 40)
        Me.blij9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij9.TabIndex = 4535
        Me.blij9.TabStop = False
        Me.blij9.Visible = False
        '
        'blij8
        '
        Me.blij8.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij8.Image = CType(resources.GetObject("blij8.Image"), System.Drawing.Image)
        Me.blij8.Location = New System.Drawing.Point(26, 66)
        Me.blij8.Name = "blij8"
        Me.blij8.Size = New System.Drawing.Size(40, 40)
        Me.blij8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij8.TabIndex = 4534
        Me.blij8.TabStop = False
        Me.blij8.Visible = False
        '
        'blij7
        '
        Me.blij7.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij7.Image = CType(resources.GetObject("blij7.Image"), System.Drawing.Image)
        Me.blij7.Location = New System.Drawing.Point(389, 12)
        Me.blij7.Name = "blij7"
        Me.blij7.Size = New System.Drawing.Size(40, 40)
        Me.blij7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij7.TabIndex = 4533
        Me.blij7.TabStop = False
        Me.blij7.Visible = False
        '
        'blij6
        '
        Me.blij6.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij6.Image = CType(resources.GetObject("blij6.Image"), System.Drawing.Image)
        Me.blij6.Location = New System.Drawing.Point(328, 12)
        Me.blij6.Name = "blij6"
        Me.blij6.Size = New System.Drawing.Size(40, 40)
        Me.blij6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij6.TabIndex = 4532
        Me.blij6.TabStop = False
        Me.blij6.Visible = False
        '
        'blij5
        '
        Me.blij5.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij5.Image = CType(resources.GetObject("blij5.Image"), System.Drawing.Image)
        Me.blij5.Location = New System.Drawing.Point(265, 12)
        Me.blij5.Name = "blij5"
        Me.blij5.Size = New System.Drawing.Size(40, 40)
        Me.blij5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij5.TabIndex = 4531
        Me.blij5.TabStop = False
        Me.blij5.Visible = False
        '
        'blij4
        '
        Me.blij4.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij4.Image = CType(resources.GetObject("blij4.Image"), System.Drawing.Image)
        Me.blij4.Location = New System.Drawing.Point(204, 12)
        Me.blij4.Name = "blij4"
        Me.blij4.Size = New System.Drawing.Size(40, 40)
        Me.blij4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij4.TabIndex = 4530
        Me.blij4.TabStop = False
        Me.blij4.Visible = False
        '
        'blij3
        '
        Me.blij3.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij3.Image = CType(resources.GetObject("blij3.Image"), System.Drawing.Image)
        Me.blij3.Location = New System.Drawing.Point(143, 12)
        Me.blij3.Name = "blij3"
        Me.blij3.Size = New System.Drawing.Size(40, 40)
        Me.blij3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij3.TabIndex = 4529
        Me.blij3.TabStop = False
        Me.blij3.Visible = False
        '
        'blij2
        '
        Me.blij2.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij2.Image = CType(resources.GetObject("blij2.Image"), System.Drawing.Image)
        Me.blij2.Location = New System.Drawing.Point(82, 12)
        Me.blij2.Name = "blij2"
        Me.blij2.Size = New System.Drawing.Size(40, 40)
        Me.blij2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij2.TabIndex = 4528
        Me.blij2.TabStop = False
        Me.blij2.Visible = False
        '
        'blij1
        '
        Me.blij1.BackColor = System.Drawing.Color.LavenderBlush
        Me.blij1.Image = CType(resources.GetObject("blij1.Image"), System.Drawing.Image)
        Me.blij1.Location = New System.Drawing.Point(26, 14)
        Me.blij1.Name = "blij1"
        Me.blij1.Size = New System.Drawing.Size(40, 40)
        Me.blij1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij1.TabIndex = 4527
        Me.blij1.TabStop = False
        Me.blij1.Visible = False
        '
        'is1d
        '
        Me.is1d.BackColor = System.Drawing.Color.LavenderBlush
        Me.is1d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1d.ForeColor = System.Drawing.Color.Black
        Me.is1d.Location = New System.Drawing.Point(215, 332)
        Me.is1d.Name = "is1d"
        Me.is1d.Size = New System.Drawing.Size(48, 36)
        Me.is1d.TabIndex = 4524
        Me.is1d.Text = "="
        Me.is1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Black
        Me.Panel36.Controls.Add(Me.keer1d)
        Me.Panel36.Controls.Add(Me.quot1d)
        Me.Panel36.Location = New System.Drawing.Point(296, 330)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(92, 40)
        Me.Panel36.TabIndex = 4523
        '
        'keer1d
        '
        Me.keer1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer1d.ForeColor = System.Drawing.Color.Blue
        Me.keer1d.Location = New System.Drawing.Point(22, 2)
        Me.keer1d.Name = "keer1d"
        Me.keer1d.Size = New System.Drawing.Size(68, 36)
        Me.keer1d.TabIndex = 4277
        Me.keer1d.Text = "keer"
        Me.keer1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot1d
        '
        Me.quot1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1d.ForeColor = System.Drawing.Color.Blue
        Me.quot1d.Location = New System.Drawing.Point(2, 2)
        Me.quot1d.Name = "quot1d"
        Me.quot1d.Size = New System.Drawing.Size(20, 36)
        Me.quot1d.TabIndex = 4276
        Me.quot1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Black
        Me.Panel35.Controls.Add(Me.blij2d)
        Me.Panel35.Controls.Add(Me.blij1d)
        Me.Panel35.Controls.Add(Me.deeltal1d1)
        Me.Panel35.Controls.Add(Me.deler1d1)
        Me.Panel35.Controls.Add(Me.deeltal1de)
        Me.Panel35.Controls.Add(Me.deeltal1dt)
        Me.Panel35.Controls.Add(Me.deel1d)
        Me.Panel35.Controls.Add(Me.deler1d)
        Me.Panel35.Location = New System.Drawing.Point(20, 330)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(159, 40)
        Me.Panel35.TabIndex = 4521
        '
        'blij2d
        '
        Me.blij2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij2d.Image = CType(resources.GetObject("blij2d.Image"), System.Drawing.Image)
        Me.blij2d.Location = New System.Drawing.Point(130, 10)
        Me.blij2d.Name = "blij2d"
        Me.blij2d.Size = New System.Drawing.Size(22, 22)
        Me.blij2d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij2d.TabIndex = 4292
        Me.blij2d.TabStop = False
        '
        'blij1d
        '
        Me.blij1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij1d.Image = CType(resources.GetObject("blij1d.Image"), System.Drawing.Image)
        Me.blij1d.Location = New System.Drawing.Point(25, 10)
        Me.blij1d.Name = "blij1d"
        Me.blij1d.Size = New System.Drawing.Size(22, 22)
        Me.blij1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij1d.TabIndex = 4291
        Me.blij1d.TabStop = False
        '
        'deeltal1d1
        '
        Me.deeltal1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1d1.ForeColor = System.Drawing.Color.Magenta
        Me.deeltal1d1.Location = New System.Drawing.Point(127, 2)
        Me.deeltal1d1.Name = "deeltal1d1"
        Me.deeltal1d1.Size = New System.Drawing.Size(30, 36)
        Me.deeltal1d1.TabIndex = 4289
        Me.deeltal1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler1d1
        '
        Me.deler1d1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1d1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1d1.ForeColor = System.Drawing.Color.Magenta
        Me.deler1d1.Location = New System.Drawing.Point(21, 2)
        Me.deler1d1.Name = "deler1d1"
        Me.deler1d1.Size = New System.Drawing.Size(30, 36)
        Me.deler1d1.TabIndex = 4287
        Me.deler1d1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1de
        '
        Me.deeltal1de.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1de.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1de.ForeColor = System.Drawing.Color.Red
        Me.deeltal1de.Location = New System.Drawing.Point(107, 2)
        Me.deeltal1de.Name = "deeltal1de"
        Me.deeltal1de.Size = New System.Drawing.Size(20, 36)
        Me.deeltal1de.TabIndex = 4286
        Me.deeltal1de.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1dt
        '
        Me.deeltal1dt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1dt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1dt.ForeColor = System.Drawing.Color.Red
        Me.deeltal1dt.Location = New System.Drawing.Point(94, 2)
        Me.deeltal1dt.Name = "deeltal1dt"
        Me.deeltal1dt.Size = New System.Drawing.Size(16, 36)
        Me.deeltal1dt.TabIndex = 4285
        Me.deeltal1dt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel1d
        '
        Me.deel1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel1d.ForeColor = System.Drawing.Color.Black
        Me.deel1d.Location = New System.Drawing.Point(51, 2)
        Me.deel1d.Name = "deel1d"
        Me.deel1d.Size = New System.Drawing.Size(43, 36)
        Me.deel1d.TabIndex = 4284
        Me.deel1d.Text = "in"
        Me.deel1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler1d
        '
        Me.deler1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1d.ForeColor = System.Drawing.Color.Magenta
        Me.deler1d.Location = New System.Drawing.Point(2, 2)
        Me.deler1d.Name = "deler1d"
        Me.deler1d.Size = New System.Drawing.Size(20, 36)
        Me.deler1d.TabIndex = 4283
        Me.deler1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb7a
        '
        Me.vb7a.BackColor = System.Drawing.Color.Navy
        Me.vb7a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb7a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb7a.ForeColor = System.Drawing.Color.SandyBrown
        Me.vb7a.Location = New System.Drawing.Point(461, 327)
        Me.vb7a.Name = "vb7a"
        Me.vb7a.Size = New System.Drawing.Size(400, 36)
        Me.vb7a.TabIndex = 4520
        Me.vb7a.Text = " Want ik weet  3  x  5    =    15."
        Me.vb7a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb6a
        '
        Me.vb6a.BackColor = System.Drawing.Color.Navy
        Me.vb6a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb6a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb6a.ForeColor = System.Drawing.Color.SandyBrown
        Me.vb6a.Location = New System.Drawing.Point(461, 259)
        Me.vb6a.Name = "vb6a"
        Me.vb6a.Size = New System.Drawing.Size(400, 36)
        Me.vb6a.TabIndex = 4519
        Me.vb6a.Text = " Dus weet ik  5§ in 15§  =  3 keer."
        Me.vb6a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb5a
        '
        Me.vb5a.BackColor = System.Drawing.Color.Navy
        Me.vb5a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb5a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb5a.ForeColor = System.Drawing.Color.SandyBrown
        Me.vb5a.Location = New System.Drawing.Point(461, 292)
        Me.vb5a.Name = "vb5a"
        Me.vb5a.Size = New System.Drawing.Size(400, 36)
        Me.vb5a.TabIndex = 4518
        Me.vb5a.Text = " Dus weet ik  15§ :   5§  =  3 keer."
        Me.vb5a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb4a
        '
        Me.vb4a.BackColor = System.Drawing.Color.Navy
        Me.vb4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb4a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb4a.ForeColor = System.Drawing.Color.SandyBrown
        Me.vb4a.Location = New System.Drawing.Point(461, 225)
        Me.vb4a.Name = "vb4a"
        Me.vb4a.Size = New System.Drawing.Size(400, 36)
        Me.vb4a.TabIndex = 4517
        Me.vb4a.Text = " Dus weet ik  15§ :   3    =  5§"
        Me.vb4a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb1a
        '
        Me.vb1a.BackColor = System.Drawing.Color.Navy
        Me.vb1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb1a.Location = New System.Drawing.Point(461, 5)
        Me.vb1a.Name = "vb1a"
        Me.vb1a.Size = New System.Drawing.Size(400, 150)
        Me.vb1a.TabIndex = 3943
        Me.vb1a.Text = " V O O R B E E L D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "§     §     §     §     §" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "§     §     §     §     §" & Global.Microsoft. _
                    VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "§     §     §     §     §"
        Me.vb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb3a
        '
        Me.vb3a.BackColor = System.Drawing.Color.Navy
        Me.vb3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb3a.ForeColor = System.Drawing.Color.White
        Me.vb3a.Location = New System.Drawing.Point(461, 190)
        Me.vb3a.Name = "vb3a"
        Me.vb3a.Size = New System.Drawing.Size(400, 36)
        Me.vb3a.TabIndex = 3941
        Me.vb3a.Text = " Ik  tel    5   figuren in elke groep."
        Me.vb3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb2a
        '
        Me.vb2a.BackColor = System.Drawing.Color.Navy
        Me.vb2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb2a.ForeColor = System.Drawing.Color.White
        Me.vb2a.Location = New System.Drawing.Point(461, 155)
        Me.vb2a.Name = "vb2a"
        Me.vb2a.Size = New System.Drawing.Size(400, 36)
        Me.vb2a.TabIndex = 3940
        Me.vb2a.Text = " Ik  zie   3   groepjes."
        Me.vb2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v7
        '
        Me.v7.BackColor = System.Drawing.Color.Black
        Me.v7.Location = New System.Drawing.Point(440, 10)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(2, 280)
        Me.v7.TabIndex = 3939
        Me.v7.Visible = False
        '
        'h5
        '
        Me.h5.BackColor = System.Drawing.Color.Black
        Me.h5.ForeColor = System.Drawing.Color.Black
        Me.h5.Location = New System.Drawing.Point(20, 290)
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(420, 2)
        Me.h5.TabIndex = 3938
        Me.h5.Visible = False
        '
        'h4
        '
        Me.h4.BackColor = System.Drawing.Color.Black
        Me.h4.ForeColor = System.Drawing.Color.Black
        Me.h4.Location = New System.Drawing.Point(20, 230)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(420, 2)
        Me.h4.TabIndex = 3925
        Me.h4.Visible = False
        '
        'h3
        '
        Me.h3.BackColor = System.Drawing.Color.Black
        Me.h3.ForeColor = System.Drawing.Color.Black
        Me.h3.Location = New System.Drawing.Point(20, 170)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(420, 2)
        Me.h3.TabIndex = 3917
        Me.h3.Visible = False
        '
        'h2
        '
        Me.h2.BackColor = System.Drawing.Color.Black
        Me.h2.ForeColor = System.Drawing.Color.Black
        Me.h2.Location = New System.Drawing.Point(20, 112)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(420, 2)
        Me.h2.TabIndex = 3909
        Me.h2.Visible = False
        '
        'v5
        '
        Me.v5.BackColor = System.Drawing.Color.Black
        Me.v5.Location = New System.Drawing.Point(316, 10)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(2, 280)
        Me.v5.TabIndex = 3906
        Me.v5.Visible = False
        '
        'v6
        '
        Me.v6.BackColor = System.Drawing.Color.Black
        Me.v6.Location = New System.Drawing.Point(378, 10)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(2, 280)
        Me.v6.TabIndex = 3905
        Me.v6.Visible = False
        '
        'v4
        '
        Me.v4.BackColor = System.Drawing.Color.Black
        Me.v4.Location = New System.Drawing.Point(254, 10)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(2, 280)
        Me.v4.TabIndex = 3902
        Me.v4.Visible = False
        '
        'v2
        '
        Me.v2.BackColor = System.Drawing.Color.Black
        Me.v2.Location = New System.Drawing.Point(132, 10)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(2, 280)
        Me.v2.TabIndex = 3900
        Me.v2.Visible = False
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.Color.Black
        Me.v3.Location = New System.Drawing.Point(193, 10)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(2, 280)
        Me.v3.TabIndex = 3899
        Me.v3.Visible = False
        '
        'h1
        '
        Me.h1.BackColor = System.Drawing.Color.Black
        Me.h1.ForeColor = System.Drawing.Color.Black
        Me.h1.Location = New System.Drawing.Point(20, 56)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(420, 2)
        Me.h1.TabIndex = 3896
        Me.h1.Visible = False
        '
        'v1
        '
        Me.v1.BackColor = System.Drawing.Color.Black
        Me.v1.Location = New System.Drawing.Point(70, 10)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(2, 280)
        Me.v1.TabIndex = 3895
        Me.v1.Visible = False
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01.Controls.Add(Me.Panel1a1)
        Me.Panel01.Controls.Add(Me.Panel1b2)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.Panel1b3)
        Me.Panel01.Controls.Add(Me.Panel1a7)
        Me.Panel01.Controls.Add(Me.Panel1a6)
        Me.Panel01.Controls.Add(Me.Panel1a5)
        Me.Panel01.Controls.Add(Me.Panel1a4)
        Me.Panel01.Controls.Add(Me.Panel1a3)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.r6)
        Me.Panel01.Controls.Add(Me.r5)
        Me.Panel01.Controls.Add(Me.b6a0)
        Me.Panel01.Controls.Add(Me.b4a0)
        Me.Panel01.Controls.Add(Me.b2a0)
        Me.Panel01.Controls.Add(Me.b7a0)
        Me.Panel01.Controls.Add(Me.b5a0)
        Me.Panel01.Controls.Add(Me.b3a0)
        Me.Panel01.Controls.Add(Me.b1a0)
        Me.Panel01.Controls.Add(Me.clown35)
        Me.Panel01.Controls.Add(Me.clown34)
        Me.Panel01.Controls.Add(Me.clown33)
        Me.Panel01.Controls.Add(Me.clown32)
        Me.Panel01.Controls.Add(Me.clown31)
        Me.Panel01.Controls.Add(Me.clown30)
        Me.Panel01.Controls.Add(Me.clown29)
        Me.Panel01.Controls.Add(Me.clown28)
        Me.Panel01.Controls.Add(Me.clown27)
        Me.Panel01.Controls.Add(Me.clown26)
        Me.Panel01.Controls.Add(Me.clown25)
        Me.Panel01.Controls.Add(Me.clown24)
        Me.Panel01.Controls.Add(Me.clown23)
        Me.Panel01.Controls.Add(Me.clown22)
        Me.Panel01.Controls.Add(Me.clown21)
        Me.Panel01.Controls.Add(Me.clown20)
        Me.Panel01.Controls.Add(Me.clown19)
        Me.Panel01.Controls.Add(Me.clown18)
        Me.Panel01.Controls.Add(Me.clown17)
        Me.Panel01.Controls.Add(Me.clown16)
        Me.Panel01.Controls.Add(Me.clown15)
        Me.Panel01.Controls.Add(Me.clown14)
        Me.Panel01.Controls.Add(Me.clown13)
        Me.Panel01.Controls.Add(Me.clown12)
        Me.Panel01.Controls.Add(Me.clown11)
        Me.Panel01.Controls.Add(Me.clown10)
        Me.Panel01.Controls.Add(Me.clown9)
        Me.Panel01.Controls.Add(Me.clown8)
        Me.Panel01.Controls.Add(Me.clown7)
        Me.Panel01.Controls.Add(Me.clown6)
        Me.Panel01.Controls.Add(Me.clown5)
        Me.Panel01.Controls.Add(Me.clown4)
        Me.Panel01.Controls.Add(Me.clown3)
        Me.Panel01.Controls.Add(Me.clown2)
        Me.Panel01.Controls.Add(Me.clown1)
        Me.Panel01.Controls.Add(Me.b7c)
        Me.Panel01.Controls.Add(Me.b7a)
        Me.Panel01.Controls.Add(Me.b7b)
        Me.Panel01.Controls.Add(Me.b7d)
        Me.Panel01.Controls.Add(Me.b6c)
        Me.Panel01.Controls.Add(Me.b6a)
        Me.Panel01.Controls.Add(Me.b6b)
        Me.Panel01.Controls.Add(Me.b6d)
        Me.Panel01.Controls.Add(Me.b5c)
        Me.Panel01.Controls.Add(Me.b5a)
        Me.Panel01.Controls.Add(Me.b5b)
        Me.Panel01.Controls.Add(Me.b5d)
        Me.Panel01.Controls.Add(Me.b3c)
        Me.Panel01.Controls.Add(Me.b3a)
        Me.Panel01.Controls.Add(Me.b3b)
        Me.Panel01.Controls.Add(Me.b3d)
        Me.Panel01.Controls.Add(Me.b4c)
        Me.Panel01.Controls.Add(Me.b4a)
        Me.Panel01.Controls.Add(Me.b4b)
        Me.Panel01.Controls.Add(Me.b4d)
        Me.Panel01.Controls.Add(Me.b2c)
        Me.Panel01.Controls.Add(Me.b2a)
        Me.Panel01.Controls.Add(Me.b2b)
        Me.Panel01.Controls.Add(Me.b2d)
        Me.Panel01.Controls.Add(Me.b1c)
        Me.Panel01.Controls.Add(Me.b1a)
        Me.Panel01.Controls.Add(Me.b1b)
        Me.Panel01.Controls.Add(Me.b1d)
        Me.Panel01.Controls.Add(Me.r3)
        Me.Panel01.Controls.Add(Me.r4)
        Me.Panel01.Controls.Add(Me.r2)
        Me.Panel01.Controls.Add(Me.r1)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 0)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(872, 460)
        Me.Panel01.TabIndex = 4518
        Me.Panel01.Visible = False
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Blue
        Me.Panel1a1.Controls.Add(Me.is1)
        Me.Panel1a1.Controls.Add(Me.deeltal1e)
        Me.Panel1a1.Controls.Add(Me.deeltal1t)
        Me.Panel1a1.Controls.Add(Me.quot1)
        Me.Panel1a1.Controls.Add(Me.deler1)
        Me.Panel1a1.Controls.Add(Me.deel1)
        Me.Panel1a1.Location = New System.Drawing.Point(5, 352)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a1.TabIndex = 4249
        Me.Panel1a1.Visible = False
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Black
        Me.is1.Location = New System.Drawing.Point(69, 2)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(18, 26)
        Me.is1.TabIndex = 4095
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1e
        '
        Me.deeltal1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1e.ForeColor = System.Drawing.Color.Red
        Me.deeltal1e.Location = New System.Drawing.Point(20, 2)
        Me.deeltal1e.Name = "deeltal1e"
        Me.deeltal1e.Size = New System.Drawing.Size(18, 26)
        Me.deeltal1e.TabIndex = 4094
        Me.deeltal1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1t
        '
        Me.deeltal1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1t.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1t.ForeColor = System.Drawing.Color.Red
        Me.deeltal1t.Location = New System.Drawing.Point(2, 2)
        Me.deeltal1t.Name = "deeltal1t"
        Me.deeltal1t.Size = New System.Drawing.Size(18, 26)
        Me.deeltal1t.TabIndex = 4093
        Me.deeltal1t.Text = "?"
        Me.deeltal1t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot1
        '
        Me.quot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1.ForeColor = System.Drawing.Color.Magenta
        Me.quot1.Location = New System.Drawing.Point(87, 2)
        Me.quot1.Name = "quot1"
        Me.quot1.Size = New System.Drawing.Size(18, 26)
        Me.quot1.TabIndex = 4092
        Me.quot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler1
        '
        Me.deler1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1.ForeColor = System.Drawing.Color.Blue
        Me.deler1.Location = New System.Drawing.Point(51, 2)
        Me.deler1.Name = "deler1"
        Me.deler1.Size = New System.Drawing.Size(18, 26)
        Me.deler1.TabIndex = 4091
        Me.deler1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel1
        '
        Me.deel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel1.ForeColor = System.Drawing.Color.Black
        Me.deel1.Location = New System.Drawing.Point(38, 2)
        Me.deel1.Name = "deel1"
        Me.deel1.Size = New System.Drawing.Size(18, 26)
        Me.deel1.TabIndex = 4090
        Me.deel1.Text = ":"
        Me.deel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b2
        '
        Me.Panel1b2.BackColor = System.Drawing.Color.Red
        Me.Panel1b2.Controls.Add(Me.fac2)
        Me.Panel1b2.Controls.Add(Me.fac1)
        Me.Panel1b2.Controls.Add(Me.maal1)
        Me.Panel1b2.Location = New System.Drawing.Point(721, 392)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(98, 46)
        Me.Panel1b2.TabIndex = 4248
        Me.Panel1b2.Visible = False
        '
        'fac2
        '
        Me.fac2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2.ForeColor = System.Drawing.Color.Magenta
        Me.fac2.Location = New System.Drawing.Point(64, 3)
        Me.fac2.Name = "fac2"
        Me.fac2.Size = New System.Drawing.Size(30, 40)
        Me.fac2.TabIndex = 3701
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1
        '
        Me.fac1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1.ForeColor = System.Drawing.Color.Blue
        Me.fac1.Location = New System.Drawing.Point(4, 3)
        Me.fac1.Name = "fac1"
        Me.fac1.Size = New System.Drawing.Size(30, 40)
        Me.fac1.TabIndex = 3700
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1
        '
        Me.maal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1.ForeColor = System.Drawing.Color.Black
        Me.maal1.Location = New System.Drawing.Point(34, 3)
        Me.maal1.Name = "maal1"
        Me.maal1.Size = New System.Drawing.Size(30, 40)
        Me.maal1.TabIndex = 3699
        Me.maal1.Text = "x"
        Me.maal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Red
        Me.Panel1b1.Controls.Add(Me.prod1e)
        Me.Panel1b1.Controls.Add(Me.prod1t)
        Me.Panel1b1.Location = New System.Drawing.Point(7, 392)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(54, 46)
        Me.Panel1b1.TabIndex = 4247
        '
        'prod1e
        '
        Me.prod1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1e.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1e.ForeColor = System.Drawing.Color.Red
        Me.prod1e.Location = New System.Drawing.Point(24, 3)
        Me.prod1e.Name = "prod1e"
        Me.prod1e.Size = New System.Drawing.Size(26, 40)
        Me.prod1e.TabIndex = 3771
        Me.prod1e.Text = "8"
        Me.prod1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1t
        '
        Me.prod1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1t.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1t.ForeColor = System.Drawing.Color.Red
        Me.prod1t.Location = New System.Drawing.Point(4, 3)
        Me.prod1t.Name = "prod1t"
        Me.prod1t.Size = New System.Drawing.Size(26, 40)
        Me.prod1t.TabIndex = 3769
        Me.prod1t.Text = "1"
        Me.prod1t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b3
        '
        Me.Panel1b3.BackColor = System.Drawing.Color.Blue
        Me.Panel1b3.Controls.Add(Me.keer1b)
        Me.Panel1b3.Controls.Add(Me.gelijk1b)
        Me.Panel1b3.Controls.Add(Me.deeltal1be)
        Me.Panel1b3.Controls.Add(Me.deeltal1bt)
        Me.Panel1b3.Controls.Add(Me.quot1b)
        Me.Panel1b3.Controls.Add(Me.deler1b)
        Me.Panel1b3.Controls.Add(Me.in1b)
        Me.Panel1b3.Location = New System.Drawing.Point(179, 351)
        Me.Panel1b3.Name = "Panel1b3"
        Me.Panel1b3.Size = New System.Drawing.Size(221, 38)
        Me.Panel1b3.TabIndex = 4245
        Me.Panel1b3.Visible = False
        '
        'keer1b
        '
        Me.keer1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer1b.ForeColor = System.Drawing.Color.Magenta
        Me.keer1b.Location = New System.Drawing.Point(154, 3)
        Me.keer1b.Name = "keer1b"
        Me.keer1b.Size = New System.Drawing.Size(64, 32)
        Me.keer1b.TabIndex = 4178
        Me.keer1b.Text = "keer"
        Me.keer1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk1b
        '
        Me.gelijk1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gelijk1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1b.ForeColor = System.Drawing.Color.Black
        Me.gelijk1b.Location = New System.Drawing.Point(94, 3)
        Me.gelijk1b.Name = "gelijk1b"
        Me.gelijk1b.Size = New System.Drawing.Size(42, 32)
        Me.gelijk1b.TabIndex = 4177
        Me.gelijk1b.Text = "="
        Me.gelijk1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1be
        '
        Me.deeltal1be.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1be.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1be.ForeColor = System.Drawing.Color.Red
        Me.deeltal1be.Location = New System.Drawing.Point(72, 3)
        Me.deeltal1be.Name = "deeltal1be"
        Me.deeltal1be.Size = New System.Drawing.Size(22, 32)
        Me.deeltal1be.TabIndex = 4176
        Me.deeltal1be.Text = "4"
        Me.deeltal1be.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1bt
        '
        Me.deeltal1bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1bt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1bt.ForeColor = System.Drawing.Color.Red
        Me.deeltal1bt.Location = New System.Drawing.Point(58, 3)
        Me.deeltal1bt.Name = "deeltal1bt"
        Me.deeltal1bt.Size = New System.Drawing.Size(18, 32)
        Me.deeltal1bt.TabIndex = 4175
        Me.deeltal1bt.Text = "1"
        Me.deeltal1bt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot1b
        '
        Me.quot1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1b.ForeColor = System.Drawing.Color.Magenta
        Me.quot1b.Location = New System.Drawing.Point(136, 3)
        Me.quot1b.Name = "quot1b"
        Me.quot1b.Size = New System.Drawing.Size(18, 32)
        Me.quot1b.TabIndex = 4174
        Me.quot1b.Text = "7"
        Me.quot1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler1b
        '
        Me.deler1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1b.ForeColor = System.Drawing.Color.Blue
        Me.deler1b.Location = New System.Drawing.Point(3, 3)
        Me.deler1b.Name = "deler1b"
        Me.deler1b.Size = New System.Drawing.Size(18, 32)
        Me.deler1b.TabIndex = 4173
        Me.deler1b.Text = "2"
        Me.deler1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'in1b
        '
        Me.in1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.in1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.in1b.ForeColor = System.Drawing.Color.Black
        Me.in1b.Location = New System.Drawing.Point(20, 3)
        Me.in1b.Name = "in1b"
        Me.in1b.Size = New System.Drawing.Size(38, 32)
        Me.in1b.TabIndex = 4172
        Me.in1b.Text = "in"
        Me.in1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a7
        '
        Me.Panel1a7.BackColor = System.Drawing.Color.Blue
        Me.Panel1a7.Controls.Add(Me.is7)
        Me.Panel1a7.Controls.Add(Me.deeltal7e)
        Me.Panel1a7.Controls.Add(Me.deeltal7t)
        Me.Panel1a7.Controls.Add(Me.quot7)
        Me.Panel1a7.Controls.Add(Me.deler7)
        Me.Panel1a7.Controls.Add(Me.deel7)
        Me.Panel1a7.Location = New System.Drawing.Point(709, 352)
        Me.Panel1a7.Name = "Panel1a7"
        Me.Panel1a7.Size = New System.Drawing.Size(107, 30)
        Me.Panel1a7.TabIndex = 4244
        Me.Panel1a7.Visible = False
    End Sub
End Class
