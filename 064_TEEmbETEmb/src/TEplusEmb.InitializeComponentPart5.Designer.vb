Partial Class TEplusEmb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusEmb))
        '
        'een3
        '
        Me.een3.ForeColor = System.Drawing.Color.Blue
        Me.een3.Location = New System.Drawing.Point(130, 334)
        Me.een3.Name = "een3"
        Me.een3.Size = New System.Drawing.Size(32, 40)
        Me.een3.TabIndex = 1534
        Me.een3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een3.Visible = False
        '
        'een4
        '
        Me.een4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.een4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een4.ForeColor = System.Drawing.Color.Blue
        Me.een4.Location = New System.Drawing.Point(130, 425)
        Me.een4.Name = "een4"
        Me.een4.Size = New System.Drawing.Size(32, 40)
        Me.een4.TabIndex = 1524
        Me.een4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een4.Visible = False
        '
        'gelijk1
        '
        Me.gelijk1.Cursor = System.Windows.Forms.Cursors.No
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.Blue
        Me.gelijk1.Location = New System.Drawing.Point(510, 271)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 1520
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk1.Visible = False
        '
        'en2
        '
        Me.en2.Cursor = System.Windows.Forms.Cursors.No
        Me.en2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Blue
        Me.en2.Location = New System.Drawing.Point(234, 270)
        Me.en2.Name = "en2"
        Me.en2.Size = New System.Drawing.Size(48, 48)
        Me.en2.TabIndex = 1519
        Me.en2.Text = "+"
        Me.en2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en2.Visible = False
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Blue
        Me.Panel1b1.Controls.Add(Me.someen1)
        Me.Panel1b1.Controls.Add(Me.somtien1)
        Me.Panel1b1.Location = New System.Drawing.Point(724, 273)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(52, 48)
        Me.Panel1b1.TabIndex = 1518
        Me.Panel1b1.Visible = False
        '
        'someen1
        '
        Me.someen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.someen1.Cursor = System.Windows.Forms.Cursors.No
        Me.someen1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.someen1.ForeColor = System.Drawing.Color.Blue
        Me.someen1.Location = New System.Drawing.Point(24, 2)
        Me.someen1.Name = "someen1"
        Me.someen1.Size = New System.Drawing.Size(26, 44)
        Me.someen1.TabIndex = 1432
        Me.someen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somtien1
        '
        Me.somtien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somtien1.Cursor = System.Windows.Forms.Cursors.No
        Me.somtien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somtien1.ForeColor = System.Drawing.Color.Red
        Me.somtien1.Location = New System.Drawing.Point(2, 2)
        Me.somtien1.Name = "somtien1"
        Me.somtien1.Size = New System.Drawing.Size(32, 44)
        Me.somtien1.TabIndex = 1431
        Me.somtien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.een1)
        Me.Panel1a1.Controls.Add(Me.tien1)
        Me.Panel1a1.Location = New System.Drawing.Point(110, 273)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(51, 46)
        Me.Panel1a1.TabIndex = 1516
        '
        'een1
        '
        Me.een1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een1.Cursor = System.Windows.Forms.Cursors.No
        Me.een1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een1.ForeColor = System.Drawing.Color.Blue
        Me.een1.Location = New System.Drawing.Point(24, 1)
        Me.een1.Name = "een1"
        Me.een1.Size = New System.Drawing.Size(26, 44)
        Me.een1.TabIndex = 1384
        Me.een1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien1
        '
        Me.tien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien1.Cursor = System.Windows.Forms.Cursors.No
        Me.tien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien1.ForeColor = System.Drawing.Color.Red
        Me.tien1.Location = New System.Drawing.Point(1, 1)
        Me.tien1.Name = "tien1"
        Me.tien1.Size = New System.Drawing.Size(32, 44)
        Me.tien1.TabIndex = 1382
        Me.tien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed3a
        '
        Me.goed3a.Image = CType(Resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(697, 35)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(96, 92)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 1515
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.Image = CType(Resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(713, 38)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 1514
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.Image = CType(Resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(713, 38)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 1513
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(Resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(730, 51)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 1512
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'en1
        '
        Me.en1.Cursor = System.Windows.Forms.Cursors.No
        Me.en1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Blue
        Me.en1.Location = New System.Drawing.Point(230, 120)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(32, 48)
        Me.en1.TabIndex = 1387
        Me.en1.Text = "+"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en1.Visible = False
        '
        'Panel01b
        '
        Me.Panel01b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01b.Controls.Add(Me.Label7)
        Me.Panel01b.Controls.Add(Me.Panel5)
        Me.Panel01b.Controls.Add(Me.Panel6)
        Me.Panel01b.Controls.Add(Me.Label6)
        Me.Panel01b.Controls.Add(Me.Label1)
        Me.Panel01b.Controls.Add(Me.Label2)
        Me.Panel01b.Controls.Add(Me.is1)
        Me.Panel01b.Controls.Add(Me.ook)
        Me.Panel01b.Controls.Add(Me.dus)
        Me.Panel01b.Controls.Add(Me.oef)
        Me.Panel01b.Controls.Add(Me.weet)
        Me.Panel01b.Controls.Add(Me.fout1b)
        Me.Panel01b.Controls.Add(Me.goed1b)
        Me.Panel01b.Controls.Add(Me.goed2b)
        Me.Panel01b.Controls.Add(Me.goed3b)
        Me.Panel01b.Controls.Add(Me.Panel2a6)
        Me.Panel01b.Controls.Add(Me.Panel2a5)
        Me.Panel01b.Controls.Add(Me.Panel2a4)
        Me.Panel01b.Controls.Add(Me.Panel2a3)
        Me.Panel01b.Controls.Add(Me.Panel2a2)
        Me.Panel01b.Controls.Add(Me.Panel2a1)
        Me.Panel01b.Location = New System.Drawing.Point(3, 3)
        Me.Panel01b.Name = "Panel01b"
        Me.Panel01b.Size = New System.Drawing.Size(864, 523)
        Me.Panel01b.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Magenta
        Me.Label7.Location = New System.Drawing.Point(616, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 48)
        Me.Label7.TabIndex = 4403
        Me.Label7.Text = "="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.somE2)
        Me.Panel5.Controls.Add(Me.somT2)
        Me.Panel5.Location = New System.Drawing.Point(747, 238)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(55, 52)
        Me.Panel5.TabIndex = 4402
        '
        'somE2
        '
        Me.somE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE2.ForeColor = System.Drawing.Color.Blue
        Me.somE2.Location = New System.Drawing.Point(27, 2)
        Me.somE2.Name = "somE2"
        Me.somE2.Size = New System.Drawing.Size(26, 48)
        Me.somE2.TabIndex = 2444
        Me.somE2.Text = "8"
        Me.somE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT2
        '
        Me.somT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT2.ForeColor = System.Drawing.Color.Red
        Me.somT2.Location = New System.Drawing.Point(2, 2)
        Me.somT2.Name = "somT2"
        Me.somT2.Size = New System.Drawing.Size(36, 48)
        Me.somT2.TabIndex = 2443
        Me.somT2.Text = "8"
        Me.somT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.E2a)
        Me.Panel6.Controls.Add(Me.T2a)
        Me.Panel6.Controls.Add(Me.E2b)
        Me.Panel6.Controls.Add(Me.T2b)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Location = New System.Drawing.Point(338, 238)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(166, 52)
        Me.Panel6.TabIndex = 4401
        '
        'E2a
        '
        Me.E2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2a.ForeColor = System.Drawing.Color.Blue
        Me.E2a.Location = New System.Drawing.Point(38, 2)
        Me.E2a.Name = "E2a"
        Me.E2a.Size = New System.Drawing.Size(26, 48)
        Me.E2a.TabIndex = 2447
        Me.E2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T2a
        '
        Me.T2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2a.ForeColor = System.Drawing.Color.Red
        Me.T2a.Location = New System.Drawing.Point(2, 2)
        Me.T2a.Name = "T2a"
        Me.T2a.Size = New System.Drawing.Size(54, 48)
        Me.T2a.TabIndex = 2446
        Me.T2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E2b
        '
        Me.E2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2b.ForeColor = System.Drawing.Color.Blue
        Me.E2b.Location = New System.Drawing.Point(138, 2)
        Me.E2b.Name = "E2b"
        Me.E2b.Size = New System.Drawing.Size(26, 48)
        Me.E2b.TabIndex = 2445
        Me.E2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T2b
        '
        Me.T2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2b.ForeColor = System.Drawing.Color.Red
        Me.T2b.Location = New System.Drawing.Point(104, 2)
        Me.T2b.Name = "T2b"
        Me.T2b.Size = New System.Drawing.Size(52, 48)
        Me.T2b.TabIndex = 2444
        Me.T2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Magenta
        Me.Label15.Location = New System.Drawing.Point(64, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 48)
        Me.Label15.TabIndex = 2443
        Me.Label15.Text = "+"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(125, 241)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 45)
        Me.Label6.TabIndex = 4400
        Me.Label6.Text = "tweede stap :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Magenta
        Me.Label1.Location = New System.Drawing.Point(616, 440)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 48)
        Me.Label1.TabIndex = 4399
        Me.Label1.Text = "="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Magenta
        Me.Label2.Location = New System.Drawing.Point(614, 339)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 48)
        Me.Label2.TabIndex = 4398
        Me.Label2.Text = "="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.Transparent
        Me.is1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Magenta
        Me.is1.Location = New System.Drawing.Point(614, 139)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(48, 48)
        Me.is1.TabIndex = 4397
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ook
        '
        Me.ook.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ook.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ook.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook.ForeColor = System.Drawing.Color.Blue
        Me.ook.Location = New System.Drawing.Point(125, 441)
        Me.ook.Name = "ook"
        Me.ook.Size = New System.Drawing.Size(180, 45)
        Me.ook.TabIndex = 4396
        Me.ook.Text = "E n     o o k :"
        Me.ook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dus
        '
        Me.dus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dus.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus.ForeColor = System.Drawing.Color.Blue
        Me.dus.Location = New System.Drawing.Point(125, 341)
        Me.dus.Name = "dus"
        Me.dus.Size = New System.Drawing.Size(180, 45)
        Me.dus.TabIndex = 4395
        Me.dus.Text = "D     u     s   :"
        Me.dus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(340, 76)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(164, 43)
        Me.oef.TabIndex = 4394
        Me.oef.Text = "50 + 30"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'weet
        '
        Me.weet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.weet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.weet.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weet.ForeColor = System.Drawing.Color.Blue
        Me.weet.Location = New System.Drawing.Point(125, 141)
        Me.weet.Name = "weet"
        Me.weet.Size = New System.Drawing.Size(180, 45)
        Me.weet.TabIndex = 4393
        Me.weet.Text = "eerste  stap :"
        Me.weet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(Resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(30, 168)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(42, 42)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4392
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'goed1b
        '
        Me.goed1b.Image = CType(Resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(20, 155)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4377
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.Image = CType(Resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(20, 251)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4376
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'goed3b
        '
        Me.goed3b.Image = CType(Resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(10, 3)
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
        Me.Panel2a6.Controls.Add(Me.somE3)
        Me.Panel2a6.Controls.Add(Me.somT3)
        Me.Panel2a6.Location = New System.Drawing.Point(747, 338)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a6.TabIndex = 1928
        '
        'somE3
        '
        Me.somE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE3.ForeColor = System.Drawing.Color.Blue
        Me.somE3.Location = New System.Drawing.Point(27, 2)
        Me.somE3.Name = "somE3"
        Me.somE3.Size = New System.Drawing.Size(26, 48)
        Me.somE3.TabIndex = 2442
        Me.somE3.Text = "8"
        Me.somE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT3
        '
        Me.somT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT3.ForeColor = System.Drawing.Color.Red
        Me.somT3.Location = New System.Drawing.Point(2, 2)
        Me.somT3.Name = "somT3"
        Me.somT3.Size = New System.Drawing.Size(36, 48)
        Me.somT3.TabIndex = 2441
        Me.somT3.Text = "8"
        Me.somT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.somE1)
        Me.Panel2a5.Controls.Add(Me.somT1)
        Me.Panel2a5.Location = New System.Drawing.Point(747, 138)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a5.TabIndex = 1925
        '
        'somE1
        '
        Me.somE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE1.ForeColor = System.Drawing.Color.Blue
        Me.somE1.Location = New System.Drawing.Point(27, 2)
        Me.somE1.Name = "somE1"
        Me.somE1.Size = New System.Drawing.Size(26, 48)
        Me.somE1.TabIndex = 2435
        Me.somE1.Text = "8"
        Me.somE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT1
        '
        Me.somT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT1.ForeColor = System.Drawing.Color.Red
        Me.somT1.Location = New System.Drawing.Point(2, 2)
        Me.somT1.Name = "somT1"
        Me.somT1.Size = New System.Drawing.Size(36, 48)
        Me.somT1.TabIndex = 2434
        Me.somT1.Text = "8"
        Me.somT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a4
        '
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.somE4)
        Me.Panel2a4.Controls.Add(Me.somT4)
        Me.Panel2a4.Location = New System.Drawing.Point(747, 439)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a4.TabIndex = 1924
        '
        'somE4
        '
        Me.somE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE4.ForeColor = System.Drawing.Color.Blue
        Me.somE4.Location = New System.Drawing.Point(27, 2)
        Me.somE4.Name = "somE4"
        Me.somE4.Size = New System.Drawing.Size(26, 48)
        Me.somE4.TabIndex = 2444
        Me.somE4.Text = "8"
        Me.somE4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT4
        '
        Me.somT4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT4.ForeColor = System.Drawing.Color.Red
        Me.somT4.Location = New System.Drawing.Point(2, 2)
        Me.somT4.Name = "somT4"
        Me.somT4.Size = New System.Drawing.Size(36, 48)
        Me.somT4.TabIndex = 2443
        Me.somT4.Text = "8"
        Me.somT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.E4a)
        Me.Panel2a3.Controls.Add(Me.T4a)
        Me.Panel2a3.Controls.Add(Me.E4b)
        Me.Panel2a3.Controls.Add(Me.T4b)
        Me.Panel2a3.Controls.Add(Me.plus3)
        Me.Panel2a3.Location = New System.Drawing.Point(338, 438)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a3.TabIndex = 1922
        '
        'E4a
        '
        Me.E4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4a.ForeColor = System.Drawing.Color.Blue
        Me.E4a.Location = New System.Drawing.Point(38, 2)
        Me.E4a.Name = "E4a"
        Me.E4a.Size = New System.Drawing.Size(26, 48)
        Me.E4a.TabIndex = 2447
        Me.E4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T4a
        '
        Me.T4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4a.ForeColor = System.Drawing.Color.Red
        Me.T4a.Location = New System.Drawing.Point(2, 2)
        Me.T4a.Name = "T4a"
        Me.T4a.Size = New System.Drawing.Size(54, 48)
        Me.T4a.TabIndex = 2446
        Me.T4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E4b
        '
        Me.E4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4b.ForeColor = System.Drawing.Color.Blue
        Me.E4b.Location = New System.Drawing.Point(138, 2)
        Me.E4b.Name = "E4b"
        Me.E4b.Size = New System.Drawing.Size(26, 48)
        Me.E4b.TabIndex = 2445
        Me.E4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T4b
        '
        Me.T4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4b.ForeColor = System.Drawing.Color.Red
        Me.T4b.Location = New System.Drawing.Point(104, 2)
        Me.T4b.Name = "T4b"
        Me.T4b.Size = New System.Drawing.Size(52, 48)
        Me.T4b.TabIndex = 2444
        Me.T4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus3
        '
        Me.plus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3.ForeColor = System.Drawing.Color.Magenta
        Me.plus3.Location = New System.Drawing.Point(64, 2)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(40, 48)
        Me.plus3.TabIndex = 2443
        Me.plus3.Text = "+"
        Me.plus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.E3a)
        Me.Panel2a2.Controls.Add(Me.T3a)
        Me.Panel2a2.Controls.Add(Me.E3b)
        Me.Panel2a2.Controls.Add(Me.T3b)
        Me.Panel2a2.Controls.Add(Me.plus2)
        Me.Panel2a2.Location = New System.Drawing.Point(338, 338)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a2.TabIndex = 5
        '
        'E3a
        '
        Me.E3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3a.ForeColor = System.Drawing.Color.Blue
        Me.E3a.Location = New System.Drawing.Point(38, 2)
        Me.E3a.Name = "E3a"
        Me.E3a.Size = New System.Drawing.Size(26, 48)
        Me.E3a.TabIndex = 2451
        Me.E3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T3a
        '
        Me.T3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3a.ForeColor = System.Drawing.Color.Red
        Me.T3a.Location = New System.Drawing.Point(2, 2)
        Me.T3a.Name = "T3a"
        Me.T3a.Size = New System.Drawing.Size(54, 48)
        Me.T3a.TabIndex = 2450
        Me.T3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E3b
        '
        Me.E3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3b.ForeColor = System.Drawing.Color.Blue
        Me.E3b.Location = New System.Drawing.Point(138, 2)
        Me.E3b.Name = "E3b"
        Me.E3b.Size = New System.Drawing.Size(26, 48)
        Me.E3b.TabIndex = 2449
        Me.E3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T3b
        '
        Me.T3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3b.ForeColor = System.Drawing.Color.Red
        Me.T3b.Location = New System.Drawing.Point(104, 2)
        Me.T3b.Name = "T3b"
        Me.T3b.Size = New System.Drawing.Size(52, 48)
        Me.T3b.TabIndex = 2448
        Me.T3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2
        '
        Me.plus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Magenta
        Me.plus2.Location = New System.Drawing.Point(64, 2)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(40, 48)
        Me.plus2.TabIndex = 2433
        Me.plus2.Text = "+"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.E1a)
        Me.Panel2a1.Controls.Add(Me.T1a)
        Me.Panel2a1.Controls.Add(Me.E1b)
        Me.Panel2a1.Controls.Add(Me.T1b)
        Me.Panel2a1.Controls.Add(Me.plus1)
        Me.Panel2a1.Location = New System.Drawing.Point(338, 138)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a1.TabIndex = 4
        '
        'E1a
        '
        Me.E1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1a.ForeColor = System.Drawing.Color.Blue
        Me.E1a.Location = New System.Drawing.Point(38, 2)
        Me.E1a.Name = "E1a"
        Me.E1a.Size = New System.Drawing.Size(26, 48)
        Me.E1a.TabIndex = 2451
        Me.E1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T1a
        '
        Me.T1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1a.ForeColor = System.Drawing.Color.Red
        Me.T1a.Location = New System.Drawing.Point(2, 2)
        Me.T1a.Name = "T1a"
        Me.T1a.Size = New System.Drawing.Size(54, 48)
        Me.T1a.TabIndex = 2450
        Me.T1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E1b
        '
        Me.E1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1b.ForeColor = System.Drawing.Color.Blue
        Me.E1b.Location = New System.Drawing.Point(138, 2)
        Me.E1b.Name = "E1b"
        Me.E1b.Size = New System.Drawing.Size(26, 48)
        Me.E1b.TabIndex = 2449
        Me.E1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T1b
        '
        Me.T1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1b.ForeColor = System.Drawing.Color.Red
        Me.T1b.Location = New System.Drawing.Point(104, 2)
        Me.T1b.Name = "T1b"
        Me.T1b.Size = New System.Drawing.Size(52, 48)
        Me.T1b.TabIndex = 2448
        Me.T1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Magenta
        Me.plus1.Location = New System.Drawing.Point(64, 2)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(40, 48)
        Me.plus1.TabIndex = 2410
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(270, 49)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(360, 45)
        Me.titel.TabIndex = 5166
        Me.titel.Text = "Denk   aan  de  splisingen !"
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'evaluatiepanel
        '
        Me.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.evaluatiepanel.Controls.Add(Me.picBlij)
        Me.evaluatiepanel.Controls.Add(Me.picFier)
        Me.evaluatiepanel.Controls.Add(Me.picSip)
        Me.evaluatiepanel.Controls.Add(Me.PictureBox1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv2)
        Me.evaluatiepanel.Controls.Add(Me.lbEv3)
        Me.evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5167
        Me.evaluatiepanel.Visible = False
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Image = CType(Resources.GetObject("picBlij.Image"), System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = False
        Me.picBlij.Visible = False
        '
        'picFier
        '
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picFier.Image = CType(Resources.GetObject("picFier.Image"), System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = False
        Me.picFier.Visible = False
        '
        'picSip
        '
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picSip.Image = CType(Resources.GetObject("picSip.Image"), System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = False
        Me.picSip.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        '
        'lbEv1
        '
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Location = New System.Drawing.Point(586, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(378, 300)
        Me.lbEv1.TabIndex = 3646
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbEv2
        '
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Location = New System.Drawing.Point(599, 302)
        Me.lbEv2.Name = "lbEv2"
        Me.lbEv2.Size = New System.Drawing.Size(378, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5168
        Me.webpanel.Visible = False
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://www.lessons.example/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        '
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.tijd)
        Me.naampanel.Controls.Add(Me.tempo)
        Me.naampanel.Controls.Add(Me.Label8)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5169
        '
        'tijd
        '
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(84, 678)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        '
        'tempo
        '
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(58, 678)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(38, 676)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 5126
        Me.Label8.Text = "+"
        Me.Label8.Visible = False
        '
        'Panelx
        '
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Raad)
        Me.Panelx.Controls.Add(Me.Naam1)
        Me.Panelx.Controls.Add(Me.Naam4)
        Me.Panelx.Controls.Add(Me.Naam0)
        Me.Panelx.Controls.Add(Me.tbNaam)
        Me.Panelx.Controls.Add(Me.Label9)
        Me.Panelx.Controls.Add(Me.Naam3)
        Me.Panelx.Controls.Add(Me.tbFam)
        Me.Panelx.Controls.Add(Me.Naam5)
        Me.Panelx.Controls.Add(Me.Naam2)
        Me.Panelx.Location = New System.Drawing.Point(616, 48)
        Me.Panelx.Name = "Panelx"
        Me.Panelx.Size = New System.Drawing.Size(364, 610)
        Me.Panelx.TabIndex = 5125
        '
        'btOK
        '
        Me.btOK.AutoSize = True
        Me.btOK.BackColor = System.Drawing.Color.SandyBrown
        Me.btOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOK.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOK.Location = New System.Drawing.Point(146, 457)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(75, 39)
        Me.btOK.TabIndex = 3725
        Me.btOK.Text = "O K"
        Me.btOK.UseVisualStyleBackColor = False
        Me.btOK.Visible = False
        '
        'btSluit
        '
        Me.btSluit.AutoSize = True
        Me.btSluit.BackColor = System.Drawing.Color.SandyBrown
        Me.btSluit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluit.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluit.Location = New System.Drawing.Point(146, 457)
        Me.btSluit.Name = "btSluit"
        Me.btSluit.Size = New System.Drawing.Size(75, 39)
        Me.btSluit.TabIndex = 3724
        Me.btSluit.Text = "O K"
        Me.btSluit.UseVisualStyleBackColor = False
        '
        'Raad
        '
        Me.Raad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Raad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Raad.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raad.ForeColor = System.Drawing.Color.Red
        Me.Raad.Location = New System.Drawing.Point(2, 1)
        Me.Raad.Name = "Raad"
        Me.Raad.Size = New System.Drawing.Size(360, 606)
        Me.Raad.TabIndex = 3723
        Me.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"
        Me.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Raad.Visible = False
        '
        'Naam1
        '
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  " & _
            "je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam4
        '
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam4.ForeColor = System.Drawing.Color.Blue
        Me.Naam4.Location = New System.Drawing.Point(2, 365)
        Me.Naam4.Name = "Naam4"
        Me.Naam4.Size = New System.Drawing.Size(360, 88)
        Me.Naam4.TabIndex = 3709
        Me.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam0
        '
        Me.Naam0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Naam0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam0.ForeColor = System.Drawing.Color.Black
        Me.Naam0.Location = New System.Drawing.Point(2, 532)
        Me.Naam0.Name = "Naam0"
        Me.Naam0.Size = New System.Drawing.Size(180, 40)
        Me.Naam0.TabIndex = 3710
        Me.Naam0.Text = "roepnaam :"
        Me.Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbNaam
        '
        Me.tbNaam.BackColor = System.Drawing.Color.Silver
        Me.tbNaam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Name = "tbNaam"
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.TabIndex = 3711
        Me.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
