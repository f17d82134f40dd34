Partial Class maalplus
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maalplus))
        Me.lbOp.Location = New System.Drawing.Point(780, 2)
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
        Me.Label52.Location = New System.Drawing.Point(732, 2)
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
        Me.lbTot.Location = New System.Drawing.Point(663, 2)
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
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(514, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbFout
        '
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(370, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.titel)
        Me.Panel1.Controls.Add(Me.Panel01)
        Me.Panel1.Controls.Add(Me.Panel02)
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 590)
        Me.Panel1.TabIndex = 5132
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(225, 15)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(440, 42)
        Me.titel.TabIndex = 5137
        Me.titel.Text = "Maak de oefening in twee stappen."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01.Controls.Add(Me.Panel1a1)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.gelijk4)
        Me.Panel01.Controls.Add(Me.gelijk3)
        Me.Panel01.Controls.Add(Me.gelijk2)
        Me.Panel01.Controls.Add(Me.gelijk1)
        Me.Panel01.Controls.Add(Me.goed3)
        Me.Panel01.Controls.Add(Me.fout1a)
        Me.Panel01.Controls.Add(Me.goed1)
        Me.Panel01.Controls.Add(Me.goed2)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.Panel13)
        Me.Panel01.Controls.Add(Me.hulp)
        Me.Panel01.Controls.Add(Me.Panel12)
        Me.Panel01.Controls.Add(Me.Panel1b2)
        Me.Panel01.Controls.Add(Me.Panel10)
        Me.Panel01.Controls.Add(Me.Panel9)
        Me.Panel01.Controls.Add(Me.oef)
        Me.Panel01.Controls.Add(Me.lbStap3)
        Me.Panel01.Controls.Add(Me.lbStap2)
        Me.Panel01.Controls.Add(Me.lbStap1)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(884, 529)
        Me.Panel01.TabIndex = 5135
        Me.Panel01.Visible = False
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.oef0)
        Me.Panel1a1.Location = New System.Drawing.Point(260, 460)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(158, 49)
        Me.Panel1a1.TabIndex = 4345
        Me.Panel1a1.Visible = False
        '
        'oef0
        '
        Me.oef0.BackColor = System.Drawing.Color.Maroon
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef0.Location = New System.Drawing.Point(2, 2)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(154, 45)
        Me.oef0.TabIndex = 2504
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.e3)
        Me.Panel1a2.Controls.Add(Me.t3)
        Me.Panel1a2.Location = New System.Drawing.Point(630, 460)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(58, 47)
        Me.Panel1a2.TabIndex = 4344
        Me.Panel1a2.Visible = False
        '
        'e3
        '
        Me.e3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3.ForeColor = System.Drawing.Color.Magenta
        Me.e3.Location = New System.Drawing.Point(29, 1)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(28, 45)
        Me.e3.TabIndex = 2512
        Me.e3.Text = "8"
        Me.e3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3
        '
        Me.t3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3.ForeColor = System.Drawing.Color.Magenta
        Me.t3.Location = New System.Drawing.Point(1, 1)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(40, 45)
        Me.t3.TabIndex = 2511
        Me.t3.Text = "8"
        Me.t3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk4
        '
        Me.gelijk4.BackColor = System.Drawing.Color.Transparent
        Me.gelijk4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gelijk4.Location = New System.Drawing.Point(453, 460)
        Me.gelijk4.Name = "gelijk4"
        Me.gelijk4.Size = New System.Drawing.Size(48, 48)
        Me.gelijk4.TabIndex = 4343
        Me.gelijk4.Text = "="
        Me.gelijk4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk4.Visible = False
        '
        'gelijk3
        '
        Me.gelijk3.BackColor = System.Drawing.Color.Transparent
        Me.gelijk3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gelijk3.Location = New System.Drawing.Point(510, 460)
        Me.gelijk3.Name = "gelijk3"
        Me.gelijk3.Size = New System.Drawing.Size(48, 48)
        Me.gelijk3.TabIndex = 4342
        Me.gelijk3.Text = "="
        Me.gelijk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk3.Visible = False
        '
        'gelijk2
        '
        Me.gelijk2.BackColor = System.Drawing.Color.Transparent
        Me.gelijk2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gelijk2.Location = New System.Drawing.Point(510, 340)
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
        Me.gelijk1.Location = New System.Drawing.Point(510, 220)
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
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(424, 155)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4338
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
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
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Black
        Me.Panel1b1.Controls.Add(Me.som)
        Me.Panel1b1.Location = New System.Drawing.Point(260, 460)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(59, 47)
        Me.Panel1b1.TabIndex = 4335
        Me.Panel1b1.Visible = False
        '
        'som
        '
        Me.som.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som.ForeColor = System.Drawing.Color.Blue
        Me.som.Location = New System.Drawing.Point(1, 1)
        Me.som.Name = "som"
        Me.som.Size = New System.Drawing.Size(57, 45)
        Me.som.TabIndex = 2516
        Me.som.Text = "24"
        Me.som.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Controls.Add(Me.e2)
        Me.Panel13.Controls.Add(Me.t2)
        Me.Panel13.Location = New System.Drawing.Point(630, 340)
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
        Me.e2.TabIndex = 2265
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
        Me.t2.TabIndex = 2263
        Me.t2.Text = "8"
        Me.t2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.hulp.Size = New System.Drawing.Size(245, 198)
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
        Me.vb4.Size = New System.Drawing.Size(241, 40)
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
        Me.vb3.Size = New System.Drawing.Size(241, 40)
        Me.vb3.TabIndex = 2536
        Me.vb3.Text = "Oef. :    8 x 9 + 4  =   76"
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
        Me.vb2.Size = New System.Drawing.Size(241, 40)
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
        Me.vb1.Location = New System.Drawing.Point(2, 2)
        Me.vb1.Name = "vb1"
        Me.vb1.Size = New System.Drawing.Size(241, 72)
        Me.vb1.TabIndex = 2534
        Me.vb1.Text = "     VOORBEELD :      76   =   ? x 9 + ?"
        Me.vb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Controls.Add(Me.e1)
        Me.Panel12.Controls.Add(Me.t1)
        Me.Panel12.Location = New System.Drawing.Point(630, 220)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(58, 47)
        Me.Panel12.TabIndex = 4332
        '
        'e1
        '
        Me.e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1.ForeColor = System.Drawing.Color.Magenta
        Me.e1.Location = New System.Drawing.Point(29, 1)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(28, 45)
        Me.e1.TabIndex = 2266
        Me.e1.Text = "8"
        Me.e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.Magenta
        Me.t1.Location = New System.Drawing.Point(1, 1)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(40, 45)
        Me.t1.TabIndex = 2265
        Me.t1.Text = "8"
        Me.t1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b2
        '
        Me.Panel1b2.BackColor = System.Drawing.Color.Black
        Me.Panel1b2.Controls.Add(Me.plus1)
        Me.Panel1b2.Controls.Add(Me.maal3)
        Me.Panel1b2.Controls.Add(Me.fac5)
        Me.Panel1b2.Controls.Add(Me.fac6)
        Me.Panel1b2.Controls.Add(Me.term)
        Me.Panel1b2.Location = New System.Drawing.Point(630, 460)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(200, 47)
        Me.Panel1b2.TabIndex = 4331
        Me.Panel1b2.Visible = False
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plus1.Location = New System.Drawing.Point(123, 1)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(30, 45)
        Me.plus1.TabIndex = 2530
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal3
        '
        Me.maal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.maal3.Location = New System.Drawing.Point(47, 1)
        Me.maal3.Name = "maal3"
        Me.maal3.Size = New System.Drawing.Size(30, 45)
        Me.maal3.TabIndex = 2529
        Me.maal3.Text = "x"
        Me.maal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac5
        '
        Me.fac5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac5.ForeColor = System.Drawing.Color.Red
        Me.fac5.Location = New System.Drawing.Point(1, 1)
        Me.fac5.Name = "fac5"
        Me.fac5.Size = New System.Drawing.Size(46, 45)
        Me.fac5.TabIndex = 2528
        Me.fac5.Text = "8"
        Me.fac5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac6
        '
        Me.fac6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac6.ForeColor = System.Drawing.Color.Blue
        Me.fac6.Location = New System.Drawing.Point(77, 1)
        Me.fac6.Name = "fac6"
        Me.fac6.Size = New System.Drawing.Size(46, 45)
        Me.fac6.TabIndex = 2527
        Me.fac6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term
        '
        Me.term.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term.ForeColor = System.Drawing.Color.Red
        Me.term.Location = New System.Drawing.Point(153, 1)
        Me.term.Name = "term"
        Me.term.Size = New System.Drawing.Size(46, 45)
        Me.term.TabIndex = 2526
        Me.term.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.maal2)
        Me.Panel10.Controls.Add(Me.fac3)
        Me.Panel10.Controls.Add(Me.e0)
        Me.Panel10.Controls.Add(Me.t0)
        Me.Panel10.Controls.Add(Me.fac4)
        Me.Panel10.Location = New System.Drawing.Point(260, 340)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(156, 47)
        Me.Panel10.TabIndex = 4330
        '
        'maal2
        '
        Me.maal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.maal2.Location = New System.Drawing.Point(61, 1)
        Me.maal2.Name = "maal2"
        Me.maal2.Size = New System.Drawing.Size(48, 45)
        Me.maal2.TabIndex = 2509
        Me.maal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3
        '
        Me.fac3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3.ForeColor = System.Drawing.Color.Red
        Me.fac3.Location = New System.Drawing.Point(1, 1)
        Me.fac3.Name = "fac3"
        Me.fac3.Size = New System.Drawing.Size(64, 45)
        Me.fac3.TabIndex = 2508
        Me.fac3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e0
        '
        Me.e0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e0.ForeColor = System.Drawing.Color.Magenta
        Me.e0.Location = New System.Drawing.Point(31, 1)
        Me.e0.Name = "e0"
        Me.e0.Size = New System.Drawing.Size(30, 45)
        Me.e0.TabIndex = 2507
        Me.e0.Text = "4"
        Me.e0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e0.Visible = False
        '
        't0
        '
        Me.t0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t0.ForeColor = System.Drawing.Color.Magenta
        Me.t0.Location = New System.Drawing.Point(1, 1)
        Me.t0.Name = "t0"
        Me.t0.Size = New System.Drawing.Size(36, 45)
        Me.t0.TabIndex = 2505
        Me.t0.Text = "8"
        Me.t0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.t0.Visible = False
        '
        'fac4
        '
        Me.fac4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4.ForeColor = System.Drawing.Color.Red
        Me.fac4.Location = New System.Drawing.Point(109, 1)
        Me.fac4.Name = "fac4"
        Me.fac4.Size = New System.Drawing.Size(46, 45)
        Me.fac4.TabIndex = 2503
        Me.fac4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Controls.Add(Me.maal1)
        Me.Panel9.Controls.Add(Me.fac2)
        Me.Panel9.Controls.Add(Me.fac1)
        Me.Panel9.Location = New System.Drawing.Point(260, 220)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(156, 47)
        Me.Panel9.TabIndex = 4329
        '
        'maal1
        '
        Me.maal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.maal1.Location = New System.Drawing.Point(61, 1)
        Me.maal1.Name = "maal1"
        Me.maal1.Size = New System.Drawing.Size(48, 45)
        Me.maal1.TabIndex = 1623
        Me.maal1.Text = "x"
        Me.maal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac2
        '
        Me.fac2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2.ForeColor = System.Drawing.Color.Blue
        Me.fac2.Location = New System.Drawing.Point(109, 1)
        Me.fac2.Name = "fac2"
        Me.fac2.Size = New System.Drawing.Size(46, 45)
        Me.fac2.TabIndex = 1622
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1
        '
        Me.fac1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1.ForeColor = System.Drawing.Color.Red
        Me.fac1.Location = New System.Drawing.Point(1, 1)
        Me.fac1.Name = "fac1"
        Me.fac1.Size = New System.Drawing.Size(64, 45)
        Me.fac1.TabIndex = 1621
        Me.fac1.Text = "88"
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.Color.Maroon
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef.Location = New System.Drawing.Point(296, 81)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(299, 48)
        Me.oef.TabIndex = 4328
        Me.oef.Text = "24   =   ? x 9 + ?"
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
        Me.lbStap3.Size = New System.Drawing.Size(165, 47)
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
        Me.lbStap2.Size = New System.Drawing.Size(165, 47)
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
        Me.lbStap1.Size = New System.Drawing.Size(165, 47)
        Me.lbStap1.TabIndex = 4325
        Me.lbStap1.Text = "  Ik  weet :"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.LightGreen
        Me.Panel02.Controls.Add(Me.Panel29)
        Me.Panel02.Controls.Add(Me.Panel28)
        Me.Panel02.Controls.Add(Me.Panel27)
        Me.Panel02.Controls.Add(Me.Panel25)
        Me.Panel02.Controls.Add(Me.Panel24)
        Me.Panel02.Controls.Add(Me.Panel23)
        Me.Panel02.Controls.Add(Me.Panel26)
        Me.Panel02.Controls.Add(Me.Panel22)
        Me.Panel02.Controls.Add(Me.Panel21)
        Me.Panel02.Controls.Add(Me.Panel20)
        Me.Panel02.Controls.Add(Me.Panel19)
        Me.Panel02.Controls.Add(Me.Panel18)
        Me.Panel02.Controls.Add(Me.Panel17)
        Me.Panel02.Controls.Add(Me.Panel16)
        Me.Panel02.Controls.Add(Me.Panel15)
        Me.Panel02.Controls.Add(Me.Panel14)
        Me.Panel02.Controls.Add(Me.Panel11)
        Me.Panel02.Controls.Add(Me.Panel8)
        Me.Panel02.Controls.Add(Me.Panel7)
        Me.Panel02.Controls.Add(Me.Panel3)
        Me.Panel02.Controls.Add(Me.Panel6)
        Me.Panel02.Controls.Add(Me.picG1)
        Me.Panel02.Controls.Add(Me.picG2)
        Me.Panel02.Controls.Add(Me.raad3a)
        Me.Panel02.Controls.Add(Me.raad2a)
        Me.Panel02.Controls.Add(Me.raad1a)
        Me.Panel02.Controls.Add(Me.raad0a)
        Me.Panel02.Controls.Add(Me.Panel5)
        Me.Panel02.Controls.Add(Me.is16)
        Me.Panel02.Controls.Add(Me.som16)
        Me.Panel02.Controls.Add(Me.is6)
        Me.Panel02.Controls.Add(Me.som6)
        Me.Panel02.Controls.Add(Me.is17)
        Me.Panel02.Controls.Add(Me.som17)
        Me.Panel02.Controls.Add(Me.is7)
        Me.Panel02.Controls.Add(Me.som7)
        Me.Panel02.Controls.Add(Me.is18)
        Me.Panel02.Controls.Add(Me.som18)
        Me.Panel02.Controls.Add(Me.is8)
        Me.Panel02.Controls.Add(Me.som8)
        Me.Panel02.Controls.Add(Me.is19)
        Me.Panel02.Controls.Add(Me.som19)
        Me.Panel02.Controls.Add(Me.is9)
        Me.Panel02.Controls.Add(Me.som9)
        Me.Panel02.Controls.Add(Me.is20)
        Me.Panel02.Controls.Add(Me.som20)
        Me.Panel02.Controls.Add(Me.is10)
        Me.Panel02.Controls.Add(Me.som10)
        Me.Panel02.Controls.Add(Me.is15)
        Me.Panel02.Controls.Add(Me.som15)
        Me.Panel02.Controls.Add(Me.is5)
        Me.Panel02.Controls.Add(Me.som5)
        Me.Panel02.Controls.Add(Me.is14)
        Me.Panel02.Controls.Add(Me.som14)
        Me.Panel02.Controls.Add(Me.is4)
        Me.Panel02.Controls.Add(Me.som4)
        Me.Panel02.Controls.Add(Me.is13)
        Me.Panel02.Controls.Add(Me.som13)
        Me.Panel02.Controls.Add(Me.is3)
        Me.Panel02.Controls.Add(Me.som3)
        Me.Panel02.Controls.Add(Me.is12)
        Me.Panel02.Controls.Add(Me.som12)
        Me.Panel02.Controls.Add(Me.is2)
        Me.Panel02.Controls.Add(Me.som2)
        Me.Panel02.Controls.Add(Me.is11)
        Me.Panel02.Controls.Add(Me.som11)
        Me.Panel02.Controls.Add(Me.is1)
        Me.Panel02.Controls.Add(Me.som1)
        Me.Panel02.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel02.Location = New System.Drawing.Point(3, 3)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(884, 584)
        Me.Panel02.TabIndex = 5133
        Me.Panel02.Visible = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Black
        Me.Panel29.Controls.Add(Me.term20)
        Me.Panel29.Controls.Add(Me.en20)
        Me.Panel29.Controls.Add(Me.keer20)
        Me.Panel29.Controls.Add(Me.fac20b)
        Me.Panel29.Controls.Add(Me.fac20a)
        Me.Panel29.Location = New System.Drawing.Point(717, 330)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(126, 30)
        Me.Panel29.TabIndex = 2886
        '
        'term20
        '
        Me.term20.BackColor = System.Drawing.Color.LemonChiffon
        Me.term20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term20.ForeColor = System.Drawing.Color.Red
        Me.term20.Location = New System.Drawing.Point(101, 1)
        Me.term20.Name = "term20"
        Me.term20.Size = New System.Drawing.Size(24, 28)
        Me.term20.TabIndex = 2805
        Me.term20.Text = "3"
        Me.term20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en20
        '
        Me.en20.BackColor = System.Drawing.Color.LemonChiffon
        Me.en20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en20.ForeColor = System.Drawing.Color.Magenta
        Me.en20.Location = New System.Drawing.Point(75, 1)
        Me.en20.Name = "en20"
        Me.en20.Size = New System.Drawing.Size(26, 28)
        Me.en20.TabIndex = 2804
        Me.en20.Text = "+"
        Me.en20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer20
        '
        Me.keer20.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer20.ForeColor = System.Drawing.Color.Magenta
        Me.keer20.Location = New System.Drawing.Point(25, 1)
        Me.keer20.Name = "keer20"
        Me.keer20.Size = New System.Drawing.Size(26, 28)
        Me.keer20.TabIndex = 2803
        Me.keer20.Text = "x"
        Me.keer20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac20b
        '
        Me.fac20b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac20b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac20b.ForeColor = System.Drawing.Color.Blue
        Me.fac20b.Location = New System.Drawing.Point(51, 1)
        Me.fac20b.Name = "fac20b"
        Me.fac20b.Size = New System.Drawing.Size(24, 28)
        Me.fac20b.TabIndex = 2802
        Me.fac20b.Text = "9"
        Me.fac20b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac20a
        '
        Me.fac20a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac20a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac20a.ForeColor = System.Drawing.Color.Red
        Me.fac20a.Location = New System.Drawing.Point(1, 1)
        Me.fac20a.Name = "fac20a"
        Me.fac20a.Size = New System.Drawing.Size(24, 28)
        Me.fac20a.TabIndex = 2801
        Me.fac20a.Text = "8"
        Me.fac20a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.Controls.Add(Me.term19)
        Me.Panel28.Controls.Add(Me.en19)
        Me.Panel28.Controls.Add(Me.keer19)
        Me.Panel28.Controls.Add(Me.fac19b)
        Me.Panel28.Controls.Add(Me.fac19a)
        Me.Panel28.Location = New System.Drawing.Point(717, 289)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(126, 30)
        Me.Panel28.TabIndex = 2885
        '
        'term19
        '
        Me.term19.BackColor = System.Drawing.Color.LemonChiffon
        Me.term19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term19.ForeColor = System.Drawing.Color.Red
        Me.term19.Location = New System.Drawing.Point(101, 1)
        Me.term19.Name = "term19"
        Me.term19.Size = New System.Drawing.Size(24, 28)
        Me.term19.TabIndex = 2819
        Me.term19.Text = "3"
        Me.term19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en19
        '
        Me.en19.BackColor = System.Drawing.Color.LemonChiffon
        Me.en19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en19.ForeColor = System.Drawing.Color.Magenta
        Me.en19.Location = New System.Drawing.Point(75, 1)
        Me.en19.Name = "en19"
        Me.en19.Size = New System.Drawing.Size(26, 28)
        Me.en19.TabIndex = 2818
        Me.en19.Text = "+"
        Me.en19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer19
        '
        Me.keer19.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer19.ForeColor = System.Drawing.Color.Magenta
        Me.keer19.Location = New System.Drawing.Point(25, 1)
        Me.keer19.Name = "keer19"
        Me.keer19.Size = New System.Drawing.Size(26, 28)
        Me.keer19.TabIndex = 2817
        Me.keer19.Text = "x"
        Me.keer19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac19b
        '
        Me.fac19b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac19b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac19b.ForeColor = System.Drawing.Color.Blue
        Me.fac19b.Location = New System.Drawing.Point(51, 1)
        Me.fac19b.Name = "fac19b"
        Me.fac19b.Size = New System.Drawing.Size(24, 28)
        Me.fac19b.TabIndex = 2816
        Me.fac19b.Text = "9"
        Me.fac19b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac19a
        '
        Me.fac19a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac19a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac19a.ForeColor = System.Drawing.Color.Red
        Me.fac19a.Location = New System.Drawing.Point(1, 1)
        Me.fac19a.Name = "fac19a"
        Me.fac19a.Size = New System.Drawing.Size(24, 28)
        Me.fac19a.TabIndex = 2815
        Me.fac19a.Text = "8"
        Me.fac19a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Black
        Me.Panel27.Controls.Add(Me.term18)
        Me.Panel27.Controls.Add(Me.en18)
        Me.Panel27.Controls.Add(Me.keer18)
        Me.Panel27.Controls.Add(Me.fac18b)
        Me.Panel27.Controls.Add(Me.fac18a)
        Me.Panel27.Location = New System.Drawing.Point(717, 247)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(126, 30)
        Me.Panel27.TabIndex = 2884
        '
        'term18
        '
        Me.term18.BackColor = System.Drawing.Color.LemonChiffon
        Me.term18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term18.ForeColor = System.Drawing.Color.Red
        Me.term18.Location = New System.Drawing.Point(101, 1)
        Me.term18.Name = "term18"
        Me.term18.Size = New System.Drawing.Size(24, 28)
        Me.term18.TabIndex = 2833
        Me.term18.Text = "3"
        Me.term18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en18
        '
        Me.en18.BackColor = System.Drawing.Color.LemonChiffon
        Me.en18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en18.ForeColor = System.Drawing.Color.Magenta
        Me.en18.Location = New System.Drawing.Point(75, 1)
        Me.en18.Name = "en18"
        Me.en18.Size = New System.Drawing.Size(26, 28)
        Me.en18.TabIndex = 2832
        Me.en18.Text = "+"
        Me.en18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer18
        '
        Me.keer18.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer18.ForeColor = System.Drawing.Color.Magenta
        Me.keer18.Location = New System.Drawing.Point(25, 1)
        Me.keer18.Name = "keer18"
        Me.keer18.Size = New System.Drawing.Size(26, 28)
        Me.keer18.TabIndex = 2831
        Me.keer18.Text = "x"
        Me.keer18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fac18b
        '
        Me.fac18b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac18b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac18b.ForeColor = System.Drawing.Color.Blue
        Me.fac18b.Location = New System.Drawing.Point(51, 1)
        Me.fac18b.Name = "fac18b"
        Me.fac18b.Size = New System.Drawing.Size(24, 28)
        Me.fac18b.TabIndex = 2830
        Me.fac18b.Text = "9"
        Me.fac18b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac18a
        '
        Me.fac18a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac18a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac18a.ForeColor = System.Drawing.Color.Red
        Me.fac18a.Location = New System.Drawing.Point(1, 1)
        Me.fac18a.Name = "fac18a"
        Me.fac18a.Size = New System.Drawing.Size(24, 28)
        Me.fac18a.TabIndex = 2829
        Me.fac18a.Text = "8"
        Me.fac18a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.Controls.Add(Me.term17)
        Me.Panel25.Controls.Add(Me.en17)
        Me.Panel25.Controls.Add(Me.keer17)
        Me.Panel25.Controls.Add(Me.fac17b)
        Me.Panel25.Controls.Add(Me.fac17a)
        Me.Panel25.Location = New System.Drawing.Point(717, 205)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(126, 30)
        Me.Panel25.TabIndex = 2883
        '
        'term17
        '
        Me.term17.BackColor = System.Drawing.Color.LemonChiffon
        Me.term17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term17.ForeColor = System.Drawing.Color.Red
        Me.term17.Location = New System.Drawing.Point(101, 1)
        Me.term17.Name = "term17"
        Me.term17.Size = New System.Drawing.Size(24, 28)
        Me.term17.TabIndex = 2847
        Me.term17.Text = "3"
        Me.term17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en17
        '
        Me.en17.BackColor = System.Drawing.Color.LemonChiffon
        Me.en17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en17.ForeColor = System.Drawing.Color.Magenta
        Me.en17.Location = New System.Drawing.Point(75, 1)
        Me.en17.Name = "en17"
        Me.en17.Size = New System.Drawing.Size(26, 28)
        Me.en17.TabIndex = 2846
        Me.en17.Text = "+"
        Me.en17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer17
        '
        Me.keer17.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer17.ForeColor = System.Drawing.Color.Magenta
        Me.keer17.Location = New System.Drawing.Point(25, 1)
        Me.keer17.Name = "keer17"
        Me.keer17.Size = New System.Drawing.Size(26, 28)
    End Sub


End Class
