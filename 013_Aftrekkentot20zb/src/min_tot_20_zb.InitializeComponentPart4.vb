Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_zb))
        '
        'afT
        '
        Me.afT.Location = New System.Drawing.Point(1, 1)
        Me.afT.Name = "afT"
        Me.afT.Size = New System.Drawing.Size(28, 48)
        Me.afT.TabIndex = 957
        Me.afT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'af
        '
        Me.af.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.af.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.af.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af.ForeColor = System.Drawing.Color.SandyBrown
        Me.af.Location = New System.Drawing.Point(382, 15)
        Me.af.Name = "af"
        Me.af.Size = New System.Drawing.Size(51, 48)
        Me.af.TabIndex = 2079
        Me.af.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af.Visible = False
        '
        'min2
        '
        Me.min2.BackColor = System.Drawing.Color.Blue
        Me.min2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2.ForeColor = System.Drawing.Color.Blue
        Me.min2.Location = New System.Drawing.Point(303, 35)
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(20, 4)
        Me.min2.TabIndex = 2078
        Me.min2.Text = "-"
        Me.min2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min2.Visible = False
        '
        'is1
        '
        Me.is1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Blue
        Me.is1.Location = New System.Drawing.Point(560, 15)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(48, 48)
        Me.is1.TabIndex = 2077
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.Visible = False
        '
        'Panel1c2
        '
        Me.Panel1c2.BackColor = System.Drawing.Color.Blue
        Me.Panel1c2.Controls.Add(Me.verschilE)
        Me.Panel1c2.Controls.Add(Me.verschilT)
        Me.Panel1c2.Location = New System.Drawing.Point(706, 13)
        Me.Panel1c2.Name = "Panel1c2"
        Me.Panel1c2.Size = New System.Drawing.Size(60, 52)
        Me.Panel1c2.TabIndex = 2076
        Me.Panel1c2.Visible = False
        '
        'verschilE
        '
        Me.verschilE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschilE.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.verschilE.Location = New System.Drawing.Point(30, 2)
        Me.verschilE.Name = "verschilE"
        Me.verschilE.Size = New System.Drawing.Size(28, 48)
        Me.verschilE.TabIndex = 1261
        Me.verschilE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschilT
        '
        Me.verschilT.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschilT.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilT.ForeColor = System.Drawing.Color.Red
        Me.verschilT.Location = New System.Drawing.Point(2, 2)
        Me.verschilT.Name = "verschilT"
        Me.verschilT.Size = New System.Drawing.Size(28, 48)
        Me.verschilT.TabIndex = 1260
        Me.verschilT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.LightGreen
        Me.Panel02.Controls.Add(Me.Panel2a2)
        Me.Panel02.Controls.Add(Me.is1ax)
        Me.Panel02.Controls.Add(Me.is4a)
        Me.Panel02.Controls.Add(Me.is3a)
        Me.Panel02.Controls.Add(Me.is2a)
        Me.Panel02.Controls.Add(Me.is1a)
        Me.Panel02.Controls.Add(Me.oef)
        Me.Panel02.Controls.Add(Me.spl24)
        Me.Panel02.Controls.Add(Me.spl72)
        Me.Panel02.Controls.Add(Me.spl32)
        Me.Panel02.Controls.Add(Me.spl43)
        Me.Panel02.Controls.Add(Me.spl53)
        Me.Panel02.Controls.Add(Me.fout1b)
        Me.Panel02.Controls.Add(Me.goed1b)
        Me.Panel02.Controls.Add(Me.goed2b)
        Me.Panel02.Controls.Add(Me.goed3b)
        Me.Panel02.Controls.Add(Me.Panel2a7)
        Me.Panel02.Controls.Add(Me.Panel2a6)
        Me.Panel02.Controls.Add(Me.Panel2a1)
        Me.Panel02.Controls.Add(Me.Panel2a4)
        Me.Panel02.Controls.Add(Me.Panel2b2)
        Me.Panel02.Controls.Add(Me.Panel2a5)
        Me.Panel02.Controls.Add(Me.stap2)
        Me.Panel02.Controls.Add(Me.stap1)
        Me.Panel02.Controls.Add(Me.stap4)
        Me.Panel02.Controls.Add(Me.stap3)
        Me.Panel02.Controls.Add(Me.Panel2a8)
        Me.Panel02.Controls.Add(Me.Panel2a3)
        Me.Panel02.Controls.Add(Me.Panel2b1)
        Me.Panel02.Location = New System.Drawing.Point(3, 3)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(880, 479)
        Me.Panel02.TabIndex = 2
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.splits2a2)
        Me.Panel2a2.Controls.Add(Me.en)
        Me.Panel2a2.Controls.Add(Me.splits2a1)
        Me.Panel2a2.Location = New System.Drawing.Point(712, 200)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(143, 50)
        Me.Panel2a2.TabIndex = 4390
        '
        'splits2a2
        '
        Me.splits2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.splits2a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits2a2.ForeColor = System.Drawing.Color.Red
        Me.splits2a2.Location = New System.Drawing.Point(101, 1)
        Me.splits2a2.Name = "splits2a2"
        Me.splits2a2.Size = New System.Drawing.Size(41, 48)
        Me.splits2a2.TabIndex = 1707
        Me.splits2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en
        '
        Me.en.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en.ForeColor = System.Drawing.Color.Magenta
        Me.en.Location = New System.Drawing.Point(44, 1)
        Me.en.Name = "en"
        Me.en.Size = New System.Drawing.Size(57, 48)
        Me.en.TabIndex = 1706
        Me.en.Text = "en"
        Me.en.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'splits2a1
        '
        Me.splits2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.splits2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits2a1.ForeColor = System.Drawing.Color.Blue
        Me.splits2a1.Location = New System.Drawing.Point(1, 1)
        Me.splits2a1.Name = "splits2a1"
        Me.splits2a1.Size = New System.Drawing.Size(43, 48)
        Me.splits2a1.TabIndex = 1705
        Me.splits2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1ax
        '
        Me.is1ax.BackColor = System.Drawing.Color.Transparent
        Me.is1ax.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1ax.ForeColor = System.Drawing.Color.Magenta
        Me.is1ax.Location = New System.Drawing.Point(608, 203)
        Me.is1ax.Name = "is1ax"
        Me.is1ax.Size = New System.Drawing.Size(48, 48)
        Me.is1ax.TabIndex = 4389
        Me.is1ax.Text = "="
        Me.is1ax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is4a
        '
        Me.is4a.BackColor = System.Drawing.Color.Transparent
        Me.is4a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is4a.ForeColor = System.Drawing.Color.Magenta
        Me.is4a.Location = New System.Drawing.Point(649, 424)
        Me.is4a.Name = "is4a"
        Me.is4a.Size = New System.Drawing.Size(48, 48)
        Me.is4a.TabIndex = 4388
        Me.is4a.Text = "="
        Me.is4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is3a
        '
        Me.is3a.BackColor = System.Drawing.Color.Transparent
        Me.is3a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3a.ForeColor = System.Drawing.Color.Magenta
        Me.is3a.Location = New System.Drawing.Point(649, 352)
        Me.is3a.Name = "is3a"
        Me.is3a.Size = New System.Drawing.Size(48, 48)
        Me.is3a.TabIndex = 4387
        Me.is3a.Text = "="
        Me.is3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2a
        '
        Me.is2a.BackColor = System.Drawing.Color.Transparent
        Me.is2a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2a.ForeColor = System.Drawing.Color.Magenta
        Me.is2a.Location = New System.Drawing.Point(649, 278)
        Me.is2a.Name = "is2a"
        Me.is2a.Size = New System.Drawing.Size(48, 48)
        Me.is2a.TabIndex = 4386
        Me.is2a.Text = "="
        Me.is2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1a
        '
        Me.is1a.BackColor = System.Drawing.Color.Transparent
        Me.is1a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a.ForeColor = System.Drawing.Color.Magenta
        Me.is1a.Location = New System.Drawing.Point(543, 200)
        Me.is1a.Name = "is1a"
        Me.is1a.Size = New System.Drawing.Size(58, 48)
        Me.is1a.TabIndex = 4385
        Me.is1a.Text = "is"
        Me.is1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(346, 121)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(179, 56)
        Me.oef.TabIndex = 4384
        Me.oef.Text = "14 - 13"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl24
        '
        Me.spl24.Image = CType(resources.GetObject("spl24.Image"), System.Drawing.Image)
        Me.spl24.Location = New System.Drawing.Point(13, 65)
        Me.spl24.Name = "spl24"
        Me.spl24.Size = New System.Drawing.Size(325, 130)
        Me.spl24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl24.TabIndex = 4383
        Me.spl24.TabStop = False
        Me.spl24.Visible = False
        '
        'spl72
        '
        Me.spl72.Image = CType(resources.GetObject("spl72.Image"), System.Drawing.Image)
        Me.spl72.Location = New System.Drawing.Point(13, 65)
        Me.spl72.Name = "spl72"
        Me.spl72.Size = New System.Drawing.Size(325, 130)
        Me.spl72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl72.TabIndex = 4382
        Me.spl72.TabStop = False
        Me.spl72.Visible = False
        '
        'spl32
        '
        Me.spl32.Image = CType(resources.GetObject("spl32.Image"), System.Drawing.Image)
        Me.spl32.Location = New System.Drawing.Point(13, 65)
        Me.spl32.Name = "spl32"
        Me.spl32.Size = New System.Drawing.Size(325, 130)
        Me.spl32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl32.TabIndex = 4381
        Me.spl32.TabStop = False
        Me.spl32.Visible = False
        '
        'spl43
        '
        Me.spl43.Image = CType(resources.GetObject("spl43.Image"), System.Drawing.Image)
        Me.spl43.Location = New System.Drawing.Point(13, 65)
        Me.spl43.Name = "spl43"
        Me.spl43.Size = New System.Drawing.Size(325, 130)
        Me.spl43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl43.TabIndex = 4380
        Me.spl43.TabStop = False
        Me.spl43.Visible = False
        '
        'spl53
        '
        Me.spl53.Image = CType(resources.GetObject("spl53.Image"), System.Drawing.Image)
        Me.spl53.Location = New System.Drawing.Point(13, 65)
        Me.spl53.Name = "spl53"
        Me.spl53.Size = New System.Drawing.Size(325, 130)
        Me.spl53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl53.TabIndex = 4379
        Me.spl53.TabStop = False
        Me.spl53.Visible = False
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(37, 270)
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
        Me.goed1b.Location = New System.Drawing.Point(26, 259)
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
        Me.goed2b.Location = New System.Drawing.Point(26, 405)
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
        Me.goed3b.Location = New System.Drawing.Point(16, 80)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(87, 124)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4375
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'Panel2a7
        '
        Me.Panel2a7.BackColor = System.Drawing.Color.Black
        Me.Panel2a7.Controls.Add(Me.aftrekkerE2a)
        Me.Panel2a7.Controls.Add(Me.aftrekkerT2a)
        Me.Panel2a7.Controls.Add(Me.aftrekker2b1)
        Me.Panel2a7.Controls.Add(Me.aftrektal4a)
        Me.Panel2a7.Controls.Add(Me.min4a)
        Me.Panel2a7.Location = New System.Drawing.Point(374, 424)
        Me.Panel2a7.Name = "Panel2a7"
        Me.Panel2a7.Size = New System.Drawing.Size(144, 50)
        Me.Panel2a7.TabIndex = 1929
        '
        'aftrekkerE2a
        '
        Me.aftrekkerE2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrekkerE2a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekkerE2a.ForeColor = System.Drawing.Color.Blue
        Me.aftrekkerE2a.Location = New System.Drawing.Point(111, 1)
        Me.aftrekkerE2a.Name = "aftrekkerE2a"
        Me.aftrekkerE2a.Size = New System.Drawing.Size(32, 48)
        Me.aftrekkerE2a.TabIndex = 1700
        Me.aftrekkerE2a.Text = "8"
        Me.aftrekkerE2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrekkerT2a
        '
        Me.aftrekkerT2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrekkerT2a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekkerT2a.ForeColor = System.Drawing.Color.Red
        Me.aftrekkerT2a.Location = New System.Drawing.Point(84, 1)
        Me.aftrekkerT2a.Name = "aftrekkerT2a"
        Me.aftrekkerT2a.Size = New System.Drawing.Size(28, 48)
        Me.aftrekkerT2a.TabIndex = 1699
        Me.aftrekkerT2a.Text = "1"
        Me.aftrekkerT2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aftrekker2b1
        '
        Me.aftrekker2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker2b1.ForeColor = System.Drawing.Color.Blue
        Me.aftrekker2b1.Location = New System.Drawing.Point(83, 1)
        Me.aftrekker2b1.Name = "aftrekker2b1"
        Me.aftrekker2b1.Size = New System.Drawing.Size(60, 48)
        Me.aftrekker2b1.TabIndex = 1698
        Me.aftrekker2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker2b1.Visible = False
        '
        'aftrektal4a
        '
        Me.aftrektal4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal4a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal4a.ForeColor = System.Drawing.Color.Black
        Me.aftrektal4a.Location = New System.Drawing.Point(1, 1)
        Me.aftrektal4a.Name = "aftrektal4a"
        Me.aftrektal4a.Size = New System.Drawing.Size(56, 48)
        Me.aftrektal4a.TabIndex = 1695
        Me.aftrektal4a.Text = "18"
        Me.aftrektal4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min4a
        '
        Me.min4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min4a.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min4a.ForeColor = System.Drawing.Color.Magenta
        Me.min4a.Location = New System.Drawing.Point(57, 1)
        Me.min4a.Name = "min4a"
        Me.min4a.Size = New System.Drawing.Size(27, 48)
        Me.min4a.TabIndex = 1694
        Me.min4a.Text = "-"
        Me.min4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a6
        '
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.verschilE2a)
        Me.Panel2a6.Controls.Add(Me.verschilT2a)
        Me.Panel2a6.Controls.Add(Me.verschil2b2)
        Me.Panel2a6.Location = New System.Drawing.Point(807, 349)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a6.TabIndex = 1928
        '
        'verschilE2a
        '
        Me.verschilE2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschilE2a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilE2a.ForeColor = System.Drawing.Color.Blue
        Me.verschilE2a.Location = New System.Drawing.Point(23, 1)
        Me.verschilE2a.Name = "verschilE2a"
        Me.verschilE2a.Size = New System.Drawing.Size(26, 48)
        Me.verschilE2a.TabIndex = 1716
        Me.verschilE2a.Text = "8"
        Me.verschilE2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschilT2a
        '
        Me.verschilT2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschilT2a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilT2a.ForeColor = System.Drawing.Color.Red
        Me.verschilT2a.Location = New System.Drawing.Point(1, 1)
        Me.verschilT2a.Name = "verschilT2a"
        Me.verschilT2a.Size = New System.Drawing.Size(26, 48)
        Me.verschilT2a.TabIndex = 1715
        Me.verschilT2a.Text = "1"
        Me.verschilT2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschil2b2
        '
        Me.verschil2b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2b2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2b2.ForeColor = System.Drawing.Color.Red
        Me.verschil2b2.Location = New System.Drawing.Point(1, 1)
        Me.verschil2b2.Name = "verschil2b2"
        Me.verschil2b2.Size = New System.Drawing.Size(48, 48)
        Me.verschil2b2.TabIndex = 1714
        Me.verschil2b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.splits0a)
        Me.Panel2a1.Location = New System.Drawing.Point(374, 201)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(48, 48)
        Me.Panel2a1.TabIndex = 1926
        '
        'splits0a
        '
        Me.splits0a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.splits0a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits0a.ForeColor = System.Drawing.Color.Red
        Me.splits0a.Location = New System.Drawing.Point(1, 1)
        Me.splits0a.Name = "splits0a"
        Me.splits0a.Size = New System.Drawing.Size(46, 46)
        Me.splits0a.TabIndex = 1674
        Me.splits0a.Text = "?"
        Me.splits0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a4
        '
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.verschil2a1)
        Me.Panel2a4.Location = New System.Drawing.Point(807, 275)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a4.TabIndex = 1925
        '
        'verschil2a1
        '
        Me.verschil2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2a1.ForeColor = System.Drawing.Color.Red
        Me.verschil2a1.Location = New System.Drawing.Point(1, 1)
        Me.verschil2a1.Name = "verschil2a1"
        Me.verschil2a1.Size = New System.Drawing.Size(48, 48)
        Me.verschil2a1.TabIndex = 1655
        Me.verschil2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b2
        '
        Me.Panel2b2.BackColor = System.Drawing.Color.Black
        Me.Panel2b2.Controls.Add(Me.verschil2b1)
        Me.Panel2b2.Location = New System.Drawing.Point(805, 200)
        Me.Panel2b2.Name = "Panel2b2"
        Me.Panel2b2.Size = New System.Drawing.Size(50, 50)
        Me.Panel2b2.TabIndex = 1924
        '
        'verschil2b1
        '
        Me.verschil2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2b1.ForeColor = System.Drawing.Color.Blue
        Me.verschil2b1.Location = New System.Drawing.Point(1, 1)
        Me.verschil2b1.Name = "verschil2b1"
        Me.verschil2b1.Size = New System.Drawing.Size(48, 48)
        Me.verschil2b1.TabIndex = 1632
        Me.verschil2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.aftrektal3a)
        Me.Panel2a5.Controls.Add(Me.min3a)
        Me.Panel2a5.Controls.Add(Me.aftrekker3a)
        Me.Panel2a5.Location = New System.Drawing.Point(374, 349)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(144, 50)
        Me.Panel2a5.TabIndex = 1922
        '
        'aftrektal3a
        '
        Me.aftrektal3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal3a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal3a.ForeColor = System.Drawing.Color.Black
        Me.aftrektal3a.Location = New System.Drawing.Point(1, 1)
        Me.aftrektal3a.Name = "aftrektal3a"
        Me.aftrektal3a.Size = New System.Drawing.Size(56, 48)
        Me.aftrektal3a.TabIndex = 1677
        Me.aftrektal3a.Text = "18"
        Me.aftrektal3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min3a
        '
        Me.min3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min3a.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min3a.ForeColor = System.Drawing.Color.Magenta
        Me.min3a.Location = New System.Drawing.Point(57, 1)
        Me.min3a.Name = "min3a"
        Me.min3a.Size = New System.Drawing.Size(26, 48)
        Me.min3a.TabIndex = 1676
        Me.min3a.Text = "-"
        Me.min3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrekker3a
        '
        Me.aftrekker3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker3a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker3a.ForeColor = System.Drawing.Color.Black
        Me.aftrekker3a.Location = New System.Drawing.Point(83, 1)
        Me.aftrekker3a.Name = "aftrekker3a"
        Me.aftrekker3a.Size = New System.Drawing.Size(60, 48)
        Me.aftrekker3a.TabIndex = 1675
        Me.aftrekker3a.Text = "13"
        Me.aftrekker3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(140, 274)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(189, 50)
        Me.stap2.TabIndex = 1916
        Me.stap2.Text = "Tweede stap:"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(142, 198)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(189, 50)
        Me.stap1.TabIndex = 1915
        Me.stap1.Text = "Eerste   stap :"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap4
        '
        Me.stap4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap4.ForeColor = System.Drawing.Color.Blue
        Me.stap4.Location = New System.Drawing.Point(140, 422)
        Me.stap4.Name = "stap4"
        Me.stap4.Size = New System.Drawing.Size(189, 50)
        Me.stap4.TabIndex = 1914
        Me.stap4.Text = "E n     o o k :"
        Me.stap4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap3
        '
        Me.stap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(140, 349)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(189, 50)
        Me.stap3.TabIndex = 1912
        Me.stap3.Text = "D     u     s   :"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a8
        '
        Me.Panel2a8.BackColor = System.Drawing.Color.Black
        Me.Panel2a8.Controls.Add(Me.verschil2a3)
        Me.Panel2a8.Controls.Add(Me.verschil2a2)
        Me.Panel2a8.Controls.Add(Me.verschilE2b1)
        Me.Panel2a8.Controls.Add(Me.verschilT2b1)
        Me.Panel2a8.Location = New System.Drawing.Point(807, 421)
        Me.Panel2a8.Name = "Panel2a8"
        Me.Panel2a8.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a8.TabIndex = 7
        '
        'verschil2a3
        '
        Me.verschil2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2a3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2a3.ForeColor = System.Drawing.Color.Red
        Me.verschil2a3.Location = New System.Drawing.Point(1, 1)
        Me.verschil2a3.Name = "verschil2a3"
        Me.verschil2a3.Size = New System.Drawing.Size(48, 48)
        Me.verschil2a3.TabIndex = 1699
        Me.verschil2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschil2a2
        '
        Me.verschil2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2a2.ForeColor = System.Drawing.Color.Red
        Me.verschil2a2.Location = New System.Drawing.Point(178, 86)
        Me.verschil2a2.Name = "verschil2a2"
        Me.verschil2a2.Size = New System.Drawing.Size(48, 48)
        Me.verschil2a2.TabIndex = 1698
        Me.verschil2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschilE2b1
        '
        Me.verschilE2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschilE2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilE2b1.ForeColor = System.Drawing.Color.Blue
        Me.verschilE2b1.Location = New System.Drawing.Point(23, 1)
        Me.verschilE2b1.Name = "verschilE2b1"
        Me.verschilE2b1.Size = New System.Drawing.Size(26, 48)
        Me.verschilE2b1.TabIndex = 1697
        Me.verschilE2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'verschilT2b1
        '
        Me.verschilT2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.verschilT2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschilT2b1.ForeColor = System.Drawing.Color.Red
        Me.verschilT2b1.Location = New System.Drawing.Point(1, 1)
        Me.verschilT2b1.Name = "verschilT2b1"
        Me.verschilT2b1.Size = New System.Drawing.Size(26, 48)
        Me.verschilT2b1.TabIndex = 1696
        Me.verschilT2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.aftrektal2a)
        Me.Panel2a3.Controls.Add(Me.min2a)
        Me.Panel2a3.Controls.Add(Me.aftrekker2a)
        Me.Panel2a3.Location = New System.Drawing.Point(374, 275)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(144, 50)
        Me.Panel2a3.TabIndex = 5
        '
        'aftrektal2a
        '
        Me.aftrektal2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal2a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal2a.ForeColor = System.Drawing.Color.Black
        Me.aftrektal2a.Location = New System.Drawing.Point(1, 1)
        Me.aftrektal2a.Name = "aftrektal2a"
        Me.aftrektal2a.Size = New System.Drawing.Size(56, 48)
        Me.aftrektal2a.TabIndex = 1645
        Me.aftrektal2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min2a
        '
        Me.min2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min2a.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2a.ForeColor = System.Drawing.Color.Magenta
        Me.min2a.Location = New System.Drawing.Point(57, 1)
        Me.min2a.Name = "min2a"
        Me.min2a.Size = New System.Drawing.Size(27, 48)
        Me.min2a.TabIndex = 1644
        Me.min2a.Text = "-"
        Me.min2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrekker2a
        '
        Me.aftrekker2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker2a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker2a.ForeColor = System.Drawing.Color.Blue
        Me.aftrekker2a.Location = New System.Drawing.Point(84, 1)
        Me.aftrekker2a.Name = "aftrekker2a"
        Me.aftrekker2a.Size = New System.Drawing.Size(59, 48)
        Me.aftrekker2a.TabIndex = 1643
        Me.aftrekker2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b1
        '
        Me.Panel2b1.BackColor = System.Drawing.Color.Black
        Me.Panel2b1.Controls.Add(Me.aftrektal2b1)
        Me.Panel2b1.Controls.Add(Me.min1a)
        Me.Panel2b1.Controls.Add(Me.aftrekker2b)
        Me.Panel2b1.Location = New System.Drawing.Point(374, 200)
        Me.Panel2b1.Name = "Panel2b1"
        Me.Panel2b1.Size = New System.Drawing.Size(144, 50)
        Me.Panel2b1.TabIndex = 4
        Me.Panel2b1.Visible = False
        '
        'aftrektal2b1
        '
        Me.aftrektal2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal2b1.ForeColor = System.Drawing.Color.Black
        Me.aftrektal2b1.Location = New System.Drawing.Point(1, 1)
        Me.aftrektal2b1.Name = "aftrektal2b1"
        Me.aftrektal2b1.Size = New System.Drawing.Size(58, 48)
        Me.aftrektal2b1.TabIndex = 1706
        Me.aftrektal2b1.Text = "18"
        Me.aftrektal2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1a
        '
        Me.min1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1a.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1a.ForeColor = System.Drawing.Color.Magenta
        Me.min1a.Location = New System.Drawing.Point(59, 1)
        Me.min1a.Name = "min1a"
        Me.min1a.Size = New System.Drawing.Size(26, 48)
        Me.min1a.TabIndex = 1705
        Me.min1a.Text = "-"
        Me.min1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aftrekker2b
        '
        Me.aftrekker2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker2b.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker2b.ForeColor = System.Drawing.Color.Blue
        Me.aftrekker2b.Location = New System.Drawing.Point(85, 1)
        Me.aftrekker2b.Name = "aftrekker2b"
        Me.aftrekker2b.Size = New System.Drawing.Size(58, 48)
        Me.aftrekker2b.TabIndex = 1704
        Me.aftrekker2b.Text = "10"
        Me.aftrekker2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.raad0b.Location = New System.Drawing.Point(20, 575)
        Me.raad0b.Name = "raad0b"
        Me.raad0b.Size = New System.Drawing.Size(868, 44)
        Me.raad0b.TabIndex = 4354
        Me.raad0b.Text = "Als je al weet hoe het moet, klik dan         ."
        Me.raad0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info2a
        '
        Me.info2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.info2a.Cursor = System.Windows.Forms.Cursors.No
        Me.info2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2a.ForeColor = System.Drawing.Color.Blue
        Me.info2a.Location = New System.Drawing.Point(20, 577)
        Me.info2a.Name = "info2a"
        Me.info2a.Size = New System.Drawing.Size(868, 44)
        Me.info2a.TabIndex = 4356
        Me.info2a.Text = "Probeer juist en vlug te werken."
        Me.info2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info2a.Visible = False
        '
        'lbTijd2
        '
        Me.lbTijd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTijd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTijd2.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTijd2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTijd2.Location = New System.Drawing.Point(870, 632)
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
        Me.lbTijd1.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTijd1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTijd1.ForeColor = System.Drawing.Color.Magenta
        Me.lbTijd1.Location = New System.Drawing.Point(870, 632)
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
        Me.lbSec.Cursor = System.Windows.Forms.Cursors.No
        Me.lbSec.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSec.ForeColor = System.Drawing.Color.Magenta
        Me.lbSec.Location = New System.Drawing.Point(922, 632)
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
        'btHier1
        '
        Me.btHier1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier1.ForeColor = System.Drawing.Color.Blue
        Me.btHier1.Location = New System.Drawing.Point(632, 579)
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
        Me.btHier2.Location = New System.Drawing.Point(632, 579)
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
        Me.Streep2.Cursor = System.Windows.Forms.Cursors.No
        Me.Streep2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streep2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Streep2.Location = New System.Drawing.Point(619, 565)
        Me.Streep2.Name = "Streep2"
        Me.Streep2.Size = New System.Drawing.Size(75, 4)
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
        Me.Streep1.Location = New System.Drawing.Point(430, 565)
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
        Me.raad4.Text = "Proficiat ! ...    17 - 15 = 2  en  17 - 2 = 15"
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
        Me.raad2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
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
        'btHier
        '
        Me.btHier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier.ForeColor = System.Drawing.Color.Red
        Me.btHier.Location = New System.Drawing.Point(289, 530)
        Me.btHier.Name = "btHier"
        Me.btHier.Size = New System.Drawing.Size(69, 40)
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
        Me.raad0.Text = "Klik         om te zien hoe het moet."
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.uit.TabIndex = 4390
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
    End Sub
End Class
