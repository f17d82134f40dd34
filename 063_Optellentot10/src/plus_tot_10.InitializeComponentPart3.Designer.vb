Partial Class plus_tot_10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_10))
        '
        'picclown2
        '
        Me.picclown2.Name = "picclown2"
        Me.picclown2.Size = New System.Drawing.Size(55, 55)
        Me.picclown2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown2.TabIndex = 1444
        Me.picclown2.TabStop = False
        Me.picclown2.Visible = False
        '
        'picclown1
        '
        Me.picclown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown1.Image = CType(resources.GetObject("picclown1.Image"), System.Drawing.Image)
        Me.picclown1.Location = New System.Drawing.Point(171, 115)
        Me.picclown1.Name = "picclown1"
        Me.picclown1.Size = New System.Drawing.Size(55, 55)
        Me.picclown1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown1.TabIndex = 1443
        Me.picclown1.TabStop = False
        Me.picclown1.Visible = False
        '
        'picmeisje1
        '
        Me.picmeisje1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picmeisje1.Image = CType(resources.GetObject("picmeisje1.Image"), System.Drawing.Image)
        Me.picmeisje1.Location = New System.Drawing.Point(171, 115)
        Me.picmeisje1.Name = "picmeisje1"
        Me.picmeisje1.Size = New System.Drawing.Size(55, 55)
        Me.picmeisje1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picmeisje1.TabIndex = 1440
        Me.picmeisje1.TabStop = False
        Me.picmeisje1.Visible = False
        '
        'picmeisje2
        '
        Me.picmeisje2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picmeisje2.Image = CType(resources.GetObject("picmeisje2.Image"), System.Drawing.Image)
        Me.picmeisje2.Location = New System.Drawing.Point(233, 115)
        Me.picmeisje2.Name = "picmeisje2"
        Me.picmeisje2.Size = New System.Drawing.Size(55, 55)
        Me.picmeisje2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picmeisje2.TabIndex = 1439
        Me.picmeisje2.TabStop = False
        Me.picmeisje2.Visible = False
        '
        'picclown3
        '
        Me.picclown3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown3.Image = CType(resources.GetObject("picclown3.Image"), System.Drawing.Image)
        Me.picclown3.Location = New System.Drawing.Point(294, 115)
        Me.picclown3.Name = "picclown3"
        Me.picclown3.Size = New System.Drawing.Size(55, 55)
        Me.picclown3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown3.TabIndex = 1438
        Me.picclown3.TabStop = False
        Me.picclown3.Visible = False
        '
        'picclown6
        '
        Me.picclown6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown6.Image = CType(resources.GetObject("picclown6.Image"), System.Drawing.Image)
        Me.picclown6.Location = New System.Drawing.Point(460, 115)
        Me.picclown6.Name = "picclown6"
        Me.picclown6.Size = New System.Drawing.Size(55, 55)
        Me.picclown6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown6.TabIndex = 1437
        Me.picclown6.TabStop = False
        Me.picclown6.Visible = False
        '
        'picclown7
        '
        Me.picclown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown7.Image = CType(resources.GetObject("picclown7.Image"), System.Drawing.Image)
        Me.picclown7.Location = New System.Drawing.Point(520, 115)
        Me.picclown7.Name = "picclown7"
        Me.picclown7.Size = New System.Drawing.Size(55, 55)
        Me.picclown7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown7.TabIndex = 1436
        Me.picclown7.TabStop = False
        Me.picclown7.Visible = False
        '
        'pichaan1
        '
        Me.pichaan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan1.Image = CType(resources.GetObject("pichaan1.Image"), System.Drawing.Image)
        Me.pichaan1.Location = New System.Drawing.Point(171, 115)
        Me.pichaan1.Name = "pichaan1"
        Me.pichaan1.Size = New System.Drawing.Size(55, 55)
        Me.pichaan1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan1.TabIndex = 1435
        Me.pichaan1.TabStop = False
        Me.pichaan1.Visible = False
        '
        'pichaan2
        '
        Me.pichaan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan2.Image = CType(resources.GetObject("pichaan2.Image"), System.Drawing.Image)
        Me.pichaan2.Location = New System.Drawing.Point(233, 115)
        Me.pichaan2.Name = "pichaan2"
        Me.pichaan2.Size = New System.Drawing.Size(55, 55)
        Me.pichaan2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan2.TabIndex = 1434
        Me.pichaan2.TabStop = False
        Me.pichaan2.Visible = False
        '
        'picmeisje3
        '
        Me.picmeisje3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picmeisje3.Image = CType(resources.GetObject("picmeisje3.Image"), System.Drawing.Image)
        Me.picmeisje3.Location = New System.Drawing.Point(294, 115)
        Me.picmeisje3.Name = "picmeisje3"
        Me.picmeisje3.Size = New System.Drawing.Size(55, 55)
        Me.picmeisje3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picmeisje3.TabIndex = 1433
        Me.picmeisje3.TabStop = False
        Me.picmeisje3.Visible = False
        '
        'picmeisje4
        '
        Me.picmeisje4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picmeisje4.Image = CType(resources.GetObject("picmeisje4.Image"), System.Drawing.Image)
        Me.picmeisje4.Location = New System.Drawing.Point(460, 115)
        Me.picmeisje4.Name = "picmeisje4"
        Me.picmeisje4.Size = New System.Drawing.Size(55, 55)
        Me.picmeisje4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picmeisje4.TabIndex = 1432
        Me.picmeisje4.TabStop = False
        Me.picmeisje4.Visible = False
        '
        'picmeisje5
        '
        Me.picmeisje5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picmeisje5.Image = CType(resources.GetObject("picmeisje5.Image"), System.Drawing.Image)
        Me.picmeisje5.Location = New System.Drawing.Point(520, 115)
        Me.picmeisje5.Name = "picmeisje5"
        Me.picmeisje5.Size = New System.Drawing.Size(55, 55)
        Me.picmeisje5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picmeisje5.TabIndex = 1431
        Me.picmeisje5.TabStop = False
        Me.picmeisje5.Visible = False
        '
        'picclown4
        '
        Me.picclown4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown4.Image = CType(resources.GetObject("picclown4.Image"), System.Drawing.Image)
        Me.picclown4.Location = New System.Drawing.Point(353, 115)
        Me.picclown4.Name = "picclown4"
        Me.picclown4.Size = New System.Drawing.Size(55, 55)
        Me.picclown4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown4.TabIndex = 1430
        Me.picclown4.TabStop = False
        Me.picclown4.Visible = False
        '
        'picclown8
        '
        Me.picclown8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown8.Image = CType(resources.GetObject("picclown8.Image"), System.Drawing.Image)
        Me.picclown8.Location = New System.Drawing.Point(580, 115)
        Me.picclown8.Name = "picclown8"
        Me.picclown8.Size = New System.Drawing.Size(55, 55)
        Me.picclown8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown8.TabIndex = 1429
        Me.picclown8.TabStop = False
        Me.picclown8.Visible = False
        '
        'piceend1
        '
        Me.piceend1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend1.Image = CType(resources.GetObject("piceend1.Image"), System.Drawing.Image)
        Me.piceend1.Location = New System.Drawing.Point(171, 115)
        Me.piceend1.Name = "piceend1"
        Me.piceend1.Size = New System.Drawing.Size(55, 55)
        Me.piceend1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend1.TabIndex = 1428
        Me.piceend1.TabStop = False
        Me.piceend1.Visible = False
        '
        'piceend2
        '
        Me.piceend2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend2.Image = CType(resources.GetObject("piceend2.Image"), System.Drawing.Image)
        Me.piceend2.Location = New System.Drawing.Point(233, 115)
        Me.piceend2.Name = "piceend2"
        Me.piceend2.Size = New System.Drawing.Size(55, 55)
        Me.piceend2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend2.TabIndex = 1427
        Me.piceend2.TabStop = False
        Me.piceend2.Visible = False
        '
        'pichaan3
        '
        Me.pichaan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan3.Image = CType(resources.GetObject("pichaan3.Image"), System.Drawing.Image)
        Me.pichaan3.Location = New System.Drawing.Point(294, 115)
        Me.pichaan3.Name = "pichaan3"
        Me.pichaan3.Size = New System.Drawing.Size(55, 55)
        Me.pichaan3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan3.TabIndex = 1426
        Me.pichaan3.TabStop = False
        Me.pichaan3.Visible = False
        '
        'pichaan4
        '
        Me.pichaan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan4.Image = CType(resources.GetObject("pichaan4.Image"), System.Drawing.Image)
        Me.pichaan4.Location = New System.Drawing.Point(353, 115)
        Me.pichaan4.Name = "pichaan4"
        Me.pichaan4.Size = New System.Drawing.Size(55, 55)
        Me.pichaan4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan4.TabIndex = 1425
        Me.pichaan4.TabStop = False
        Me.pichaan4.Visible = False
        '
        'pichaan5
        '
        Me.pichaan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan5.Image = CType(resources.GetObject("pichaan5.Image"), System.Drawing.Image)
        Me.pichaan5.Location = New System.Drawing.Point(460, 115)
        Me.pichaan5.Name = "pichaan5"
        Me.pichaan5.Size = New System.Drawing.Size(55, 55)
        Me.pichaan5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan5.TabIndex = 1424
        Me.pichaan5.TabStop = False
        Me.pichaan5.Visible = False
        '
        'pichaan6
        '
        Me.pichaan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan6.Image = CType(resources.GetObject("pichaan6.Image"), System.Drawing.Image)
        Me.pichaan6.Location = New System.Drawing.Point(520, 115)
        Me.pichaan6.Name = "pichaan6"
        Me.pichaan6.Size = New System.Drawing.Size(55, 55)
        Me.pichaan6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan6.TabIndex = 1423
        Me.pichaan6.TabStop = False
        Me.pichaan6.Visible = False
        '
        'pichaan7
        '
        Me.pichaan7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan7.Image = CType(resources.GetObject("pichaan7.Image"), System.Drawing.Image)
        Me.pichaan7.Location = New System.Drawing.Point(580, 115)
        Me.pichaan7.Name = "pichaan7"
        Me.pichaan7.Size = New System.Drawing.Size(55, 55)
        Me.pichaan7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan7.TabIndex = 1422
        Me.pichaan7.TabStop = False
        Me.pichaan7.Visible = False
        '
        'picclown5
        '
        Me.picclown5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown5.Image = CType(resources.GetObject("picclown5.Image"), System.Drawing.Image)
        Me.picclown5.Location = New System.Drawing.Point(171, 180)
        Me.picclown5.Name = "picclown5"
        Me.picclown5.Size = New System.Drawing.Size(55, 55)
        Me.picclown5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclown5.TabIndex = 1421
        Me.picclown5.TabStop = False
        Me.picclown5.Visible = False
        '
        'pickat1
        '
        Me.pickat1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pickat1.Image = CType(resources.GetObject("pickat1.Image"), System.Drawing.Image)
        Me.pickat1.Location = New System.Drawing.Point(171, 115)
        Me.pickat1.Name = "pickat1"
        Me.pickat1.Size = New System.Drawing.Size(55, 55)
        Me.pickat1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pickat1.TabIndex = 1420
        Me.pickat1.TabStop = False
        Me.pickat1.Visible = False
        '
        'pickat2
        '
        Me.pickat2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pickat2.Image = CType(resources.GetObject("pickat2.Image"), System.Drawing.Image)
        Me.pickat2.Location = New System.Drawing.Point(233, 115)
        Me.pickat2.Name = "pickat2"
        Me.pickat2.Size = New System.Drawing.Size(55, 55)
        Me.pickat2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pickat2.TabIndex = 1419
        Me.pickat2.TabStop = False
        Me.pickat2.Visible = False
        '
        'piceend3
        '
        Me.piceend3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend3.Image = CType(resources.GetObject("piceend3.Image"), System.Drawing.Image)
        Me.piceend3.Location = New System.Drawing.Point(294, 115)
        Me.piceend3.Name = "piceend3"
        Me.piceend3.Size = New System.Drawing.Size(55, 55)
        Me.piceend3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend3.TabIndex = 1418
        Me.piceend3.TabStop = False
        Me.piceend3.Visible = False
        '
        'piceend4
        '
        Me.piceend4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend4.Image = CType(resources.GetObject("piceend4.Image"), System.Drawing.Image)
        Me.piceend4.Location = New System.Drawing.Point(353, 115)
        Me.piceend4.Name = "piceend4"
        Me.piceend4.Size = New System.Drawing.Size(55, 55)
        Me.piceend4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend4.TabIndex = 1417
        Me.piceend4.TabStop = False
        Me.piceend4.Visible = False
        '
        'piceend5
        '
        Me.piceend5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend5.Image = CType(resources.GetObject("piceend5.Image"), System.Drawing.Image)
        Me.piceend5.Location = New System.Drawing.Point(171, 180)
        Me.piceend5.Name = "piceend5"
        Me.piceend5.Size = New System.Drawing.Size(55, 55)
        Me.piceend5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend5.TabIndex = 1416
        Me.piceend5.TabStop = False
        Me.piceend5.Visible = False
        '
        'piceend6
        '
        Me.piceend6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend6.Image = CType(resources.GetObject("piceend6.Image"), System.Drawing.Image)
        Me.piceend6.Location = New System.Drawing.Point(233, 180)
        Me.piceend6.Name = "piceend6"
        Me.piceend6.Size = New System.Drawing.Size(55, 55)
        Me.piceend6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend6.TabIndex = 1415
        Me.piceend6.TabStop = False
        Me.piceend6.Visible = False
        '
        'piceend8
        '
        Me.piceend8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend8.Image = CType(resources.GetObject("piceend8.Image"), System.Drawing.Image)
        Me.piceend8.Location = New System.Drawing.Point(460, 115)
        Me.piceend8.Name = "piceend8"
        Me.piceend8.Size = New System.Drawing.Size(55, 55)
        Me.piceend8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend8.TabIndex = 1414
        Me.piceend8.TabStop = False
        Me.piceend8.Visible = False
        '
        'piceend9
        '
        Me.piceend9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend9.Image = CType(resources.GetObject("piceend9.Image"), System.Drawing.Image)
        Me.piceend9.Location = New System.Drawing.Point(580, 115)
        Me.piceend9.Name = "piceend9"
        Me.piceend9.Size = New System.Drawing.Size(55, 55)
        Me.piceend9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend9.TabIndex = 1413
        Me.piceend9.TabStop = False
        Me.piceend9.Visible = False
        '
        'piceend10
        '
        Me.piceend10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend10.Image = CType(resources.GetObject("piceend10.Image"), System.Drawing.Image)
        Me.piceend10.Location = New System.Drawing.Point(520, 115)
        Me.piceend10.Name = "piceend10"
        Me.piceend10.Size = New System.Drawing.Size(55, 55)
        Me.piceend10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend10.TabIndex = 1412
        Me.piceend10.TabStop = False
        Me.piceend10.Visible = False
        '
        'pichaan8
        '
        Me.pichaan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan8.Image = CType(resources.GetObject("pichaan8.Image"), System.Drawing.Image)
        Me.pichaan8.Location = New System.Drawing.Point(640, 115)
        Me.pichaan8.Name = "pichaan8"
        Me.pichaan8.Size = New System.Drawing.Size(55, 55)
        Me.pichaan8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan8.TabIndex = 1411
        Me.pichaan8.TabStop = False
        Me.pichaan8.Visible = False
        '
        'pichaan9
        '
        Me.pichaan9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pichaan9.Image = CType(resources.GetObject("pichaan9.Image"), System.Drawing.Image)
        Me.pichaan9.Location = New System.Drawing.Point(460, 180)
        Me.pichaan9.Name = "pichaan9"
        Me.pichaan9.Size = New System.Drawing.Size(55, 55)
        Me.pichaan9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pichaan9.TabIndex = 1410
        Me.pichaan9.TabStop = False
        Me.pichaan9.Visible = False
        '
        'picuil1
        '
        Me.picuil1.BackColor = System.Drawing.Color.Transparent
        Me.picuil1.Image = CType(resources.GetObject("picuil1.Image"), System.Drawing.Image)
        Me.picuil1.Location = New System.Drawing.Point(171, 115)
        Me.picuil1.Name = "picuil1"
        Me.picuil1.Size = New System.Drawing.Size(55, 55)
        Me.picuil1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil1.TabIndex = 1409
        Me.picuil1.TabStop = False
        Me.picuil1.Visible = False
        '
        'picuil2
        '
        Me.picuil2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil2.Image = CType(resources.GetObject("picuil2.Image"), System.Drawing.Image)
        Me.picuil2.Location = New System.Drawing.Point(233, 115)
        Me.picuil2.Name = "picuil2"
        Me.picuil2.Size = New System.Drawing.Size(55, 55)
        Me.picuil2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil2.TabIndex = 1408
        Me.picuil2.TabStop = False
        Me.picuil2.Visible = False
        '
        'picuil3
        '
        Me.picuil3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil3.Image = CType(resources.GetObject("picuil3.Image"), System.Drawing.Image)
        Me.picuil3.Location = New System.Drawing.Point(460, 180)
        Me.picuil3.Name = "picuil3"
        Me.picuil3.Size = New System.Drawing.Size(55, 55)
        Me.picuil3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil3.TabIndex = 1407
        Me.picuil3.TabStop = False
        Me.picuil3.Visible = False
        '
        'picuil4
        '
        Me.picuil4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil4.Image = CType(resources.GetObject("picuil4.Image"), System.Drawing.Image)
        Me.picuil4.Location = New System.Drawing.Point(520, 115)
        Me.picuil4.Name = "picuil4"
        Me.picuil4.Size = New System.Drawing.Size(55, 55)
        Me.picuil4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil4.TabIndex = 1406
        Me.picuil4.TabStop = False
        Me.picuil4.Visible = False
        '
        'picuil5
        '
        Me.picuil5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil5.Image = CType(resources.GetObject("picuil5.Image"), System.Drawing.Image)
        Me.picuil5.Location = New System.Drawing.Point(640, 116)
        Me.picuil5.Name = "picuil5"
        Me.picuil5.Size = New System.Drawing.Size(55, 55)
        Me.picuil5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil5.TabIndex = 1405
        Me.picuil5.TabStop = False
        Me.picuil5.Visible = False
        '
        'picuil6
        '
        Me.picuil6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil6.Image = CType(resources.GetObject("picuil6.Image"), System.Drawing.Image)
        Me.picuil6.Location = New System.Drawing.Point(520, 180)
        Me.picuil6.Name = "picuil6"
        Me.picuil6.Size = New System.Drawing.Size(55, 55)
        Me.picuil6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil6.TabIndex = 1404
        Me.picuil6.TabStop = False
        Me.picuil6.Visible = False
        '
        'picuil7
        '
        Me.picuil7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil7.Image = CType(resources.GetObject("picuil7.Image"), System.Drawing.Image)
        Me.picuil7.Location = New System.Drawing.Point(460, 115)
        Me.picuil7.Name = "picuil7"
        Me.picuil7.Size = New System.Drawing.Size(55, 55)
        Me.picuil7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil7.TabIndex = 1403
        Me.picuil7.TabStop = False
        Me.picuil7.Visible = False
        '
        'picuil8
        '
        Me.picuil8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picuil8.Image = CType(resources.GetObject("picuil8.Image"), System.Drawing.Image)
        Me.picuil8.Location = New System.Drawing.Point(580, 115)
        Me.picuil8.Name = "picuil8"
        Me.picuil8.Size = New System.Drawing.Size(55, 55)
        Me.picuil8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picuil8.TabIndex = 1402
        Me.picuil8.TabStop = False
        Me.picuil8.Visible = False
        '
        'pickat3
        '
        Me.pickat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pickat3.Image = CType(resources.GetObject("pickat3.Image"), System.Drawing.Image)
        Me.pickat3.Location = New System.Drawing.Point(294, 115)
        Me.pickat3.Name = "pickat3"
        Me.pickat3.Size = New System.Drawing.Size(55, 55)
        Me.pickat3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pickat3.TabIndex = 1401
        Me.pickat3.TabStop = False
        Me.pickat3.Visible = False
        '
        'pickat4
        '
        Me.pickat4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pickat4.Image = CType(resources.GetObject("pickat4.Image"), System.Drawing.Image)
        Me.pickat4.Location = New System.Drawing.Point(353, 115)
        Me.pickat4.Name = "pickat4"
        Me.pickat4.Size = New System.Drawing.Size(55, 55)
        Me.pickat4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pickat4.TabIndex = 1400
        Me.pickat4.TabStop = False
        Me.pickat4.Visible = False
        '
        'pickat5
        '
        Me.pickat5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pickat5.Image = CType(resources.GetObject("pickat5.Image"), System.Drawing.Image)
        Me.pickat5.Location = New System.Drawing.Point(171, 180)
        Me.pickat5.Name = "pickat5"
        Me.pickat5.Size = New System.Drawing.Size(55, 55)
        Me.pickat5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pickat5.TabIndex = 1399
        Me.pickat5.TabStop = False
        Me.pickat5.Visible = False
        '
        'pickat6
        '
        Me.pickat6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pickat6.Image = CType(resources.GetObject("pickat6.Image"), System.Drawing.Image)
        Me.pickat6.Location = New System.Drawing.Point(233, 180)
        Me.pickat6.Name = "pickat6"
        Me.pickat6.Size = New System.Drawing.Size(55, 55)
        Me.pickat6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pickat6.TabIndex = 1398
        Me.pickat6.TabStop = False
        Me.pickat6.Visible = False
        '
        'piceend7
        '
        Me.piceend7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.piceend7.Image = CType(resources.GetObject("piceend7.Image"), System.Drawing.Image)
        Me.piceend7.Location = New System.Drawing.Point(294, 180)
        Me.piceend7.Name = "piceend7"
        Me.piceend7.Size = New System.Drawing.Size(55, 55)
        Me.piceend7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.piceend7.TabIndex = 1397
        Me.piceend7.TabStop = False
        Me.piceend7.Visible = False
        '
        'r6
        '
        Me.r6.BackColor = System.Drawing.Color.Red
        Me.r6.ForeColor = System.Drawing.Color.Black
        Me.r6.Location = New System.Drawing.Point(624, 315)
        Me.r6.Name = "r6"
        Me.r6.Size = New System.Drawing.Size(5, 35)
        Me.r6.TabIndex = 1396
        Me.r6.Visible = False
        '
        'r5
        '
        Me.r5.BackColor = System.Drawing.Color.Red
        Me.r5.ForeColor = System.Drawing.Color.Black
        Me.r5.Location = New System.Drawing.Point(282, 315)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(5, 35)
        Me.r5.TabIndex = 1395
        Me.r5.Visible = False
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.Magenta
        Me.p5.ForeColor = System.Drawing.Color.Black
        Me.p5.Location = New System.Drawing.Point(698, 187)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(70, 3)
        Me.p5.TabIndex = 1394
        Me.p5.Visible = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.Blue
        Me.b5.ForeColor = System.Drawing.Color.Black
        Me.b5.Location = New System.Drawing.Point(97, 194)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(70, 3)
        Me.b5.TabIndex = 1393
        Me.b5.Visible = False
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Magenta
        Me.p3.ForeColor = System.Drawing.Color.Black
        Me.p3.Location = New System.Drawing.Point(697, 105)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(3, 180)
        Me.p3.TabIndex = 1392
        Me.p3.Visible = False
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Magenta
        Me.p1.ForeColor = System.Drawing.Color.Black
        Me.p1.Location = New System.Drawing.Point(450, 105)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(3, 180)
        Me.p1.TabIndex = 1391
        Me.p1.Visible = False
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Magenta
        Me.p4.ForeColor = System.Drawing.Color.Black
        Me.p4.Location = New System.Drawing.Point(450, 285)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(250, 3)
        Me.p4.TabIndex = 1390
        Me.p4.Visible = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.Blue
        Me.b3.ForeColor = System.Drawing.Color.Black
        Me.b3.Location = New System.Drawing.Point(412, 105)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(3, 180)
        Me.b3.TabIndex = 1389
        Me.b3.Visible = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.Blue
        Me.b1.ForeColor = System.Drawing.Color.Black
        Me.b1.Location = New System.Drawing.Point(165, 105)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(3, 180)
        Me.b1.TabIndex = 1388
        Me.b1.Visible = False
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Magenta
        Me.p2.ForeColor = System.Drawing.Color.Black
        Me.p2.Location = New System.Drawing.Point(450, 102)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(250, 3)
        Me.p2.TabIndex = 1387
        Me.p2.Visible = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.Blue
        Me.b2.ForeColor = System.Drawing.Color.Black
        Me.b2.Location = New System.Drawing.Point(165, 102)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(250, 3)
        Me.b2.TabIndex = 1386
        Me.b2.Visible = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.Blue
        Me.b4.ForeColor = System.Drawing.Color.Black
        Me.b4.Location = New System.Drawing.Point(165, 285)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(250, 3)
        Me.b4.TabIndex = 1385
        Me.b4.Visible = False
        '
        'r3
        '
        Me.r3.BackColor = System.Drawing.Color.Red
        Me.r3.Location = New System.Drawing.Point(730, 77)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(5, 240)
        Me.r3.TabIndex = 1384
        Me.r3.Visible = False
        '
        'r4
        '
        Me.r4.BackColor = System.Drawing.Color.Red
        Me.r4.ForeColor = System.Drawing.Color.Black
        Me.r4.Location = New System.Drawing.Point(135, 315)
        Me.r4.Name = "r4"
        Me.r4.Size = New System.Drawing.Size(600, 5)
        Me.r4.TabIndex = 1383
        Me.r4.Visible = False
        '
        'r2
        '
        Me.r2.BackColor = System.Drawing.Color.Red
        Me.r2.ForeColor = System.Drawing.Color.Black
        Me.r2.Location = New System.Drawing.Point(135, 75)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(600, 5)
        Me.r2.TabIndex = 1382
        Me.r2.Visible = False
        '
        'r1
        '
        Me.r1.BackColor = System.Drawing.Color.Red
        Me.r1.Location = New System.Drawing.Point(135, 77)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(5, 240)
        Me.r1.TabIndex = 1381
        Me.r1.Visible = False
        '
        'termen1a
        '
        Me.termen1a.BackColor = System.Drawing.Color.Red
        Me.termen1a.Controls.Add(Me.hokrget2)
        Me.termen1a.Controls.Add(Me.hokrget1)
        Me.termen1a.Controls.Add(Me.hokrplus1)
        Me.termen1a.Location = New System.Drawing.Point(167, 350)
        Me.termen1a.Name = "termen1a"
        Me.termen1a.Size = New System.Drawing.Size(240, 60)
        Me.termen1a.TabIndex = 2
        Me.termen1a.Visible = False
        '
        'hokrget2
        '
        Me.hokrget2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokrget2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokrget2.ForeColor = System.Drawing.Color.Magenta
        Me.hokrget2.Location = New System.Drawing.Point(164, 4)
        Me.hokrget2.Name = "hokrget2"
        Me.hokrget2.Size = New System.Drawing.Size(72, 52)
        Me.hokrget2.TabIndex = 754
        Me.hokrget2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hokrget1
        '
        Me.hokrget1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokrget1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokrget1.ForeColor = System.Drawing.Color.Blue
        Me.hokrget1.Location = New System.Drawing.Point(4, 4)
        Me.hokrget1.Name = "hokrget1"
        Me.hokrget1.Size = New System.Drawing.Size(72, 52)
        Me.hokrget1.TabIndex = 753
        Me.hokrget1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hokrplus1
        '
        Me.hokrplus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokrplus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokrplus1.ForeColor = System.Drawing.Color.Black
        Me.hokrplus1.Location = New System.Drawing.Point(76, 4)
        Me.hokrplus1.Name = "hokrplus1"
        Me.hokrplus1.Size = New System.Drawing.Size(88, 52)
        Me.hokrplus1.TabIndex = 752
        Me.hokrplus1.Text = "+"
        Me.hokrplus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.lbPlus1)
        Me.Panel3.Controls.Add(Me.lbStokje2)
        Me.Panel3.Controls.Add(Me.lbStokje1)
        Me.Panel3.Controls.Add(Me.beeld2)
        Me.Panel3.Controls.Add(Me.beeld1)
        Me.Panel3.Controls.Add(Me.Panel3b)
        Me.Panel3.Controls.Add(Me.panel3a)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(863, 526)
        Me.Panel3.TabIndex = 4351
        Me.Panel3.Visible = False
        '
        'lbPlus1
        '
        Me.lbPlus1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus1.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus1.Location = New System.Drawing.Point(371, 116)
        Me.lbPlus1.Name = "lbPlus1"
        Me.lbPlus1.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus1.TabIndex = 1570
        Me.lbPlus1.Text = "+"
        Me.lbPlus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus1.Visible = False
        '
        'lbStokje2
        '
        Me.lbStokje2.BackColor = System.Drawing.Color.Black
        Me.lbStokje2.Location = New System.Drawing.Point(439, 210)
        Me.lbStokje2.Name = "lbStokje2"
        Me.lbStokje2.Size = New System.Drawing.Size(3, 40)
        Me.lbStokje2.TabIndex = 1569
        Me.lbStokje2.Visible = False
        '
        'lbStokje1
        '
        Me.lbStokje1.BackColor = System.Drawing.Color.Black
        Me.lbStokje1.Location = New System.Drawing.Point(238, 211)
        Me.lbStokje1.Name = "lbStokje1"
        Me.lbStokje1.Size = New System.Drawing.Size(3, 40)
        Me.lbStokje1.TabIndex = 1568
        '
        'beeld2
        '
        Me.beeld2.BackColor = System.Drawing.Color.White
        Me.beeld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.beeld2.Controls.Add(Me.Panel18)
        Me.beeld2.Font = New System.Drawing.Font("Arial", 44.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beeld2.Location = New System.Drawing.Point(420, 66)
        Me.beeld2.Name = "beeld2"
        Me.beeld2.Size = New System.Drawing.Size(350, 145)
        Me.beeld2.TabIndex = 5
        Me.beeld2.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel18.Controls.Add(Me.Geel10)
        Me.Panel18.Controls.Add(Me.Geel9)
        Me.Panel18.Controls.Add(Me.Geel8)
        Me.Panel18.Controls.Add(Me.Geel7)
        Me.Panel18.Controls.Add(Me.Geel6)
        Me.Panel18.Controls.Add(Me.Geel5)
        Me.Panel18.Controls.Add(Me.Geel4)
        Me.Panel18.Controls.Add(Me.Geel3)
        Me.Panel18.Controls.Add(Me.Geel2)
        Me.Panel18.Controls.Add(Me.Geel1)
        Me.Panel18.Location = New System.Drawing.Point(4, 4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(341, 136)
        Me.Panel18.TabIndex = 6
        '
        'Geel10
        '
        Me.Geel10.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel10.Location = New System.Drawing.Point(280, 73)
        Me.Geel10.Name = "Geel10"
        Me.Geel10.Size = New System.Drawing.Size(50, 50)
        Me.Geel10.TabIndex = 1611
        Me.Geel10.Visible = False
        '
        'Geel9
        '
        Me.Geel9.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel9.Location = New System.Drawing.Point(280, 15)
        Me.Geel9.Name = "Geel9"
        Me.Geel9.Size = New System.Drawing.Size(50, 50)
        Me.Geel9.TabIndex = 1610
        Me.Geel9.Visible = False
        '
        'Geel8
        '
        Me.Geel8.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel8.Location = New System.Drawing.Point(201, 73)
        Me.Geel8.Name = "Geel8"
        Me.Geel8.Size = New System.Drawing.Size(50, 50)
        Me.Geel8.TabIndex = 1609
        Me.Geel8.Visible = False
        '
        'Geel7
        '
        Me.Geel7.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel7.Location = New System.Drawing.Point(201, 15)
        Me.Geel7.Name = "Geel7"
        Me.Geel7.Size = New System.Drawing.Size(50, 50)
        Me.Geel7.TabIndex = 1608
        Me.Geel7.Visible = False
        '
        'Geel6
        '
        Me.Geel6.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel6.Location = New System.Drawing.Point(144, 73)
        Me.Geel6.Name = "Geel6"
        Me.Geel6.Size = New System.Drawing.Size(50, 50)
        Me.Geel6.TabIndex = 1607
        Me.Geel6.Visible = False
        '
        'Geel5
        '
        Me.Geel5.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel5.Location = New System.Drawing.Point(144, 15)
        Me.Geel5.Name = "Geel5"
        Me.Geel5.Size = New System.Drawing.Size(50, 50)
        Me.Geel5.TabIndex = 1606
        Me.Geel5.Visible = False
        '
        'Geel4
        '
        Me.Geel4.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel4.Location = New System.Drawing.Point(66, 73)
        Me.Geel4.Name = "Geel4"
        Me.Geel4.Size = New System.Drawing.Size(50, 50)
        Me.Geel4.TabIndex = 1605
        Me.Geel4.Visible = False
        '
        'Geel3
        '
        Me.Geel3.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel3.Location = New System.Drawing.Point(66, 15)
        Me.Geel3.Name = "Geel3"
        Me.Geel3.Size = New System.Drawing.Size(50, 50)
        Me.Geel3.TabIndex = 1604
        Me.Geel3.Visible = False
        '
        'Geel2
        '
        Me.Geel2.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel2.Location = New System.Drawing.Point(8, 73)
        Me.Geel2.Name = "Geel2"
        Me.Geel2.Size = New System.Drawing.Size(50, 50)
        Me.Geel2.TabIndex = 1603
        Me.Geel2.Visible = False
        '
        'Geel1
        '
        Me.Geel1.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel1.Location = New System.Drawing.Point(8, 15)
        Me.Geel1.Name = "Geel1"
        Me.Geel1.Size = New System.Drawing.Size(50, 50)
        Me.Geel1.TabIndex = 1602
        Me.Geel1.Visible = False
        '
        'beeld1
        '
        Me.beeld1.BackColor = System.Drawing.Color.White
        Me.beeld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.beeld1.Controls.Add(Me.panel6)
        Me.beeld1.Location = New System.Drawing.Point(20, 68)
        Me.beeld1.Name = "beeld1"
        Me.beeld1.Size = New System.Drawing.Size(350, 145)
        Me.beeld1.TabIndex = 4
        '
        'panel6
        '
        Me.panel6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panel6.Controls.Add(Me.Rood9)
        Me.panel6.Controls.Add(Me.Rood8)
        Me.panel6.Controls.Add(Me.Rood7)
        Me.panel6.Controls.Add(Me.Rood6)
        Me.panel6.Controls.Add(Me.Rood5)
        Me.panel6.Controls.Add(Me.Rood4)
        Me.panel6.Controls.Add(Me.Rood3)
        Me.panel6.Controls.Add(Me.Rood2)
        Me.panel6.Controls.Add(Me.Rood1)
        Me.panel6.Controls.Add(Me.Rood10)
        Me.panel6.Location = New System.Drawing.Point(4, 4)
        Me.panel6.Name = "panel6"
        Me.panel6.Size = New System.Drawing.Size(341, 136)
        Me.panel6.TabIndex = 5
        '
        'Rood9
        '
        Me.Rood9.BackColor = System.Drawing.Color.Red
        Me.Rood9.Location = New System.Drawing.Point(280, 15)
        Me.Rood9.Name = "Rood9"
        Me.Rood9.Size = New System.Drawing.Size(50, 50)
        Me.Rood9.TabIndex = 1621
        Me.Rood9.Visible = False
        '
        'Rood8
        '
        Me.Rood8.BackColor = System.Drawing.Color.Red
        Me.Rood8.Location = New System.Drawing.Point(201, 73)
        Me.Rood8.Name = "Rood8"
        Me.Rood8.Size = New System.Drawing.Size(50, 50)
        Me.Rood8.TabIndex = 1620
        Me.Rood8.Visible = False
        '
        'Rood7
        '
        Me.Rood7.BackColor = System.Drawing.Color.Red
        Me.Rood7.Location = New System.Drawing.Point(201, 15)
        Me.Rood7.Name = "Rood7"
        Me.Rood7.Size = New System.Drawing.Size(50, 50)
        Me.Rood7.TabIndex = 1619
        Me.Rood7.Visible = False
        '
        'Rood6
        '
        Me.Rood6.BackColor = System.Drawing.Color.Red
        Me.Rood6.Location = New System.Drawing.Point(144, 73)
        Me.Rood6.Name = "Rood6"
        Me.Rood6.Size = New System.Drawing.Size(50, 50)
        Me.Rood6.TabIndex = 1618
        Me.Rood6.Visible = False
        '
        'Rood5
        '
        Me.Rood5.BackColor = System.Drawing.Color.Red
        Me.Rood5.Location = New System.Drawing.Point(144, 15)
        Me.Rood5.Name = "Rood5"
        Me.Rood5.Size = New System.Drawing.Size(50, 50)
        Me.Rood5.TabIndex = 1617
        Me.Rood5.Visible = False
        '
        'Rood4
        '
        Me.Rood4.BackColor = System.Drawing.Color.Red
        Me.Rood4.Location = New System.Drawing.Point(66, 73)
        Me.Rood4.Name = "Rood4"
        Me.Rood4.Size = New System.Drawing.Size(50, 50)
        Me.Rood4.TabIndex = 1616
        Me.Rood4.Visible = False
        '
        'Rood3
        '
        Me.Rood3.BackColor = System.Drawing.Color.Red
        Me.Rood3.Location = New System.Drawing.Point(66, 15)
        Me.Rood3.Name = "Rood3"
        Me.Rood3.Size = New System.Drawing.Size(50, 50)
        Me.Rood3.TabIndex = 1615
        Me.Rood3.Visible = False
        '
        'Rood2
        '
        Me.Rood2.BackColor = System.Drawing.Color.Red
        Me.Rood2.Location = New System.Drawing.Point(8, 73)
        Me.Rood2.Name = "Rood2"
        Me.Rood2.Size = New System.Drawing.Size(50, 50)
        Me.Rood2.TabIndex = 1614
        Me.Rood2.Visible = False
        '
        'Rood1
        '
        Me.Rood1.BackColor = System.Drawing.Color.Red
        Me.Rood1.Location = New System.Drawing.Point(8, 15)
        Me.Rood1.Name = "Rood1"
        Me.Rood1.Size = New System.Drawing.Size(50, 50)
        Me.Rood1.TabIndex = 1613
        Me.Rood1.Visible = False
        '
        'Rood10
        '
        Me.Rood10.BackColor = System.Drawing.Color.Red
        Me.Rood10.Location = New System.Drawing.Point(280, 73)
        Me.Rood10.Name = "Rood10"
        Me.Rood10.Size = New System.Drawing.Size(50, 50)
        Me.Rood10.TabIndex = 1612
        Me.Rood10.Visible = False
        '
        'Panel3b
        '
        Me.Panel3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3b.Controls.Add(Me.ook1)
        Me.Panel3b.Controls.Add(Me.lbIs4)
        Me.Panel3b.Controls.Add(Me.en2)
        Me.Panel3b.Controls.Add(Me.lbSom4)
        Me.Panel3b.Controls.Add(Me.lbSpl3)
        Me.Panel3b.Controls.Add(Me.lbSpl4)
        Me.Panel3b.Controls.Add(Me.lbIs3)
        Me.Panel3b.Controls.Add(Me.en1)
        Me.Panel3b.Controls.Add(Me.lbSom3)
        Me.Panel3b.Controls.Add(Me.lbSpl1)
        Me.Panel3b.Controls.Add(Me.lbSpl2)
        Me.Panel3b.Location = New System.Drawing.Point(20, 378)
        Me.Panel3b.Name = "Panel3b"
        Me.Panel3b.Size = New System.Drawing.Size(816, 129)
        Me.Panel3b.TabIndex = 3
        '
        'ook1
        '
        Me.ook1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ook1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook1.ForeColor = System.Drawing.Color.Red
        Me.ook1.Location = New System.Drawing.Point(47, 69)
        Me.ook1.Name = "ook1"
        Me.ook1.Size = New System.Drawing.Size(93, 48)
        Me.ook1.TabIndex = 1600
        Me.ook1.Text = "of"
        Me.ook1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ook1.Visible = False
        '
        'lbIs4
        '
        Me.lbIs4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs4.ForeColor = System.Drawing.Color.Blue
        Me.lbIs4.Location = New System.Drawing.Point(343, 87)
        Me.lbIs4.Name = "lbIs4"
        Me.lbIs4.Size = New System.Drawing.Size(78, 31)
        Me.lbIs4.TabIndex = 1599
        Me.lbIs4.Text = "is"
        Me.lbIs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs4.Visible = False
        '
        'en2
        '
        Me.en2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Blue
        Me.en2.Location = New System.Drawing.Point(575, 68)
        Me.en2.Name = "en2"
        Me.en2.Size = New System.Drawing.Size(80, 48)
        Me.en2.TabIndex = 1598
        Me.en2.Text = "en"
        Me.en2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en2.Visible = False
        '
        'lbSom4
        '
        Me.lbSom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom4.ForeColor = System.Drawing.Color.Black
        Me.lbSom4.Location = New System.Drawing.Point(191, 69)
        Me.lbSom4.Name = "lbSom4"
        Me.lbSom4.Size = New System.Drawing.Size(75, 48)
        Me.lbSom4.TabIndex = 1597
        Me.lbSom4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom4.Visible = False
        '
        'lbSpl3
        '
        Me.lbSpl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl3.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbSpl3.Location = New System.Drawing.Point(484, 69)
        Me.lbSpl3.Name = "lbSpl3"
        Me.lbSpl3.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl3.TabIndex = 1596
        Me.lbSpl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl3.Visible = False
        '
        'lbSpl4
        '
        Me.lbSpl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl4.ForeColor = System.Drawing.Color.Red
        Me.lbSpl4.Location = New System.Drawing.Point(684, 69)
        Me.lbSpl4.Name = "lbSpl4"
        Me.lbSpl4.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl4.TabIndex = 1595
        Me.lbSpl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl4.Visible = False
        '
        'lbIs3
        '
        Me.lbIs3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs3.ForeColor = System.Drawing.Color.Blue
        Me.lbIs3.Location = New System.Drawing.Point(343, 8)
        Me.lbIs3.Name = "lbIs3"
        Me.lbIs3.Size = New System.Drawing.Size(78, 48)
        Me.lbIs3.TabIndex = 1594
        Me.lbIs3.Text = "is"
        Me.lbIs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs3.Visible = False
        '
        'en1
        '
        Me.en1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Blue
        Me.en1.Location = New System.Drawing.Point(575, 8)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(80, 48)
        Me.en1.TabIndex = 1593
        Me.en1.Text = "en"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en1.Visible = False
        '
        'lbSom3
        '
        Me.lbSom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom3.ForeColor = System.Drawing.Color.Black
        Me.lbSom3.Location = New System.Drawing.Point(191, 9)
        Me.lbSom3.Name = "lbSom3"
        Me.lbSom3.Size = New System.Drawing.Size(75, 48)
        Me.lbSom3.TabIndex = 1592
        Me.lbSom3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom3.Visible = False
        '
        'lbSpl1
        '
        Me.lbSpl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl1.ForeColor = System.Drawing.Color.Red
        Me.lbSpl1.Location = New System.Drawing.Point(484, 9)
        Me.lbSpl1.Name = "lbSpl1"
        Me.lbSpl1.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl1.TabIndex = 1591
    End Sub
End Class
