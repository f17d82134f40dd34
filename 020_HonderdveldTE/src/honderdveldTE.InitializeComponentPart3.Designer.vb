Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveldTE))
        '
        'lb18
        '
        Me.lb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Red
        Me.lb18.Location = New System.Drawing.Point(349, 57)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(44, 44)
        Me.lb18.TabIndex = 561
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Red
        Me.lb17.Location = New System.Drawing.Point(301, 57)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(44, 44)
        Me.lb17.TabIndex = 560
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(254, 57)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(44, 44)
        Me.lb16.TabIndex = 559
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(198, 57)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(44, 44)
        Me.lb15.TabIndex = 558
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(150, 57)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(44, 44)
        Me.lb14.TabIndex = 557
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(102, 57)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(44, 44)
        Me.lb13.TabIndex = 556
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(54, 57)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(44, 44)
        Me.lb12.TabIndex = 555
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(6, 57)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(44, 44)
        Me.lb11.TabIndex = 554
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(445, 10)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(44, 44)
        Me.lb10.TabIndex = 553
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(397, 10)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(44, 44)
        Me.lb9.TabIndex = 552
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(349, 10)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(44, 44)
        Me.lb8.TabIndex = 551
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(301, 10)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(44, 44)
        Me.lb7.TabIndex = 550
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(254, 10)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(44, 44)
        Me.lb6.TabIndex = 549
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(198, 10)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(44, 44)
        Me.lb5.TabIndex = 548
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(150, 10)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(44, 44)
        Me.lb4.TabIndex = 547
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(102, 10)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(44, 44)
        Me.lb3.TabIndex = 546
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(54, 10)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(44, 44)
        Me.lb2.TabIndex = 545
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(6, 10)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(44, 44)
        Me.lb1.TabIndex = 544
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.SandyBrown
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(519, 110)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(443, 41)
        Me.raad2.TabIndex = 1363
        Me.raad2.Text = "Klik op  HULP  en probeer opnieuw."
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Red
        Me.raad1.Location = New System.Drawing.Point(519, 70)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(443, 41)
        Me.raad1.TabIndex = 1361
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a3
        '
        Me.Panel1a3.BackColor = System.Drawing.Color.Navy
        Me.Panel1a3.Controls.Add(Me.Som2)
        Me.Panel1a3.Controls.Add(Me.Som1)
        Me.Panel1a3.Location = New System.Drawing.Point(704, 450)
        Me.Panel1a3.Name = "Panel1a3"
        Me.Panel1a3.Size = New System.Drawing.Size(70, 50)
        Me.Panel1a3.TabIndex = 1359
        '
        'Som2
        '
        Me.Som2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Som2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Som2.ForeColor = System.Drawing.Color.Blue
        Me.Som2.Location = New System.Drawing.Point(38, 2)
        Me.Som2.Name = "Som2"
        Me.Som2.Size = New System.Drawing.Size(30, 46)
        Me.Som2.TabIndex = 623
        Me.Som2.Text = "88"
        Me.Som2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Som1
        '
        Me.Som1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Som1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Som1.ForeColor = System.Drawing.Color.Red
        Me.Som1.Location = New System.Drawing.Point(2, 2)
        Me.Som1.Name = "Som1"
        Me.Som1.Size = New System.Drawing.Size(40, 46)
        Me.Som1.TabIndex = 622
        Me.Som1.Text = "88"
        Me.Som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a4
        '
        Me.Panel1a4.BackColor = System.Drawing.Color.Navy
        Me.Panel1a4.Controls.Add(Me.Getal3)
        Me.Panel1a4.Controls.Add(Me.Getal2)
        Me.Panel1a4.Controls.Add(Me.Getal1)
        Me.Panel1a4.Location = New System.Drawing.Point(606, 519)
        Me.Panel1a4.Name = "Panel1a4"
        Me.Panel1a4.Size = New System.Drawing.Size(270, 50)
        Me.Panel1a4.TabIndex = 1358
        '
        'Getal3
        '
        Me.Getal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Getal3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Getal3.ForeColor = System.Drawing.Color.Red
        Me.Getal3.Location = New System.Drawing.Point(123, 2)
        Me.Getal3.Name = "Getal3"
        Me.Getal3.Size = New System.Drawing.Size(145, 46)
        Me.Getal3.TabIndex = 759
        Me.Getal3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Getal2
        '
        Me.Getal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Getal2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Getal2.ForeColor = System.Drawing.Color.Black
        Me.Getal2.Location = New System.Drawing.Point(91, 2)
        Me.Getal2.Name = "Getal2"
        Me.Getal2.Size = New System.Drawing.Size(40, 46)
        Me.Getal2.TabIndex = 758
        Me.Getal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Getal1
        '
        Me.Getal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Getal1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Getal1.ForeColor = System.Drawing.Color.Blue
        Me.Getal1.Location = New System.Drawing.Point(2, 2)
        Me.Getal1.Name = "Getal1"
        Me.Getal1.Size = New System.Drawing.Size(95, 46)
        Me.Getal1.TabIndex = 757
        Me.Getal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pic0
        '
        Me.pic0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pic0.Image = CType(resources.GetObject("pic0.Image"), System.Drawing.Image)
        Me.pic0.Location = New System.Drawing.Point(707, 260)
        Me.pic0.Name = "pic0"
        Me.pic0.Size = New System.Drawing.Size(64, 64)
        Me.pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic0.TabIndex = 1357
        Me.pic0.TabStop = False
        Me.pic0.Visible = False
        '
        'goed2
        '
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(707, 260)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 1356
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(707, 260)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 1355
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'btHulp
        '
        Me.btHulp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btHulp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHulp.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHulp.ForeColor = System.Drawing.Color.Red
        Me.btHulp.Location = New System.Drawing.Point(695, 171)
        Me.btHulp.Name = "btHulp"
        Me.btHulp.Size = New System.Drawing.Size(90, 39)
        Me.btHulp.TabIndex = 935
        Me.btHulp.Text = "Hulp"
        Me.btHulp.UseVisualStyleBackColor = False
        Me.btHulp.Visible = False
        '
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(695, 176)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(90, 50)
        Me.btOef.TabIndex = 934
        Me.btOef.Text = "Volgende oefening"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'lbInfo
        '
        Me.lbInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbInfo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo.Location = New System.Drawing.Point(609, 363)
        Me.lbInfo.Name = "lbInfo"
        Me.lbInfo.Size = New System.Drawing.Size(260, 70)
        Me.lbInfo.TabIndex = 932
        Me.lbInfo.Text = "1 meer dan 35"
        Me.lbInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(519, 70)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(441, 80)
        Me.raad0.TabIndex = 931
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.Moccasin
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(716, 275)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(45, 45)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 927
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Blue
        Me.Panel1a2.Controls.Add(Me.KlikX)
        Me.Panel1a2.Controls.Add(Me.Klik8)
        Me.Panel1a2.Controls.Add(Me.Klik1)
        Me.Panel1a2.Controls.Add(Me.Klik2)
        Me.Panel1a2.Controls.Add(Me.Klik0)
        Me.Panel1a2.Controls.Add(Me.Klik3)
        Me.Panel1a2.Controls.Add(Me.Klik9)
        Me.Panel1a2.Controls.Add(Me.Klik4)
        Me.Panel1a2.Controls.Add(Me.Klik5)
        Me.Panel1a2.Controls.Add(Me.Klik7)
        Me.Panel1a2.Controls.Add(Me.Klik6)
        Me.Panel1a2.Location = New System.Drawing.Point(894, 167)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(65, 404)
        Me.Panel1a2.TabIndex = 4
        '
        'KlikX
        '
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(61, 400)
        Me.KlikX.TabIndex = 3700
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 322)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 40)
        Me.Klik8.TabIndex = 3697
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1
        '
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(2, 42)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 40)
        Me.Klik1.TabIndex = 3690
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 82)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 40)
        Me.Klik2.TabIndex = 3691
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0
        '
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 40)
        Me.Klik0.TabIndex = 3699
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3
        '
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 122)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 40)
        Me.Klik3.TabIndex = 3692
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 362)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 40)
        Me.Klik9.TabIndex = 3698
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4
        '
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 162)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 40)
        Me.Klik4.TabIndex = 3693
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5
        '
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 202)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 40)
        Me.Klik5.TabIndex = 3694
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 282)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 40)
        Me.Klik7.TabIndex = 3696
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6
        '
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 242)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 40)
        Me.Klik6.TabIndex = 3695
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Blue
        Me.Panel1a1.Controls.Add(Me.KlikY)
        Me.Panel1a1.Controls.Add(Me.KlikT8)
        Me.Panel1a1.Controls.Add(Me.KlikT1)
        Me.Panel1a1.Controls.Add(Me.KlikT2)
        Me.Panel1a1.Controls.Add(Me.KlikT0)
        Me.Panel1a1.Controls.Add(Me.KlikT3)
        Me.Panel1a1.Controls.Add(Me.KlikT9)
        Me.Panel1a1.Controls.Add(Me.KlikT4)
        Me.Panel1a1.Controls.Add(Me.KlikT5)
        Me.Panel1a1.Controls.Add(Me.KlikT7)
        Me.Panel1a1.Controls.Add(Me.KlikT6)
        Me.Panel1a1.Location = New System.Drawing.Point(519, 167)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(65, 404)
        Me.Panel1a1.TabIndex = 3
        '
        'KlikY
        '
        Me.KlikY.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikY.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikY.ForeColor = System.Drawing.Color.White
        Me.KlikY.Location = New System.Drawing.Point(2, 2)
        Me.KlikY.Name = "KlikY"
        Me.KlikY.Size = New System.Drawing.Size(61, 400)
        Me.KlikY.TabIndex = 3701
        Me.KlikY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT8
        '
        Me.KlikT8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT8.ForeColor = System.Drawing.Color.White
        Me.KlikT8.Location = New System.Drawing.Point(2, 322)
        Me.KlikT8.Name = "KlikT8"
        Me.KlikT8.Size = New System.Drawing.Size(61, 40)
        Me.KlikT8.TabIndex = 3698
        Me.KlikT8.Text = "8"
        Me.KlikT8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT1
        '
        Me.KlikT1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT1.ForeColor = System.Drawing.Color.White
        Me.KlikT1.Location = New System.Drawing.Point(2, 42)
        Me.KlikT1.Name = "KlikT1"
        Me.KlikT1.Size = New System.Drawing.Size(61, 40)
        Me.KlikT1.TabIndex = 3691
        Me.KlikT1.Text = "1"
        Me.KlikT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT2
        '
        Me.KlikT2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT2.ForeColor = System.Drawing.Color.White
        Me.KlikT2.Location = New System.Drawing.Point(2, 82)
        Me.KlikT2.Name = "KlikT2"
        Me.KlikT2.Size = New System.Drawing.Size(61, 40)
        Me.KlikT2.TabIndex = 3692
        Me.KlikT2.Text = "2"
        Me.KlikT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT0
        '
        Me.KlikT0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT0.ForeColor = System.Drawing.Color.White
        Me.KlikT0.Location = New System.Drawing.Point(2, 2)
        Me.KlikT0.Name = "KlikT0"
        Me.KlikT0.Size = New System.Drawing.Size(61, 40)
        Me.KlikT0.TabIndex = 3700
        Me.KlikT0.Text = "0"
        Me.KlikT0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT3
        '
        Me.KlikT3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT3.ForeColor = System.Drawing.Color.White
        Me.KlikT3.Location = New System.Drawing.Point(2, 122)
        Me.KlikT3.Name = "KlikT3"
        Me.KlikT3.Size = New System.Drawing.Size(61, 40)
        Me.KlikT3.TabIndex = 3693
        Me.KlikT3.Text = "3"
        Me.KlikT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT9
        '
        Me.KlikT9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT9.ForeColor = System.Drawing.Color.White
        Me.KlikT9.Location = New System.Drawing.Point(2, 362)
        Me.KlikT9.Name = "KlikT9"
        Me.KlikT9.Size = New System.Drawing.Size(61, 40)
        Me.KlikT9.TabIndex = 3699
        Me.KlikT9.Text = "9"
        Me.KlikT9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT4
        '
        Me.KlikT4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT4.ForeColor = System.Drawing.Color.White
        Me.KlikT4.Location = New System.Drawing.Point(2, 162)
        Me.KlikT4.Name = "KlikT4"
        Me.KlikT4.Size = New System.Drawing.Size(61, 40)
        Me.KlikT4.TabIndex = 3694
        Me.KlikT4.Text = "4"
        Me.KlikT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT5
        '
        Me.KlikT5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT5.ForeColor = System.Drawing.Color.White
        Me.KlikT5.Location = New System.Drawing.Point(2, 202)
        Me.KlikT5.Name = "KlikT5"
        Me.KlikT5.Size = New System.Drawing.Size(61, 40)
        Me.KlikT5.TabIndex = 3695
        Me.KlikT5.Text = "5"
        Me.KlikT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT7
        '
        Me.KlikT7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT7.ForeColor = System.Drawing.Color.White
        Me.KlikT7.Location = New System.Drawing.Point(2, 282)
        Me.KlikT7.Name = "KlikT7"
        Me.KlikT7.Size = New System.Drawing.Size(61, 40)
        Me.KlikT7.TabIndex = 3697
        Me.KlikT7.Text = "7"
        Me.KlikT7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KlikT6
        '
        Me.KlikT6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.KlikT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikT6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KlikT6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikT6.ForeColor = System.Drawing.Color.White
        Me.KlikT6.Location = New System.Drawing.Point(2, 242)
        Me.KlikT6.Name = "KlikT6"
        Me.KlikT6.Size = New System.Drawing.Size(61, 40)
        Me.KlikT6.TabIndex = 3696
        Me.KlikT6.Text = "6"
        Me.KlikT6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1a.Controls.Add(Me.vraagteken)
        Me.Panel1a.Controls.Add(Me.lb200)
        Me.Panel1a.Controls.Add(Me.lb199)
        Me.Panel1a.Controls.Add(Me.lb198)
        Me.Panel1a.Controls.Add(Me.lb197)
        Me.Panel1a.Controls.Add(Me.lb196)
        Me.Panel1a.Controls.Add(Me.lb195)
        Me.Panel1a.Controls.Add(Me.lb194)
        Me.Panel1a.Controls.Add(Me.lb193)
        Me.Panel1a.Controls.Add(Me.lb192)
        Me.Panel1a.Controls.Add(Me.lb191)
        Me.Panel1a.Controls.Add(Me.lb190)
        Me.Panel1a.Controls.Add(Me.lb189)
        Me.Panel1a.Controls.Add(Me.lb188)
        Me.Panel1a.Controls.Add(Me.lb187)
        Me.Panel1a.Controls.Add(Me.lb186)
        Me.Panel1a.Controls.Add(Me.lb185)
        Me.Panel1a.Controls.Add(Me.lb184)
        Me.Panel1a.Controls.Add(Me.lb183)
        Me.Panel1a.Controls.Add(Me.lb182)
        Me.Panel1a.Controls.Add(Me.lb181)
        Me.Panel1a.Controls.Add(Me.lb180)
        Me.Panel1a.Controls.Add(Me.lb179)
        Me.Panel1a.Controls.Add(Me.lb178)
        Me.Panel1a.Controls.Add(Me.lb177)
        Me.Panel1a.Controls.Add(Me.lb176)
        Me.Panel1a.Controls.Add(Me.lb175)
        Me.Panel1a.Controls.Add(Me.lb174)
        Me.Panel1a.Controls.Add(Me.lb173)
        Me.Panel1a.Controls.Add(Me.lb172)
        Me.Panel1a.Controls.Add(Me.lb171)
        Me.Panel1a.Controls.Add(Me.lb170)
        Me.Panel1a.Controls.Add(Me.lb169)
        Me.Panel1a.Controls.Add(Me.lb168)
        Me.Panel1a.Controls.Add(Me.lb167)
        Me.Panel1a.Controls.Add(Me.lb166)
        Me.Panel1a.Controls.Add(Me.lb165)
        Me.Panel1a.Controls.Add(Me.lb164)
        Me.Panel1a.Controls.Add(Me.lb163)
        Me.Panel1a.Controls.Add(Me.lb162)
        Me.Panel1a.Controls.Add(Me.lb161)
        Me.Panel1a.Controls.Add(Me.lb160)
        Me.Panel1a.Controls.Add(Me.lb159)
        Me.Panel1a.Controls.Add(Me.lb158)
        Me.Panel1a.Controls.Add(Me.lb157)
        Me.Panel1a.Controls.Add(Me.lb156)
        Me.Panel1a.Controls.Add(Me.lb155)
        Me.Panel1a.Controls.Add(Me.lb154)
        Me.Panel1a.Controls.Add(Me.lb153)
        Me.Panel1a.Controls.Add(Me.lb152)
        Me.Panel1a.Controls.Add(Me.lb151)
        Me.Panel1a.Controls.Add(Me.lb111)
        Me.Panel1a.Controls.Add(Me.lb150)
        Me.Panel1a.Controls.Add(Me.lb149)
        Me.Panel1a.Controls.Add(Me.lb148)
        Me.Panel1a.Controls.Add(Me.lb147)
        Me.Panel1a.Controls.Add(Me.lb146)
        Me.Panel1a.Controls.Add(Me.lb145)
        Me.Panel1a.Controls.Add(Me.lb144)
        Me.Panel1a.Controls.Add(Me.lb143)
        Me.Panel1a.Controls.Add(Me.lb142)
        Me.Panel1a.Controls.Add(Me.lb141)
        Me.Panel1a.Controls.Add(Me.lb140)
        Me.Panel1a.Controls.Add(Me.lb139)
        Me.Panel1a.Controls.Add(Me.lb138)
        Me.Panel1a.Controls.Add(Me.lb137)
        Me.Panel1a.Controls.Add(Me.lb136)
        Me.Panel1a.Controls.Add(Me.lb135)
        Me.Panel1a.Controls.Add(Me.lb134)
        Me.Panel1a.Controls.Add(Me.lb133)
        Me.Panel1a.Controls.Add(Me.lb132)
        Me.Panel1a.Controls.Add(Me.lb131)
        Me.Panel1a.Controls.Add(Me.lb130)
        Me.Panel1a.Controls.Add(Me.lb129)
        Me.Panel1a.Controls.Add(Me.lb128)
        Me.Panel1a.Controls.Add(Me.lb127)
        Me.Panel1a.Controls.Add(Me.lb126)
        Me.Panel1a.Controls.Add(Me.lb125)
        Me.Panel1a.Controls.Add(Me.lb124)
        Me.Panel1a.Controls.Add(Me.lb123)
        Me.Panel1a.Controls.Add(Me.lb122)
        Me.Panel1a.Controls.Add(Me.lb121)
        Me.Panel1a.Controls.Add(Me.lb120)
        Me.Panel1a.Controls.Add(Me.lb119)
        Me.Panel1a.Controls.Add(Me.lb118)
        Me.Panel1a.Controls.Add(Me.lb117)
        Me.Panel1a.Controls.Add(Me.lb116)
        Me.Panel1a.Controls.Add(Me.lb115)
        Me.Panel1a.Controls.Add(Me.lb114)
        Me.Panel1a.Controls.Add(Me.lb113)
        Me.Panel1a.Controls.Add(Me.lb112)
        Me.Panel1a.Controls.Add(Me.lb110)
        Me.Panel1a.Controls.Add(Me.lb109)
        Me.Panel1a.Controls.Add(Me.lb108)
        Me.Panel1a.Controls.Add(Me.lb107)
        Me.Panel1a.Controls.Add(Me.lb106)
        Me.Panel1a.Controls.Add(Me.lb105)
        Me.Panel1a.Controls.Add(Me.lb104)
        Me.Panel1a.Controls.Add(Me.lb103)
        Me.Panel1a.Controls.Add(Me.lb102)
        Me.Panel1a.Controls.Add(Me.lb101)
        Me.Panel1a.Location = New System.Drawing.Point(10, 70)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(500, 500)
        Me.Panel1a.TabIndex = 2
        '
        'vraagteken
        '
        Me.vraagteken.Image = CType(resources.GetObject("vraagteken.Image"), System.Drawing.Image)
        Me.vraagteken.Location = New System.Drawing.Point(7, 105)
        Me.vraagteken.Name = "vraagteken"
        Me.vraagteken.Size = New System.Drawing.Size(42, 42)
        Me.vraagteken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.vraagteken.TabIndex = 1453
        Me.vraagteken.TabStop = False
        Me.vraagteken.Visible = False
        '
        'lb200
        '
        Me.lb200.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb200.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb200.ForeColor = System.Drawing.Color.Red
        Me.lb200.Location = New System.Drawing.Point(445, 446)
        Me.lb200.Name = "lb200"
        Me.lb200.Size = New System.Drawing.Size(44, 44)
        Me.lb200.TabIndex = 1452
        Me.lb200.Text = "100"
        Me.lb200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb199
        '
        Me.lb199.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb199.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb199.ForeColor = System.Drawing.Color.Red
        Me.lb199.Location = New System.Drawing.Point(397, 446)
        Me.lb199.Name = "lb199"
        Me.lb199.Size = New System.Drawing.Size(44, 44)
        Me.lb199.TabIndex = 1451
        Me.lb199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb198
        '
        Me.lb198.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb198.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb198.ForeColor = System.Drawing.Color.Red
        Me.lb198.Location = New System.Drawing.Point(349, 446)
        Me.lb198.Name = "lb198"
        Me.lb198.Size = New System.Drawing.Size(44, 44)
        Me.lb198.TabIndex = 1450
        Me.lb198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb197
        '
        Me.lb197.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb197.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb197.ForeColor = System.Drawing.Color.Red
        Me.lb197.Location = New System.Drawing.Point(301, 446)
        Me.lb197.Name = "lb197"
        Me.lb197.Size = New System.Drawing.Size(44, 44)
        Me.lb197.TabIndex = 1449
        Me.lb197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb196
        '
        Me.lb196.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb196.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb196.ForeColor = System.Drawing.Color.Red
        Me.lb196.Location = New System.Drawing.Point(253, 446)
        Me.lb196.Name = "lb196"
        Me.lb196.Size = New System.Drawing.Size(44, 44)
        Me.lb196.TabIndex = 1448
        Me.lb196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb195
        '
        Me.lb195.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb195.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb195.ForeColor = System.Drawing.Color.Red
        Me.lb195.Location = New System.Drawing.Point(198, 446)
        Me.lb195.Name = "lb195"
        Me.lb195.Size = New System.Drawing.Size(44, 44)
        Me.lb195.TabIndex = 1447
        Me.lb195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb194
        '
        Me.lb194.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb194.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb194.ForeColor = System.Drawing.Color.Red
        Me.lb194.Location = New System.Drawing.Point(150, 446)
        Me.lb194.Name = "lb194"
        Me.lb194.Size = New System.Drawing.Size(44, 44)
        Me.lb194.TabIndex = 1446
        Me.lb194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb193
        '
        Me.lb193.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb193.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb193.ForeColor = System.Drawing.Color.Red
        Me.lb193.Location = New System.Drawing.Point(102, 446)
        Me.lb193.Name = "lb193"
        Me.lb193.Size = New System.Drawing.Size(44, 44)
        Me.lb193.TabIndex = 1445
        Me.lb193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb192
        '
        Me.lb192.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb192.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb192.ForeColor = System.Drawing.Color.Red
        Me.lb192.Location = New System.Drawing.Point(54, 446)
        Me.lb192.Name = "lb192"
        Me.lb192.Size = New System.Drawing.Size(44, 44)
        Me.lb192.TabIndex = 1444
        Me.lb192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb191
        '
        Me.lb191.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb191.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb191.ForeColor = System.Drawing.Color.Red
        Me.lb191.Location = New System.Drawing.Point(6, 446)
        Me.lb191.Name = "lb191"
        Me.lb191.Size = New System.Drawing.Size(44, 44)
        Me.lb191.TabIndex = 1443
        Me.lb191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb190
        '
        Me.lb190.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb190.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb190.ForeColor = System.Drawing.Color.Red
        Me.lb190.Location = New System.Drawing.Point(446, 398)
        Me.lb190.Name = "lb190"
        Me.lb190.Size = New System.Drawing.Size(44, 44)
        Me.lb190.TabIndex = 1442
        '
    End Sub

End Class
