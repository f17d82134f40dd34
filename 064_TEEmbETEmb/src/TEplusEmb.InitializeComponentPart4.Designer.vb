Partial Class TEplusEmb
    Inherits System.Windows.Forms.Form

    'NOTE: de volgende procedure is vereist voor de Windows Form-ontwerper
    'Je kunt deze procedure wijzigen met de Windows Form-ontwerper. 
    'Gebruik niet de code-editor om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lb2a
        '
        Me.lb2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(264, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(260, 104)
        Me.lb2a.TabIndex = 2406
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(260, 104)
        Me.lb1a.TabIndex = 2405
        Me.lb1a.Text = "10 + ?   =    20"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(814, 477)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(160, 50)
        Me.lb16.TabIndex = 2362
        Me.lb16.Text = "16"
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info
        '
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.ForeColor = System.Drawing.Color.Blue
        Me.info.Location = New System.Drawing.Point(655, 2)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(319, 132)
        Me.info.TabIndex = 2361
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(655, 428)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(160, 50)
        Me.lb7.TabIndex = 2360
        Me.lb7.Text = "7"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(814, 379)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(160, 50)
        Me.lb14.TabIndex = 2359
        Me.lb14.Text = "14"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(655, 379)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(160, 50)
        Me.lb6.TabIndex = 2358
        Me.lb6.Text = "6"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(655, 477)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(160, 50)
        Me.lb8.TabIndex = 2357
        Me.lb8.Text = "8"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(814, 134)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(160, 50)
        Me.lb9.TabIndex = 2356
        Me.lb9.Text = "9"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(814, 428)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(160, 50)
        Me.lb15.TabIndex = 2355
        Me.lb15.Text = "15"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(655, 183)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(160, 50)
        Me.lb2.TabIndex = 2354
        Me.lb2.Text = "2"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(814, 183)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(160, 50)
        Me.lb10.TabIndex = 2353
        Me.lb10.Text = "10"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(814, 232)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(160, 50)
        Me.lb11.TabIndex = 2352
        Me.lb11.Text = "11"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(655, 232)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(160, 50)
        Me.lb3.TabIndex = 2351
        Me.lb3.Text = "3"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(655, 281)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(160, 50)
        Me.lb4.TabIndex = 2350
        Me.lb4.Text = "4"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(655, 330)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(160, 50)
        Me.lb5.TabIndex = 2349
        Me.lb5.Text = "5"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(814, 281)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(160, 50)
        Me.lb12.TabIndex = 2348
        Me.lb12.Text = "12"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(814, 330)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(160, 50)
        Me.lb13.TabIndex = 2347
        Me.lb13.Text = "13"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(655, 134)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(160, 50)
        Me.lb1.TabIndex = 2346
        Me.lb1.Text = "1"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel01a)
        Me.Panel1.Controls.Add(Me.Panel01b)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(870, 529)
        Me.Panel1.TabIndex = 5163
        Me.Panel1.Visible = False
        '
        'Panel01a
        '
        Me.Panel01a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01a.Controls.Add(Me.Panel1a2)
        Me.Panel01a.Controls.Add(Me.stok2a)
        Me.Panel01a.Controls.Add(Me.stok1a)
        Me.Panel01a.Controls.Add(Me.Panel1b)
        Me.Panel01a.Controls.Add(Me.Panel1c)
        Me.Panel01a.Controls.Add(Me.raam2)
        Me.Panel01a.Controls.Add(Me.raam3)
        Me.Panel01a.Controls.Add(Me.raam1)
        Me.Panel01a.Controls.Add(Me.raam4)
        Me.Panel01a.Controls.Add(Me.streep2)
        Me.Panel01a.Controls.Add(Me.streep1)
        Me.Panel01a.Controls.Add(Me.en4)
        Me.Panel01a.Controls.Add(Me.en3)
        Me.Panel01a.Controls.Add(Me.vb1a)
        Me.Panel01a.Controls.Add(Me.vb1b)
        Me.Panel01a.Controls.Add(Me.raadx)
        Me.Panel01a.Controls.Add(Me.stok2c)
        Me.Panel01a.Controls.Add(Me.stok1c)
        Me.Panel01a.Controls.Add(Me.een5)
        Me.Panel01a.Controls.Add(Me.stok4b)
        Me.Panel01a.Controls.Add(Me.stok2b)
        Me.Panel01a.Controls.Add(Me.stok3b)
        Me.Panel01a.Controls.Add(Me.stok1b)
        Me.Panel01a.Controls.Add(Me.Panel1b3)
        Me.Panel01a.Controls.Add(Me.Panel1b2)
        Me.Panel01a.Controls.Add(Me.Label10)
        Me.Panel01a.Controls.Add(Me.een3)
        Me.Panel01a.Controls.Add(Me.een4)
        Me.Panel01a.Controls.Add(Me.gelijk1)
        Me.Panel01a.Controls.Add(Me.en2)
        Me.Panel01a.Controls.Add(Me.Panel1b1)
        Me.Panel01a.Controls.Add(Me.Panel1a1)
        Me.Panel01a.Controls.Add(Me.goed3a)
        Me.Panel01a.Controls.Add(Me.goed1a)
        Me.Panel01a.Controls.Add(Me.goed2a)
        Me.Panel01a.Controls.Add(Me.fout1a)
        Me.Panel01a.Controls.Add(Me.en1)
        Me.Panel01a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01a.Location = New System.Drawing.Point(3, 3)
        Me.Panel01a.Name = "Panel01a"
        Me.Panel01a.Size = New System.Drawing.Size(864, 523)
        Me.Panel01a.TabIndex = 4368
        Me.Panel01a.Visible = False
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.een2)
        Me.Panel1a2.Location = New System.Drawing.Point(332, 273)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(35, 46)
        Me.Panel1a2.TabIndex = 4414
        Me.Panel1a2.Visible = False
        '
        'een2
        '
        Me.een2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een2.Cursor = System.Windows.Forms.Cursors.No
        Me.een2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een2.ForeColor = System.Drawing.Color.Blue
        Me.een2.Location = New System.Drawing.Point(1, 1)
        Me.een2.Name = "een2"
        Me.een2.Size = New System.Drawing.Size(33, 44)
        Me.een2.TabIndex = 1426
        Me.een2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stok2a
        '
        Me.stok2a.BackColor = System.Drawing.Color.Black
        Me.stok2a.Location = New System.Drawing.Point(349, 246)
        Me.stok2a.Name = "stok2a"
        Me.stok2a.Size = New System.Drawing.Size(3, 28)
        Me.stok2a.TabIndex = 4413
        Me.stok2a.Visible = False
        '
        'stok1a
        '
        Me.stok1a.BackColor = System.Drawing.Color.Black
        Me.stok1a.Location = New System.Drawing.Point(142, 245)
        Me.stok1a.Name = "stok1a"
        Me.stok1a.Size = New System.Drawing.Size(3, 28)
        Me.stok1a.TabIndex = 4412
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
        Me.Panel1b.Location = New System.Drawing.Point(276, 46)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(160, 200)
        Me.Panel1b.TabIndex = 4411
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
        'Panel1c
        '
        Me.Panel1c.AutoScroll = True
        Me.Panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1c.Controls.Add(Me.tien1a)
        Me.Panel1c.Controls.Add(Me.een2a)
        Me.Panel1c.Controls.Add(Me.een10a)
        Me.Panel1c.Controls.Add(Me.een8a)
        Me.Panel1c.Controls.Add(Me.een9a)
        Me.Panel1c.Controls.Add(Me.een7a)
        Me.Panel1c.Controls.Add(Me.een5a)
        Me.Panel1c.Controls.Add(Me.een6a)
        Me.Panel1c.Controls.Add(Me.een3a)
        Me.Panel1c.Controls.Add(Me.een4a)
        Me.Panel1c.Controls.Add(Me.tien2a)
        Me.Panel1c.Controls.Add(Me.een1a)
        Me.Panel1c.Controls.Add(Me.tien3a)
        Me.Panel1c.Controls.Add(Me.tien9a)
        Me.Panel1c.Controls.Add(Me.tien8a)
        Me.Panel1c.Controls.Add(Me.tien6a)
        Me.Panel1c.Controls.Add(Me.tien7a)
        Me.Panel1c.Controls.Add(Me.tien5a)
        Me.Panel1c.Controls.Add(Me.tien4a)
        Me.Panel1c.Controls.Add(Me.tien10a)
        Me.Panel1c.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1c.Location = New System.Drawing.Point(61, 46)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(160, 200)
        Me.Panel1c.TabIndex = 4410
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
        'raam2
        '
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(98, 265)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(700, 4)
        Me.raam2.TabIndex = 4409
        Me.raam2.Visible = False
        '
        'raam3
        '
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(794, 265)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 64)
        Me.raam3.TabIndex = 4408
        Me.raam3.Visible = False
        '
        'raam1
        '
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(98, 265)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 62)
        Me.raam1.TabIndex = 4407
        Me.raam1.Visible = False
        '
        'raam4
        '
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(98, 325)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(700, 4)
        Me.raam4.TabIndex = 4406
        Me.raam4.Visible = False
        '
        'streep2
        '
        Me.streep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep2.Location = New System.Drawing.Point(105, 466)
        Me.streep2.Name = "streep2"
        Me.streep2.Size = New System.Drawing.Size(58, 3)
        Me.streep2.TabIndex = 4368
        Me.streep2.Visible = False
        '
        'streep1
        '
        Me.streep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep1.Location = New System.Drawing.Point(105, 376)
        Me.streep1.Name = "streep1"
        Me.streep1.Size = New System.Drawing.Size(58, 3)
        Me.streep1.TabIndex = 4367
        Me.streep1.Visible = False
        '
        'en4
        '
        Me.en4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en4.ForeColor = System.Drawing.Color.Blue
        Me.en4.Location = New System.Drawing.Point(100, 420)
        Me.en4.Name = "en4"
        Me.en4.Size = New System.Drawing.Size(28, 46)
        Me.en4.TabIndex = 4366
        Me.en4.Text = "+"
        Me.en4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.en4.Visible = False
        '
        'en3
        '
        Me.en3.Cursor = System.Windows.Forms.Cursors.No
        Me.en3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en3.ForeColor = System.Drawing.Color.Blue
        Me.en3.Location = New System.Drawing.Point(100, 331)
        Me.en3.Name = "en3"
        Me.en3.Size = New System.Drawing.Size(28, 42)
        Me.en3.TabIndex = 4365
        Me.en3.Text = "+"
        Me.en3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en3.Visible = False
        '
        'vb1a
        '
        Me.vb1a.BackColor = System.Drawing.Color.Fuchsia
        Me.vb1a.Controls.Add(Me.Label3)
        Me.vb1a.Controls.Add(Me.Label4)
        Me.vb1a.Controls.Add(Me.Label5)
        Me.vb1a.Location = New System.Drawing.Point(600, 365)
        Me.vb1a.Name = "vb1a"
        Me.vb1a.Size = New System.Drawing.Size(198, 134)
        Me.vb1a.TabIndex = 4364
        Me.vb1a.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Navy
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 35)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "  8  +  2    =    10"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(2, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 35)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "10  +  5    =    15"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Navy
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 60)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "  VOORBEELD :   8  +  7    =    15"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb1b
        '
        Me.vb1b.BackColor = System.Drawing.Color.Magenta
        Me.vb1b.Controls.Add(Me.raad3x)
        Me.vb1b.Controls.Add(Me.raad4x)
        Me.vb1b.Controls.Add(Me.raad1x)
        Me.vb1b.Location = New System.Drawing.Point(600, 365)
        Me.vb1b.Name = "vb1b"
        Me.vb1b.Size = New System.Drawing.Size(198, 136)
        Me.vb1b.TabIndex = 4363
        Me.vb1b.Visible = False
        '
        'raad3x
        '
        Me.raad3x.BackColor = System.Drawing.Color.Navy
        Me.raad3x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3x.ForeColor = System.Drawing.Color.White
        Me.raad3x.Location = New System.Drawing.Point(2, 64)
        Me.raad3x.Name = "raad3x"
        Me.raad3x.Size = New System.Drawing.Size(194, 35)
        Me.raad3x.TabIndex = 3
        Me.raad3x.Text = "38  +  2    =    40"
        Me.raad3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad4x
        '
        Me.raad4x.BackColor = System.Drawing.Color.Navy
        Me.raad4x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4x.ForeColor = System.Drawing.Color.White
        Me.raad4x.Location = New System.Drawing.Point(2, 99)
        Me.raad4x.Name = "raad4x"
        Me.raad4x.Size = New System.Drawing.Size(194, 35)
        Me.raad4x.TabIndex = 2
        Me.raad4x.Text = "40  +  5    =    45"
        Me.raad4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1x
        '
        Me.raad1x.BackColor = System.Drawing.Color.Navy
        Me.raad1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1x.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1x.Location = New System.Drawing.Point(2, 2)
        Me.raad1x.Name = "raad1x"
        Me.raad1x.Size = New System.Drawing.Size(194, 60)
        Me.raad1x.TabIndex = 1
        Me.raad1x.Text = "VOORBEELD :  38  +  7    =    45"
        Me.raad1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raadx
        '
        Me.raadx.BackColor = System.Drawing.SystemColors.HotTrack
        Me.raadx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raadx.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raadx.ForeColor = System.Drawing.Color.White
        Me.raadx.Location = New System.Drawing.Point(607, 341)
        Me.raadx.Name = "raadx"
        Me.raadx.Size = New System.Drawing.Size(189, 162)
        Me.raadx.TabIndex = 4362
        Me.raadx.Text = "Zie je dat de  10  eenheden omgewisseld zijn voor  1  tiental ?"
        Me.raadx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raadx.Visible = False
        '
        'stok2c
        '
        Me.stok2c.BackColor = System.Drawing.Color.Black
        Me.stok2c.Location = New System.Drawing.Point(161, 444)
        Me.stok2c.Name = "stok2c"
        Me.stok2c.Size = New System.Drawing.Size(281, 3)
        Me.stok2c.TabIndex = 1553
        Me.stok2c.Visible = False
        '
        'stok1c
        '
        Me.stok1c.BackColor = System.Drawing.Color.Black
        Me.stok1c.Location = New System.Drawing.Point(440, 373)
        Me.stok1c.Name = "stok1c"
        Me.stok1c.Size = New System.Drawing.Size(3, 74)
        Me.stok1c.TabIndex = 1552
        Me.stok1c.Visible = False
        '
        'een5
        '
        Me.een5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.een5.Cursor = System.Windows.Forms.Cursors.No
        Me.een5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een5.ForeColor = System.Drawing.Color.Blue
        Me.een5.Location = New System.Drawing.Point(425, 334)
        Me.een5.Name = "een5"
        Me.een5.Size = New System.Drawing.Size(32, 40)
        Me.een5.TabIndex = 1551
        Me.een5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een5.Visible = False
        '
        'stok4b
        '
        Me.stok4b.BackColor = System.Drawing.Color.Black
        Me.stok4b.Location = New System.Drawing.Point(365, 354)
        Me.stok4b.Name = "stok4b"
        Me.stok4b.Size = New System.Drawing.Size(60, 3)
        Me.stok4b.TabIndex = 1550
        Me.stok4b.Visible = False
        '
        'stok2b
        '
        Me.stok2b.BackColor = System.Drawing.Color.Black
        Me.stok2b.Location = New System.Drawing.Point(162, 354)
        Me.stok2b.Name = "stok2b"
        Me.stok2b.Size = New System.Drawing.Size(172, 3)
        Me.stok2b.TabIndex = 1549
        Me.stok2b.Visible = False
        '
        'stok3b
        '
        Me.stok3b.BackColor = System.Drawing.Color.Black
        Me.stok3b.Location = New System.Drawing.Point(364, 318)
        Me.stok3b.Name = "stok3b"
        Me.stok3b.Size = New System.Drawing.Size(3, 38)
        Me.stok3b.TabIndex = 1548
        Me.stok3b.Visible = False
        '
        'stok1b
        '
        Me.stok1b.BackColor = System.Drawing.Color.Black
        Me.stok1b.Location = New System.Drawing.Point(332, 318)
        Me.stok1b.Name = "stok1b"
        Me.stok1b.Size = New System.Drawing.Size(3, 38)
        Me.stok1b.TabIndex = 1547
        Me.stok1b.Visible = False
        '
        'Panel1b3
        '
        Me.Panel1b3.BackColor = System.Drawing.Color.Blue
        Me.Panel1b3.Controls.Add(Me.een3x)
        Me.Panel1b3.Controls.Add(Me.tien3)
        Me.Panel1b3.Location = New System.Drawing.Point(106, 470)
        Me.Panel1b3.Name = "Panel1b3"
        Me.Panel1b3.Size = New System.Drawing.Size(56, 40)
        Me.Panel1b3.TabIndex = 1541
        Me.Panel1b3.Visible = False
        '
        'een3x
        '
        Me.een3x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.een3x.Cursor = System.Windows.Forms.Cursors.No
        Me.een3x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een3x.ForeColor = System.Drawing.Color.Blue
        Me.een3x.Location = New System.Drawing.Point(26, 2)
        Me.een3x.Name = "een3x"
        Me.een3x.Size = New System.Drawing.Size(28, 36)
        Me.een3x.TabIndex = 1450
        Me.een3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien3
        '
        Me.tien3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tien3.Cursor = System.Windows.Forms.Cursors.No
        Me.tien3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien3.ForeColor = System.Drawing.Color.Red
        Me.tien3.Location = New System.Drawing.Point(2, 2)
        Me.tien3.Name = "tien3"
        Me.tien3.Size = New System.Drawing.Size(36, 36)
        Me.tien3.TabIndex = 1449
        Me.tien3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b2
        '
        Me.Panel1b2.BackColor = System.Drawing.Color.Blue
        Me.Panel1b2.Controls.Add(Me.een2x)
        Me.Panel1b2.Controls.Add(Me.tien2)
        Me.Panel1b2.Location = New System.Drawing.Point(106, 380)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(56, 40)
        Me.Panel1b2.TabIndex = 1540
        '
        'een2x
        '
        Me.een2x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.een2x.Cursor = System.Windows.Forms.Cursors.No
        Me.een2x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een2x.ForeColor = System.Drawing.Color.Blue
        Me.een2x.Location = New System.Drawing.Point(26, 2)
        Me.een2x.Name = "een2x"
        Me.een2x.Size = New System.Drawing.Size(28, 36)
        Me.een2x.TabIndex = 1438
        Me.een2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien2
        '
        Me.tien2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tien2.Cursor = System.Windows.Forms.Cursors.No
        Me.tien2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien2.ForeColor = System.Drawing.Color.Red
        Me.tien2.Location = New System.Drawing.Point(2, 2)
        Me.tien2.Name = "tien2"
        Me.tien2.Size = New System.Drawing.Size(36, 36)
        Me.tien2.TabIndex = 1437
        Me.tien2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(1, -38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 36)
        Me.Label10.TabIndex = 1533
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'een3
        '
        Me.een3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.een3.Cursor = System.Windows.Forms.Cursors.No
        Me.een3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
