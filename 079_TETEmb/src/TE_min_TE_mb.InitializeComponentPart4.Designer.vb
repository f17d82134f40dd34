Partial Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TE_min_TE_mb))
        '
        'vak2d
        '
        Me.vak2d.Visible = False
        '
        'vak1d
        '
        Me.vak1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1d.ForeColor = System.Drawing.Color.Black
        Me.vak1d.Location = New System.Drawing.Point(3, 161)
        Me.vak1d.Name = "vak1d"
        Me.vak1d.Size = New System.Drawing.Size(180, 40)
        Me.vak1d.TabIndex = 2447
        Me.vak1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1d.Visible = False
        '
        'vak4c
        '
        Me.vak4c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4c.ForeColor = System.Drawing.Color.Red
        Me.vak4c.Location = New System.Drawing.Point(365, 121)
        Me.vak4c.Name = "vak4c"
        Me.vak4c.Size = New System.Drawing.Size(180, 40)
        Me.vak4c.TabIndex = 2446
        Me.vak4c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4c.Visible = False
        '
        'vak3c
        '
        Me.vak3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3c.ForeColor = System.Drawing.Color.Black
        Me.vak3c.Location = New System.Drawing.Point(365, 82)
        Me.vak3c.Name = "vak3c"
        Me.vak3c.Size = New System.Drawing.Size(180, 39)
        Me.vak3c.TabIndex = 2445
        Me.vak3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3c.Visible = False
        '
        'vak2c
        '
        Me.vak2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2c.ForeColor = System.Drawing.Color.Black
        Me.vak2c.Location = New System.Drawing.Point(365, 43)
        Me.vak2c.Name = "vak2c"
        Me.vak2c.Size = New System.Drawing.Size(180, 39)
        Me.vak2c.TabIndex = 2444
        Me.vak2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2c.Visible = False
        '
        'vak1c
        '
        Me.vak1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1c.ForeColor = System.Drawing.Color.Black
        Me.vak1c.Location = New System.Drawing.Point(365, 3)
        Me.vak1c.Name = "vak1c"
        Me.vak1c.Size = New System.Drawing.Size(180, 40)
        Me.vak1c.TabIndex = 2443
        Me.vak1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1c.Visible = False
        '
        'vak4b
        '
        Me.vak4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4b.ForeColor = System.Drawing.Color.Red
        Me.vak4b.Location = New System.Drawing.Point(184, 121)
        Me.vak4b.Name = "vak4b"
        Me.vak4b.Size = New System.Drawing.Size(180, 39)
        Me.vak4b.TabIndex = 2442
        Me.vak4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4b.Visible = False
        '
        'vak3b
        '
        Me.vak3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3b.ForeColor = System.Drawing.Color.Black
        Me.vak3b.Location = New System.Drawing.Point(184, 82)
        Me.vak3b.Name = "vak3b"
        Me.vak3b.Size = New System.Drawing.Size(180, 39)
        Me.vak3b.TabIndex = 2441
        Me.vak3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3b.Visible = False
        '
        'vak2b
        '
        Me.vak2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2b.ForeColor = System.Drawing.Color.Black
        Me.vak2b.Location = New System.Drawing.Point(184, 43)
        Me.vak2b.Name = "vak2b"
        Me.vak2b.Size = New System.Drawing.Size(180, 39)
        Me.vak2b.TabIndex = 2440
        Me.vak2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2b.Visible = False
        '
        'vak1b
        '
        Me.vak1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1b.ForeColor = System.Drawing.Color.Black
        Me.vak1b.Location = New System.Drawing.Point(184, 3)
        Me.vak1b.Name = "vak1b"
        Me.vak1b.Size = New System.Drawing.Size(180, 40)
        Me.vak1b.TabIndex = 2439
        Me.vak1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1b.Visible = False
        '
        'vak4a
        '
        Me.vak4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4a.ForeColor = System.Drawing.Color.Red
        Me.vak4a.Location = New System.Drawing.Point(3, 121)
        Me.vak4a.Name = "vak4a"
        Me.vak4a.Size = New System.Drawing.Size(180, 39)
        Me.vak4a.TabIndex = 2438
        Me.vak4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4a.Visible = False
        '
        'vak3a
        '
        Me.vak3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3a.ForeColor = System.Drawing.Color.Black
        Me.vak3a.Location = New System.Drawing.Point(3, 82)
        Me.vak3a.Name = "vak3a"
        Me.vak3a.Size = New System.Drawing.Size(180, 39)
        Me.vak3a.TabIndex = 2437
        Me.vak3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3a.Visible = False
        '
        'vak2a
        '
        Me.vak2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2a.ForeColor = System.Drawing.Color.Black
        Me.vak2a.Location = New System.Drawing.Point(3, 43)
        Me.vak2a.Name = "vak2a"
        Me.vak2a.Size = New System.Drawing.Size(180, 39)
        Me.vak2a.TabIndex = 2436
        Me.vak2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2a.Visible = False
        '
        'vak1a
        '
        Me.vak1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1a.ForeColor = System.Drawing.Color.Black
        Me.vak1a.Location = New System.Drawing.Point(3, 3)
        Me.vak1a.Name = "vak1a"
        Me.vak1a.Size = New System.Drawing.Size(180, 40)
        Me.vak1a.TabIndex = 2435
        Me.vak1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1a.Visible = False
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(365, 320)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(180, 157)
        Me.lb9a.TabIndex = 1622
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(184, 319)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(180, 158)
        Me.lb8a.TabIndex = 1621
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(365, 162)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(180, 157)
        Me.lb6a.TabIndex = 1620
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(184, 161)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(180, 157)
        Me.lb5a.TabIndex = 1619
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 319)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(180, 158)
        Me.lb7a.TabIndex = 1618
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(3, 161)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(180, 157)
        Me.lb4a.TabIndex = 1617
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(365, 3)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(180, 158)
        Me.lb3a.TabIndex = 1616
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(184, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(180, 157)
        Me.lb2a.TabIndex = 1615
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(180, 157)
        Me.lb1a.TabIndex = 1614
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel01a)
        Me.Panel1.Controls.Add(Me.Panel01b)
        Me.Panel1.Controls.Add(Me.Panel01c)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(870, 480)
        Me.Panel1.TabIndex = 5182
        Me.Panel1.Visible = False
        '
        'Panel01a
        '
        Me.Panel01a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01a.Controls.Add(Me.raadx)
        Me.Panel01a.Controls.Add(Me.raam2)
        Me.Panel01a.Controls.Add(Me.raam3)
        Me.Panel01a.Controls.Add(Me.raam1)
        Me.Panel01a.Controls.Add(Me.raam4)
        Me.Panel01a.Controls.Add(Me.stok2a)
        Me.Panel01a.Controls.Add(Me.stok1a)
        Me.Panel01a.Controls.Add(Me.Panel1b)
        Me.Panel01a.Controls.Add(Me.Panel1a)
        Me.Panel01a.Controls.Add(Me.streep2)
        Me.Panel01a.Controls.Add(Me.streep1)
        Me.Panel01a.Controls.Add(Me.en4)
        Me.Panel01a.Controls.Add(Me.en3)
        Me.Panel01a.Controls.Add(Me.picy)
        Me.Panel01a.Controls.Add(Me.picx)
        Me.Panel01a.Controls.Add(Me.plus1)
        Me.Panel01a.Controls.Add(Me.min2)
        Me.Panel01a.Controls.Add(Me.min1)
        Me.Panel01a.Controls.Add(Me.min3)
        Me.Panel01a.Controls.Add(Me.goed3a)
        Me.Panel01a.Controls.Add(Me.goed1a)
        Me.Panel01a.Controls.Add(Me.goed2a)
        Me.Panel01a.Controls.Add(Me.fout1a)
        Me.Panel01a.Controls.Add(Me.spl3)
        Me.Panel01a.Controls.Add(Me.stok3c)
        Me.Panel01a.Controls.Add(Me.stok2c)
        Me.Panel01a.Controls.Add(Me.stok1c)
        Me.Panel01a.Controls.Add(Me.spl1)
        Me.Panel01a.Controls.Add(Me.stok4b)
        Me.Panel01a.Controls.Add(Me.stok2b)
        Me.Panel01a.Controls.Add(Me.stok3b)
        Me.Panel01a.Controls.Add(Me.stok1b)
        Me.Panel01a.Controls.Add(Me.spl2)
        Me.Panel01a.Controls.Add(Me.is1)
        Me.Panel01a.Controls.Add(Me.Panel1b3)
        Me.Panel01a.Controls.Add(Me.Panel1b2)
        Me.Panel01a.Controls.Add(Me.Panel1b1)
        Me.Panel01a.Controls.Add(Me.Panel1a3)
        Me.Panel01a.Controls.Add(Me.Panel1a2)
        Me.Panel01a.Controls.Add(Me.Panel1a1)
        Me.Panel01a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01a.Location = New System.Drawing.Point(3, 3)
        Me.Panel01a.Name = "Panel01a"
        Me.Panel01a.Size = New System.Drawing.Size(864, 474)
        Me.Panel01a.TabIndex = 4362
        '
        'raadx
        '
        Me.raadx.BackColor = System.Drawing.SystemColors.HotTrack
        Me.raadx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raadx.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raadx.ForeColor = System.Drawing.Color.White
        Me.raadx.Location = New System.Drawing.Point(579, 292)
        Me.raadx.Name = "raadx"
        Me.raadx.Size = New System.Drawing.Size(182, 178)
        Me.raadx.TabIndex = 4410
        Me.raadx.Text = "Zie  je  dat   1 tiental omgewisseld is voor 10 eenheden ?"
        Me.raadx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raadx.Visible = False
        '
        'raam2
        '
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(64, 223)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(700, 4)
        Me.raam2.TabIndex = 4409
        Me.raam2.Visible = False
        '
        'raam3
        '
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(760, 223)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 64)
        Me.raam3.TabIndex = 4408
        Me.raam3.Visible = False
        '
        'raam1
        '
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(64, 223)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 62)
        Me.raam1.TabIndex = 4407
        Me.raam1.Visible = False
        '
        'raam4
        '
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(64, 283)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(700, 4)
        Me.raam4.TabIndex = 4406
        Me.raam4.Visible = False
        '
        'stok2a
        '
        Me.stok2a.BackColor = System.Drawing.Color.Black
        Me.stok2a.Location = New System.Drawing.Point(322, 207)
        Me.stok2a.Name = "stok2a"
        Me.stok2a.Size = New System.Drawing.Size(3, 28)
        Me.stok2a.TabIndex = 4405
        Me.stok2a.Visible = False
        '
        'stok1a
        '
        Me.stok1a.BackColor = System.Drawing.Color.Black
        Me.stok1a.Location = New System.Drawing.Point(115, 207)
        Me.stok1a.Name = "stok1a"
        Me.stok1a.Size = New System.Drawing.Size(3, 28)
        Me.stok1a.TabIndex = 4404
        '
        'Panel1b
        '
        Me.Panel1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1b.Controls.Add(Me.tien1b)
        Me.Panel1b.Controls.Add(Me.een10b)
        Me.Panel1b.Controls.Add(Me.een2b)
        Me.Panel1b.Controls.Add(Me.een8b)
        Me.Panel1b.Controls.Add(Me.een4b)
        Me.Panel1b.Controls.Add(Me.een6b)
        Me.Panel1b.Controls.Add(Me.een5b)
        Me.Panel1b.Controls.Add(Me.een7b)
        Me.Panel1b.Controls.Add(Me.een3b)
        Me.Panel1b.Controls.Add(Me.een9b)
        Me.Panel1b.Controls.Add(Me.tien4b)
        Me.Panel1b.Controls.Add(Me.tien3b)
        Me.Panel1b.Controls.Add(Me.tien2b)
        Me.Panel1b.Controls.Add(Me.tien5b)
        Me.Panel1b.Controls.Add(Me.een1b)
        Me.Panel1b.Controls.Add(Me.tien9b)
        Me.Panel1b.Controls.Add(Me.tien8b)
        Me.Panel1b.Controls.Add(Me.tien6b)
        Me.Panel1b.Controls.Add(Me.tien7b)
        Me.Panel1b.Controls.Add(Me.tien10b)
        Me.Panel1b.Location = New System.Drawing.Point(249, 8)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(160, 200)
        Me.Panel1b.TabIndex = 4403
        Me.Panel1b.Visible = False
        '
        'tien1b
        '
        Me.tien1b.BackColor = System.Drawing.Color.Blue
        Me.tien1b.ForeColor = System.Drawing.Color.Black
        Me.tien1b.Location = New System.Drawing.Point(15, 151)
        Me.tien1b.Name = "tien1b"
        Me.tien1b.Size = New System.Drawing.Size(130, 3)
        Me.tien1b.TabIndex = 1483
        Me.tien1b.Visible = False
        '
        'een10b
        '
        Me.een10b.BackColor = System.Drawing.Color.Blue
        Me.een10b.ForeColor = System.Drawing.Color.Black
        Me.een10b.Location = New System.Drawing.Point(142, 167)
        Me.een10b.Name = "een10b"
        Me.een10b.Size = New System.Drawing.Size(3, 15)
        Me.een10b.TabIndex = 1482
        Me.een10b.Visible = False
        '
        'een2b
        '
        Me.een2b.BackColor = System.Drawing.Color.Blue
        Me.een2b.ForeColor = System.Drawing.Color.Black
        Me.een2b.Location = New System.Drawing.Point(28, 167)
        Me.een2b.Name = "een2b"
        Me.een2b.Size = New System.Drawing.Size(3, 15)
        Me.een2b.TabIndex = 1481
        '
        'een8b
        '
        Me.een8b.BackColor = System.Drawing.Color.Blue
        Me.een8b.ForeColor = System.Drawing.Color.Black
        Me.een8b.Location = New System.Drawing.Point(116, 167)
        Me.een8b.Name = "een8b"
        Me.een8b.Size = New System.Drawing.Size(3, 15)
        Me.een8b.TabIndex = 1480
        Me.een8b.Visible = False
        '
        'een4b
        '
        Me.een4b.BackColor = System.Drawing.Color.Blue
        Me.een4b.ForeColor = System.Drawing.Color.Black
        Me.een4b.Location = New System.Drawing.Point(54, 167)
        Me.een4b.Name = "een4b"
        Me.een4b.Size = New System.Drawing.Size(3, 15)
        Me.een4b.TabIndex = 1479
        '
        'een6b
        '
        Me.een6b.BackColor = System.Drawing.Color.Blue
        Me.een6b.ForeColor = System.Drawing.Color.Black
        Me.een6b.Location = New System.Drawing.Point(90, 167)
        Me.een6b.Name = "een6b"
        Me.een6b.Size = New System.Drawing.Size(3, 15)
        Me.een6b.TabIndex = 1478
        Me.een6b.Visible = False
        '
        'een5b
        '
        Me.een5b.BackColor = System.Drawing.Color.Blue
        Me.een5b.ForeColor = System.Drawing.Color.Black
        Me.een5b.Location = New System.Drawing.Point(67, 167)
        Me.een5b.Name = "een5b"
        Me.een5b.Size = New System.Drawing.Size(3, 15)
        Me.een5b.TabIndex = 1477
        '
        'een7b
        '
        Me.een7b.BackColor = System.Drawing.Color.Blue
        Me.een7b.ForeColor = System.Drawing.Color.Black
        Me.een7b.Location = New System.Drawing.Point(103, 167)
        Me.een7b.Name = "een7b"
        Me.een7b.Size = New System.Drawing.Size(3, 15)
        Me.een7b.TabIndex = 1476
        Me.een7b.Visible = False
        '
        'een3b
        '
        Me.een3b.BackColor = System.Drawing.Color.Blue
        Me.een3b.ForeColor = System.Drawing.Color.Black
        Me.een3b.Location = New System.Drawing.Point(41, 167)
        Me.een3b.Name = "een3b"
        Me.een3b.Size = New System.Drawing.Size(3, 15)
        Me.een3b.TabIndex = 1475
        '
        'een9b
        '
        Me.een9b.BackColor = System.Drawing.Color.Blue
        Me.een9b.ForeColor = System.Drawing.Color.Black
        Me.een9b.Location = New System.Drawing.Point(129, 167)
        Me.een9b.Name = "een9b"
        Me.een9b.Size = New System.Drawing.Size(3, 15)
        Me.een9b.TabIndex = 1474
        Me.een9b.Visible = False
        '
        'tien4b
        '
        Me.tien4b.BackColor = System.Drawing.Color.Blue
        Me.tien4b.ForeColor = System.Drawing.Color.Black
        Me.tien4b.Location = New System.Drawing.Point(15, 105)
        Me.tien4b.Name = "tien4b"
        Me.tien4b.Size = New System.Drawing.Size(130, 3)
        Me.tien4b.TabIndex = 1473
        Me.tien4b.Visible = False
        '
        'tien3b
        '
        Me.tien3b.BackColor = System.Drawing.Color.Blue
        Me.tien3b.ForeColor = System.Drawing.Color.Black
        Me.tien3b.Location = New System.Drawing.Point(15, 120)
        Me.tien3b.Name = "tien3b"
        Me.tien3b.Size = New System.Drawing.Size(130, 3)
        Me.tien3b.TabIndex = 1472
        Me.tien3b.Visible = False
        '
        'tien2b
        '
        Me.tien2b.BackColor = System.Drawing.Color.Blue
        Me.tien2b.ForeColor = System.Drawing.Color.Black
        Me.tien2b.Location = New System.Drawing.Point(15, 135)
        Me.tien2b.Name = "tien2b"
        Me.tien2b.Size = New System.Drawing.Size(130, 3)
        Me.tien2b.TabIndex = 1471
        Me.tien2b.Visible = False
        '
        'tien5b
        '
        Me.tien5b.BackColor = System.Drawing.Color.Blue
        Me.tien5b.ForeColor = System.Drawing.Color.Black
        Me.tien5b.Location = New System.Drawing.Point(15, 90)
        Me.tien5b.Name = "tien5b"
        Me.tien5b.Size = New System.Drawing.Size(130, 3)
        Me.tien5b.TabIndex = 1470
        Me.tien5b.Visible = False
        '
        'een1b
        '
        Me.een1b.BackColor = System.Drawing.Color.Blue
        Me.een1b.ForeColor = System.Drawing.Color.Black
        Me.een1b.Location = New System.Drawing.Point(15, 167)
        Me.een1b.Name = "een1b"
        Me.een1b.Size = New System.Drawing.Size(3, 15)
        Me.een1b.TabIndex = 1469
        '
        'tien9b
        '
        Me.tien9b.BackColor = System.Drawing.Color.Blue
        Me.tien9b.ForeColor = System.Drawing.Color.Black
        Me.tien9b.Location = New System.Drawing.Point(15, 25)
        Me.tien9b.Name = "tien9b"
        Me.tien9b.Size = New System.Drawing.Size(130, 3)
        Me.tien9b.TabIndex = 1468
        Me.tien9b.Visible = False
        '
        'tien8b
        '
        Me.tien8b.BackColor = System.Drawing.Color.Blue
        Me.tien8b.ForeColor = System.Drawing.Color.Black
        Me.tien8b.Location = New System.Drawing.Point(15, 40)
        Me.tien8b.Name = "tien8b"
        Me.tien8b.Size = New System.Drawing.Size(130, 3)
        Me.tien8b.TabIndex = 1467
        Me.tien8b.Visible = False
        '
        'tien6b
        '
        Me.tien6b.BackColor = System.Drawing.Color.Blue
        Me.tien6b.ForeColor = System.Drawing.Color.Black
        Me.tien6b.Location = New System.Drawing.Point(15, 70)
        Me.tien6b.Name = "tien6b"
        Me.tien6b.Size = New System.Drawing.Size(130, 3)
        Me.tien6b.TabIndex = 1466
        Me.tien6b.Visible = False
        '
        'tien7b
        '
        Me.tien7b.BackColor = System.Drawing.Color.Blue
        Me.tien7b.ForeColor = System.Drawing.Color.Black
        Me.tien7b.Location = New System.Drawing.Point(15, 55)
        Me.tien7b.Name = "tien7b"
        Me.tien7b.Size = New System.Drawing.Size(130, 3)
        Me.tien7b.TabIndex = 1465
        Me.tien7b.Visible = False
        '
        'tien10b
        '
        Me.tien10b.BackColor = System.Drawing.Color.Blue
        Me.tien10b.ForeColor = System.Drawing.Color.Black
        Me.tien10b.Location = New System.Drawing.Point(15, 10)
        Me.tien10b.Name = "tien10b"
        Me.tien10b.Size = New System.Drawing.Size(130, 3)
        Me.tien10b.TabIndex = 1464
        Me.tien10b.Visible = False
        '
        'Panel1a
        '
        Me.Panel1a.AutoScroll = True
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1a.Controls.Add(Me.tien1a)
        Me.Panel1a.Controls.Add(Me.een2a)
        Me.Panel1a.Controls.Add(Me.een10a)
        Me.Panel1a.Controls.Add(Me.een8a)
        Me.Panel1a.Controls.Add(Me.een9a)
        Me.Panel1a.Controls.Add(Me.een7a)
        Me.Panel1a.Controls.Add(Me.een5a)
        Me.Panel1a.Controls.Add(Me.een6a)
        Me.Panel1a.Controls.Add(Me.een3a)
        Me.Panel1a.Controls.Add(Me.een4a)
        Me.Panel1a.Controls.Add(Me.tien2a)
        Me.Panel1a.Controls.Add(Me.een1a)
        Me.Panel1a.Controls.Add(Me.tien3a)
        Me.Panel1a.Controls.Add(Me.tien9a)
        Me.Panel1a.Controls.Add(Me.tien8a)
        Me.Panel1a.Controls.Add(Me.tien6a)
        Me.Panel1a.Controls.Add(Me.tien7a)
        Me.Panel1a.Controls.Add(Me.tien5a)
        Me.Panel1a.Controls.Add(Me.tien4a)
        Me.Panel1a.Controls.Add(Me.tien10a)
        Me.Panel1a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1a.Location = New System.Drawing.Point(38, 8)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(160, 200)
        Me.Panel1a.TabIndex = 4402
        '
        'tien1a
        '
        Me.tien1a.BackColor = System.Drawing.Color.Red
        Me.tien1a.ForeColor = System.Drawing.Color.Black
        Me.tien1a.Location = New System.Drawing.Point(15, 150)
        Me.tien1a.Name = "tien1a"
        Me.tien1a.Size = New System.Drawing.Size(130, 3)
        Me.tien1a.TabIndex = 1482
        Me.tien1a.Visible = False
        '
        'een2a
        '
        Me.een2a.BackColor = System.Drawing.Color.Red
        Me.een2a.ForeColor = System.Drawing.Color.Black
        Me.een2a.Location = New System.Drawing.Point(28, 167)
        Me.een2a.Name = "een2a"
        Me.een2a.Size = New System.Drawing.Size(3, 15)
        Me.een2a.TabIndex = 1481
        '
        'een10a
        '
        Me.een10a.BackColor = System.Drawing.Color.Red
        Me.een10a.ForeColor = System.Drawing.Color.Black
        Me.een10a.Location = New System.Drawing.Point(142, 167)
        Me.een10a.Name = "een10a"
        Me.een10a.Size = New System.Drawing.Size(3, 15)
        Me.een10a.TabIndex = 1480
        Me.een10a.Visible = False
        '
        'een8a
        '
        Me.een8a.BackColor = System.Drawing.Color.Red
        Me.een8a.ForeColor = System.Drawing.Color.Black
        Me.een8a.Location = New System.Drawing.Point(116, 167)
        Me.een8a.Name = "een8a"
        Me.een8a.Size = New System.Drawing.Size(3, 15)
        Me.een8a.TabIndex = 1479
        Me.een8a.Visible = False
        '
        'een9a
        '
        Me.een9a.BackColor = System.Drawing.Color.Red
        Me.een9a.ForeColor = System.Drawing.Color.Black
        Me.een9a.Location = New System.Drawing.Point(129, 167)
        Me.een9a.Name = "een9a"
        Me.een9a.Size = New System.Drawing.Size(3, 15)
        Me.een9a.TabIndex = 1478
        Me.een9a.Visible = False
        '
        'een7a
        '
        Me.een7a.BackColor = System.Drawing.Color.Red
        Me.een7a.ForeColor = System.Drawing.Color.Black
        Me.een7a.Location = New System.Drawing.Point(103, 167)
        Me.een7a.Name = "een7a"
        Me.een7a.Size = New System.Drawing.Size(3, 15)
        Me.een7a.TabIndex = 1477
        Me.een7a.Visible = False
        '
        'een5a
        '
        Me.een5a.BackColor = System.Drawing.Color.Red
        Me.een5a.ForeColor = System.Drawing.Color.Black
        Me.een5a.Location = New System.Drawing.Point(67, 167)
        Me.een5a.Name = "een5a"
        Me.een5a.Size = New System.Drawing.Size(3, 15)
        Me.een5a.TabIndex = 1476
        '
        'een6a
        '
        Me.een6a.BackColor = System.Drawing.Color.Red
        Me.een6a.ForeColor = System.Drawing.Color.Black
        Me.een6a.Location = New System.Drawing.Point(90, 167)
        Me.een6a.Name = "een6a"
        Me.een6a.Size = New System.Drawing.Size(3, 15)
        Me.een6a.TabIndex = 1475
        Me.een6a.Visible = False
        '
        'een3a
        '
        Me.een3a.BackColor = System.Drawing.Color.Red
        Me.een3a.ForeColor = System.Drawing.Color.Black
        Me.een3a.Location = New System.Drawing.Point(41, 167)
        Me.een3a.Name = "een3a"
        Me.een3a.Size = New System.Drawing.Size(3, 15)
        Me.een3a.TabIndex = 1474
        '
        'een4a
        '
        Me.een4a.BackColor = System.Drawing.Color.Red
        Me.een4a.ForeColor = System.Drawing.Color.Black
        Me.een4a.Location = New System.Drawing.Point(54, 167)
        Me.een4a.Name = "een4a"
        Me.een4a.Size = New System.Drawing.Size(3, 15)
        Me.een4a.TabIndex = 1473
        '
        'tien2a
        '
        Me.tien2a.BackColor = System.Drawing.Color.Red
        Me.tien2a.ForeColor = System.Drawing.Color.Black
        Me.tien2a.Location = New System.Drawing.Point(15, 135)
        Me.tien2a.Name = "tien2a"
        Me.tien2a.Size = New System.Drawing.Size(130, 3)
        Me.tien2a.TabIndex = 1472
        '
        'een1a
        '
        Me.een1a.BackColor = System.Drawing.Color.Red
        Me.een1a.ForeColor = System.Drawing.Color.Black
        Me.een1a.Location = New System.Drawing.Point(15, 167)
        Me.een1a.Name = "een1a"
        Me.een1a.Size = New System.Drawing.Size(3, 15)
        Me.een1a.TabIndex = 1471
        '
        'tien3a
        '
        Me.tien3a.BackColor = System.Drawing.Color.Red
        Me.tien3a.ForeColor = System.Drawing.Color.Black
        Me.tien3a.Location = New System.Drawing.Point(15, 120)
        Me.tien3a.Name = "tien3a"
        Me.tien3a.Size = New System.Drawing.Size(130, 3)
        Me.tien3a.TabIndex = 1470
        '
        'tien9a
        '
        Me.tien9a.BackColor = System.Drawing.Color.Red
        Me.tien9a.ForeColor = System.Drawing.Color.Black
        Me.tien9a.Location = New System.Drawing.Point(15, 25)
        Me.tien9a.Name = "tien9a"
        Me.tien9a.Size = New System.Drawing.Size(130, 3)
        Me.tien9a.TabIndex = 1469
        '
        'tien8a
        '
        Me.tien8a.BackColor = System.Drawing.Color.Red
        Me.tien8a.ForeColor = System.Drawing.Color.Black
        Me.tien8a.Location = New System.Drawing.Point(15, 40)
        Me.tien8a.Name = "tien8a"
        Me.tien8a.Size = New System.Drawing.Size(130, 3)
        Me.tien8a.TabIndex = 1468
        '
        'tien6a
        '
        Me.tien6a.BackColor = System.Drawing.Color.Red
        Me.tien6a.ForeColor = System.Drawing.Color.Black
        Me.tien6a.Location = New System.Drawing.Point(15, 70)
        Me.tien6a.Name = "tien6a"
        Me.tien6a.Size = New System.Drawing.Size(130, 3)
        Me.tien6a.TabIndex = 1467
        Me.tien6a.Visible = False
        '
        'tien7a
        '
        Me.tien7a.BackColor = System.Drawing.Color.Red
        Me.tien7a.ForeColor = System.Drawing.Color.Black
        Me.tien7a.Location = New System.Drawing.Point(15, 55)
        Me.tien7a.Name = "tien7a"
        Me.tien7a.Size = New System.Drawing.Size(130, 3)
        Me.tien7a.TabIndex = 1466
        '
        'tien5a
        '
        Me.tien5a.BackColor = System.Drawing.Color.Red
        Me.tien5a.ForeColor = System.Drawing.Color.Black
        Me.tien5a.Location = New System.Drawing.Point(15, 90)
        Me.tien5a.Name = "tien5a"
        Me.tien5a.Size = New System.Drawing.Size(130, 3)
        Me.tien5a.TabIndex = 1465
        '
        'tien4a
        '
        Me.tien4a.BackColor = System.Drawing.Color.Red
        Me.tien4a.ForeColor = System.Drawing.Color.Black
        Me.tien4a.Location = New System.Drawing.Point(15, 105)
        Me.tien4a.Name = "tien4a"
        Me.tien4a.Size = New System.Drawing.Size(130, 3)
        Me.tien4a.TabIndex = 1464
        '
        'tien10a
        '
        Me.tien10a.BackColor = System.Drawing.Color.Red
        Me.tien10a.ForeColor = System.Drawing.Color.Black
        Me.tien10a.Location = New System.Drawing.Point(15, 10)
        Me.tien10a.Name = "tien10a"
        Me.tien10a.Size = New System.Drawing.Size(130, 3)
        Me.tien10a.TabIndex = 1463
        Me.tien10a.Visible = False
        '
        'streep2
        '
        Me.streep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep2.Location = New System.Drawing.Point(84, 423)
        Me.streep2.Name = "streep2"
        Me.streep2.Size = New System.Drawing.Size(58, 3)
        Me.streep2.TabIndex = 4372
        Me.streep2.Visible = False
        '
        'streep1
        '
        Me.streep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep1.Location = New System.Drawing.Point(61, 332)
        Me.streep1.Name = "streep1"
        Me.streep1.Size = New System.Drawing.Size(80, 3)
        Me.streep1.TabIndex = 4371
        Me.streep1.Visible = False
        '
        'en4
        '
        Me.en4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en4.ForeColor = System.Drawing.Color.Blue
        Me.en4.Location = New System.Drawing.Point(89, 381)
        Me.en4.Name = "en4"
        Me.en4.Size = New System.Drawing.Size(21, 40)
        Me.en4.TabIndex = 4370
        Me.en4.Text = "-"
        Me.en4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.en4.Visible = False
        '
        'en3
        '
        Me.en3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en3.ForeColor = System.Drawing.Color.Blue
        Me.en3.Location = New System.Drawing.Point(63, 288)
        Me.en3.Name = "en3"
        Me.en3.Size = New System.Drawing.Size(26, 44)
        Me.en3.TabIndex = 4369
        Me.en3.Text = "-"
        Me.en3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.en3.Visible = False
        '
        'picy
        '
        Me.picy.Image = CType(resources.GetObject("picy.Image"), System.Drawing.Image)
        Me.picy.Location = New System.Drawing.Point(673, 50)
        Me.picy.Name = "picy"
        Me.picy.Size = New System.Drawing.Size(64, 64)
        Me.picy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picy.TabIndex = 2491
        Me.picy.TabStop = False
        Me.picy.Visible = False
        '
        'picx
        '
        Me.picx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picx.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picx.Image = CType(resources.GetObject("picx.Image"), System.Drawing.Image)
        Me.picx.Location = New System.Drawing.Point(672, 50)
        Me.picx.Name = "picx"
        Me.picx.Size = New System.Drawing.Size(64, 64)
        Me.picx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picx.TabIndex = 2490
        Me.picx.TabStop = False
        Me.picx.Visible = False
        '
        'plus1
        '
        Me.plus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Blue
        Me.plus1.Location = New System.Drawing.Point(223, 423)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(48, 48)
        Me.plus1.TabIndex = 2465
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1.Visible = False
        '
        'min2
        '
        Me.min2.BackColor = System.Drawing.Color.Blue
        Me.min2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2.ForeColor = System.Drawing.Color.Black
        Me.min2.Location = New System.Drawing.Point(223, 255)
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(16, 3)
        Me.min2.TabIndex = 2464
        Me.min2.Visible = False
        '
        'min1
        '
        Me.min1.BackColor = System.Drawing.Color.Blue
        Me.min1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1.ForeColor = System.Drawing.Color.Black
        Me.min1.Location = New System.Drawing.Point(223, 105)
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(16, 3)
        Me.min1.TabIndex = 2463
        Me.min1.Visible = False
        '
        'min3
        '
        Me.min3.BackColor = System.Drawing.Color.Blue
        Me.min3.ForeColor = System.Drawing.Color.Black
        Me.min3.Location = New System.Drawing.Point(236, 445)
        Me.min3.Name = "min3"
        Me.min3.Size = New System.Drawing.Size(16, 3)
        Me.min3.TabIndex = 2462
        Me.min3.Visible = False
        '
        'goed3a
        '
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(658, 35)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(96, 92)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 1511
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(673, 50)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 1510
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(673, 50)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 1509
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(680, 60)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 1508
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'spl3
        '
        Me.spl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spl3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl3.ForeColor = System.Drawing.Color.Blue
        Me.spl3.Location = New System.Drawing.Point(361, 429)
        Me.spl3.Name = "spl3"
        Me.spl3.Size = New System.Drawing.Size(36, 40)
        Me.spl3.TabIndex = 1504
        Me.spl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.spl3.Visible = False
        '
        'stok3c
        '
        Me.stok3c.BackColor = System.Drawing.Color.Black
        Me.stok3c.Location = New System.Drawing.Point(377, 329)
        Me.stok3c.Name = "stok3c"
        Me.stok3c.Size = New System.Drawing.Size(3, 100)
        Me.stok3c.TabIndex = 1503
        Me.stok3c.Visible = False
        '
        'stok2c
        '
        Me.stok2c.BackColor = System.Drawing.Color.Black
        Me.stok2c.Location = New System.Drawing.Point(143, 400)
        Me.stok2c.Name = "stok2c"
        Me.stok2c.Size = New System.Drawing.Size(223, 3)
        Me.stok2c.TabIndex = 1502
        Me.stok2c.Visible = False
        '
        'stok1c
        '
        Me.stok1c.BackColor = System.Drawing.Color.Black
        Me.stok1c.Location = New System.Drawing.Point(363, 329)
        Me.stok1c.Name = "stok1c"
        Me.stok1c.Size = New System.Drawing.Size(3, 73)
        Me.stok1c.TabIndex = 1501
        Me.stok1c.Visible = False
        '
        'spl1
        '
        Me.spl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spl1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl1.ForeColor = System.Drawing.Color.Blue
        Me.spl1.Location = New System.Drawing.Point(361, 290)
        Me.spl1.Name = "spl1"
        Me.spl1.Size = New System.Drawing.Size(36, 40)
        Me.spl1.TabIndex = 1500
        Me.spl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.spl1.Visible = False
        '
        'stok4b
        '
        Me.stok4b.BackColor = System.Drawing.Color.Black
        Me.stok4b.Location = New System.Drawing.Point(342, 311)
        Me.stok4b.Name = "stok4b"
        Me.stok4b.Size = New System.Drawing.Size(18, 3)
        Me.stok4b.TabIndex = 1499
        Me.stok4b.Visible = False
        '
        'stok2b
        '
        Me.stok2b.BackColor = System.Drawing.Color.Black
        Me.stok2b.Location = New System.Drawing.Point(142, 311)
        Me.stok2b.Name = "stok2b"
        Me.stok2b.Size = New System.Drawing.Size(150, 3)
        Me.stok2b.TabIndex = 1498
        Me.stok2b.Visible = False
        '
        'stok3b
        '
        Me.stok3b.BackColor = System.Drawing.Color.Black
        Me.stok3b.Location = New System.Drawing.Point(341, 278)
        Me.stok3b.Name = "stok3b"
        Me.stok3b.Size = New System.Drawing.Size(3, 36)
        Me.stok3b.TabIndex = 1497
        Me.stok3b.Visible = False
        '
        'stok1b
        '
        Me.stok1b.BackColor = System.Drawing.Color.Black
        Me.stok1b.Location = New System.Drawing.Point(290, 278)
        Me.stok1b.Name = "stok1b"
        Me.stok1b.Size = New System.Drawing.Size(3, 36)
        Me.stok1b.TabIndex = 1496
        Me.stok1b.Visible = False
        '
        'spl2
        '
        Me.spl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spl2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2.ForeColor = System.Drawing.Color.Blue
        Me.spl2.Location = New System.Drawing.Point(111, 381)
        Me.spl2.Name = "spl2"
        Me.spl2.Size = New System.Drawing.Size(32, 40)
        Me.spl2.TabIndex = 1459
        Me.spl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.spl2.Visible = False
        '
        'is1
        '
        Me.is1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Blue
        Me.is1.Location = New System.Drawing.Point(490, 236)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(48, 48)
        Me.is1.TabIndex = 1386
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.Visible = False
        '
        'Panel1b3
        '
        Me.Panel1b3.BackColor = System.Drawing.Color.Blue
        Me.Panel1b3.Controls.Add(Me.som2b)
        Me.Panel1b3.Controls.Add(Me.som2a)
        Me.Panel1b3.Controls.Add(Me.Panel2)
        Me.Panel1b3.Location = New System.Drawing.Point(89, 429)
        Me.Panel1b3.Name = "Panel1b3"
        Me.Panel1b3.Size = New System.Drawing.Size(54, 40)
        Me.Panel1b3.TabIndex = 7
        '
        'som2b
        '
        Me.som2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2b.ForeColor = System.Drawing.Color.Blue
        Me.som2b.Location = New System.Drawing.Point(26, 2)
        Me.som2b.Name = "som2b"
        Me.som2b.Size = New System.Drawing.Size(26, 36)
        Me.som2b.TabIndex = 1450
        Me.som2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som2a
        '
        Me.som2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2a.ForeColor = System.Drawing.Color.Red
        Me.som2a.Location = New System.Drawing.Point(2, 2)
        Me.som2a.Name = "som2a"
        Me.som2a.Size = New System.Drawing.Size(36, 36)
        Me.som2a.TabIndex = 1449
        Me.som2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(0, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(353, 116)
        Me.Panel2.TabIndex = 4552
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(1, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 114)
        Me.Label1.TabIndex = 2107
        Me.Label1.Text = "VOOR-   BEELD     86 - 39 = 47"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
