Partial Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lb6d
        '
        Me.lb6d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6d.ForeColor = System.Drawing.Color.Red
        Me.lb6d.Location = New System.Drawing.Point(209, 202)
        Me.lb6d.Name = "lb6d"
        Me.lb6d.Size = New System.Drawing.Size(208, 40)
        Me.lb6d.TabIndex = 2549
        Me.lb6d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(69, 432)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 30)
        Me.Label1.TabIndex = 2548
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6c
        '
        Me.lb6c.BackColor = System.Drawing.Color.Moccasin
        Me.lb6c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6c.ForeColor = System.Drawing.Color.Blue
        Me.lb6c.Location = New System.Drawing.Point(2, 202)
        Me.lb6c.Name = "lb6c"
        Me.lb6c.Size = New System.Drawing.Size(208, 40)
        Me.lb6c.TabIndex = 2548
        Me.lb6c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb15
        '
        Me.tb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb15.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15.ForeColor = System.Drawing.Color.Red
        Me.tb15.Location = New System.Drawing.Point(266, 168)
        Me.tb15.Name = "tb15"
        Me.tb15.Size = New System.Drawing.Size(143, 28)
        Me.tb15.TabIndex = 2547
        '
        'lb5d
        '
        Me.lb5d.BackColor = System.Drawing.Color.Moccasin
        Me.lb5d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5d.ForeColor = System.Drawing.Color.Red
        Me.lb5d.Location = New System.Drawing.Point(209, 162)
        Me.lb5d.Name = "lb5d"
        Me.lb5d.Size = New System.Drawing.Size(208, 40)
        Me.lb5d.TabIndex = 2546
        Me.lb5d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5c
        '
        Me.lb5c.BackColor = System.Drawing.Color.Moccasin
        Me.lb5c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5c.ForeColor = System.Drawing.Color.Blue
        Me.lb5c.Location = New System.Drawing.Point(2, 162)
        Me.lb5c.Name = "lb5c"
        Me.lb5c.Size = New System.Drawing.Size(208, 40)
        Me.lb5c.TabIndex = 2545
        Me.lb5c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb14
        '
        Me.tb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb14.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14.ForeColor = System.Drawing.Color.Red
        Me.tb14.Location = New System.Drawing.Point(266, 128)
        Me.tb14.Name = "tb14"
        Me.tb14.Size = New System.Drawing.Size(143, 28)
        Me.tb14.TabIndex = 2544
        '
        'lb4d
        '
        Me.lb4d.BackColor = System.Drawing.Color.Moccasin
        Me.lb4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4d.ForeColor = System.Drawing.Color.Red
        Me.lb4d.Location = New System.Drawing.Point(209, 122)
        Me.lb4d.Name = "lb4d"
        Me.lb4d.Size = New System.Drawing.Size(208, 40)
        Me.lb4d.TabIndex = 2543
        Me.lb4d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4c
        '
        Me.lb4c.BackColor = System.Drawing.Color.Moccasin
        Me.lb4c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4c.ForeColor = System.Drawing.Color.Blue
        Me.lb4c.Location = New System.Drawing.Point(2, 122)
        Me.lb4c.Name = "lb4c"
        Me.lb4c.Size = New System.Drawing.Size(208, 40)
        Me.lb4c.TabIndex = 2542
        Me.lb4c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb13
        '
        Me.tb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb13.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13.ForeColor = System.Drawing.Color.Red
        Me.tb13.Location = New System.Drawing.Point(266, 88)
        Me.tb13.Name = "tb13"
        Me.tb13.Size = New System.Drawing.Size(143, 28)
        Me.tb13.TabIndex = 2541
        '
        'lb3d
        '
        Me.lb3d.BackColor = System.Drawing.Color.Moccasin
        Me.lb3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3d.ForeColor = System.Drawing.Color.Red
        Me.lb3d.Location = New System.Drawing.Point(209, 82)
        Me.lb3d.Name = "lb3d"
        Me.lb3d.Size = New System.Drawing.Size(208, 40)
        Me.lb3d.TabIndex = 2540
        Me.lb3d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3c
        '
        Me.lb3c.BackColor = System.Drawing.Color.Moccasin
        Me.lb3c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3c.ForeColor = System.Drawing.Color.Blue
        Me.lb3c.Location = New System.Drawing.Point(2, 82)
        Me.lb3c.Name = "lb3c"
        Me.lb3c.Size = New System.Drawing.Size(208, 40)
        Me.lb3c.TabIndex = 2539
        Me.lb3c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb12
        '
        Me.tb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb12.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12.ForeColor = System.Drawing.Color.Red
        Me.tb12.Location = New System.Drawing.Point(266, 48)
        Me.tb12.Name = "tb12"
        Me.tb12.Size = New System.Drawing.Size(143, 28)
        Me.tb12.TabIndex = 2538
        '
        'lb2d
        '
        Me.lb2d.BackColor = System.Drawing.Color.Moccasin
        Me.lb2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2d.ForeColor = System.Drawing.Color.Red
        Me.lb2d.Location = New System.Drawing.Point(209, 42)
        Me.lb2d.Name = "lb2d"
        Me.lb2d.Size = New System.Drawing.Size(208, 40)
        Me.lb2d.TabIndex = 2537
        Me.lb2d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2c
        '
        Me.lb2c.BackColor = System.Drawing.Color.Moccasin
        Me.lb2c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2c.ForeColor = System.Drawing.Color.Blue
        Me.lb2c.Location = New System.Drawing.Point(2, 42)
        Me.lb2c.Name = "lb2c"
        Me.lb2c.Size = New System.Drawing.Size(208, 40)
        Me.lb2c.TabIndex = 2536
        Me.lb2c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb11
        '
        Me.tb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb11.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11.ForeColor = System.Drawing.Color.Red
        Me.tb11.Location = New System.Drawing.Point(266, 8)
        Me.tb11.Name = "tb11"
        Me.tb11.Size = New System.Drawing.Size(143, 28)
        Me.tb11.TabIndex = 2535
        '
        'lb1d
        '
        Me.lb1d.BackColor = System.Drawing.Color.Moccasin
        Me.lb1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1d.ForeColor = System.Drawing.Color.Red
        Me.lb1d.Location = New System.Drawing.Point(209, 2)
        Me.lb1d.Name = "lb1d"
        Me.lb1d.Size = New System.Drawing.Size(208, 40)
        Me.lb1d.TabIndex = 2534
        Me.lb1d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1c
        '
        Me.lb1c.BackColor = System.Drawing.Color.Moccasin
        Me.lb1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1c.ForeColor = System.Drawing.Color.Blue
        Me.lb1c.Location = New System.Drawing.Point(2, 2)
        Me.lb1c.Name = "lb1c"
        Me.lb1c.Size = New System.Drawing.Size(208, 40)
        Me.lb1c.TabIndex = 2533
        Me.lb1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.tb10)
        Me.Panel10.Controls.Add(Me.lb10b)
        Me.Panel10.Controls.Add(Me.lb10a)
        Me.Panel10.Controls.Add(Me.tb9)
        Me.Panel10.Controls.Add(Me.lb9b)
        Me.Panel10.Controls.Add(Me.lb9a)
        Me.Panel10.Controls.Add(Me.tb8)
        Me.Panel10.Controls.Add(Me.lb8b)
        Me.Panel10.Controls.Add(Me.lb8a)
        Me.Panel10.Controls.Add(Me.tb7)
        Me.Panel10.Controls.Add(Me.lb7b)
        Me.Panel10.Controls.Add(Me.lb7a)
        Me.Panel10.Controls.Add(Me.tb6)
        Me.Panel10.Controls.Add(Me.lb6b)
        Me.Panel10.Controls.Add(Me.lb6a)
        Me.Panel10.Controls.Add(Me.tb5)
        Me.Panel10.Controls.Add(Me.lb5b)
        Me.Panel10.Controls.Add(Me.lb5a)
        Me.Panel10.Controls.Add(Me.tb4)
        Me.Panel10.Controls.Add(Me.lb4b)
        Me.Panel10.Controls.Add(Me.lb4a)
        Me.Panel10.Controls.Add(Me.tb3)
        Me.Panel10.Controls.Add(Me.lb3b)
        Me.Panel10.Controls.Add(Me.lb3a)
        Me.Panel10.Controls.Add(Me.tb2)
        Me.Panel10.Controls.Add(Me.lb2b)
        Me.Panel10.Controls.Add(Me.lb2a)
        Me.Panel10.Controls.Add(Me.tb1)
        Me.Panel10.Controls.Add(Me.lb1b)
        Me.Panel10.Controls.Add(Me.lb1a)
        Me.Panel10.Location = New System.Drawing.Point(4, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(419, 404)
        Me.Panel10.TabIndex = 1
        '
        'tb10
        '
        Me.tb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb10.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10.ForeColor = System.Drawing.Color.Red
        Me.tb10.Location = New System.Drawing.Point(266, 369)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(143, 28)
        Me.tb10.TabIndex = 2528
        '
        'lb10b
        '
        Me.lb10b.BackColor = System.Drawing.Color.Moccasin
        Me.lb10b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.ForeColor = System.Drawing.Color.Red
        Me.lb10b.Location = New System.Drawing.Point(209, 362)
        Me.lb10b.Name = "lb10b"
        Me.lb10b.Size = New System.Drawing.Size(208, 40)
        Me.lb10b.TabIndex = 2527
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.Moccasin
        Me.lb10a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(2, 362)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(208, 40)
        Me.lb10a.TabIndex = 2526
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb9
        '
        Me.tb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb9.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9.ForeColor = System.Drawing.Color.Red
        Me.tb9.Location = New System.Drawing.Point(266, 330)
        Me.tb9.Name = "tb9"
        Me.tb9.Size = New System.Drawing.Size(143, 28)
        Me.tb9.TabIndex = 2525
        '
        'lb9b
        '
        Me.lb9b.BackColor = System.Drawing.Color.Moccasin
        Me.lb9b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.ForeColor = System.Drawing.Color.Red
        Me.lb9b.Location = New System.Drawing.Point(209, 322)
        Me.lb9b.Name = "lb9b"
        Me.lb9b.Size = New System.Drawing.Size(208, 40)
        Me.lb9b.TabIndex = 2524
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.Moccasin
        Me.lb9a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(2, 322)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(208, 40)
        Me.lb9a.TabIndex = 2523
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb8
        '
        Me.tb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb8.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8.ForeColor = System.Drawing.Color.Red
        Me.tb8.Location = New System.Drawing.Point(266, 289)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(143, 28)
        Me.tb8.TabIndex = 2522
        '
        'lb8b
        '
        Me.lb8b.BackColor = System.Drawing.Color.Moccasin
        Me.lb8b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.ForeColor = System.Drawing.Color.Red
        Me.lb8b.Location = New System.Drawing.Point(209, 282)
        Me.lb8b.Name = "lb8b"
        Me.lb8b.Size = New System.Drawing.Size(208, 40)
        Me.lb8b.TabIndex = 2521
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.Moccasin
        Me.lb8a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(2, 282)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(208, 40)
        Me.lb8a.TabIndex = 2520
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb7
        '
        Me.tb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7.ForeColor = System.Drawing.Color.Red
        Me.tb7.Location = New System.Drawing.Point(266, 249)
        Me.tb7.Name = "tb7"
        Me.tb7.Size = New System.Drawing.Size(143, 28)
        Me.tb7.TabIndex = 2519
        '
        'lb7b
        '
        Me.lb7b.BackColor = System.Drawing.Color.Moccasin
        Me.lb7b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.ForeColor = System.Drawing.Color.Red
        Me.lb7b.Location = New System.Drawing.Point(209, 242)
        Me.lb7b.Name = "lb7b"
        Me.lb7b.Size = New System.Drawing.Size(208, 40)
        Me.lb7b.TabIndex = 2518
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.Moccasin
        Me.lb7a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(2, 242)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(208, 40)
        Me.lb7a.TabIndex = 2517
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb6
        '
        Me.tb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6.ForeColor = System.Drawing.Color.Red
        Me.tb6.Location = New System.Drawing.Point(267, 209)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(143, 28)
        Me.tb6.TabIndex = 2516
        '
        'lb6b
        '
        Me.lb6b.BackColor = System.Drawing.Color.Moccasin
        Me.lb6b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.ForeColor = System.Drawing.Color.Red
        Me.lb6b.Location = New System.Drawing.Point(209, 202)
        Me.lb6b.Name = "lb6b"
        Me.lb6b.Size = New System.Drawing.Size(208, 40)
        Me.lb6b.TabIndex = 2515
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.Moccasin
        Me.lb6a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(2, 202)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(208, 40)
        Me.lb6a.TabIndex = 2514
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb5
        '
        Me.tb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5.ForeColor = System.Drawing.Color.Red
        Me.tb5.Location = New System.Drawing.Point(266, 169)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(143, 28)
        Me.tb5.TabIndex = 2513
        '
        'lb5b
        '
        Me.lb5b.BackColor = System.Drawing.Color.Moccasin
        Me.lb5b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.ForeColor = System.Drawing.Color.Red
        Me.lb5b.Location = New System.Drawing.Point(209, 162)
        Me.lb5b.Name = "lb5b"
        Me.lb5b.Size = New System.Drawing.Size(208, 40)
        Me.lb5b.TabIndex = 2512
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.Moccasin
        Me.lb5a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(2, 162)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(208, 40)
        Me.lb5a.TabIndex = 2511
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb4
        '
        Me.tb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.ForeColor = System.Drawing.Color.Red
        Me.tb4.Location = New System.Drawing.Point(266, 129)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(143, 28)
        Me.tb4.TabIndex = 2510
        '
        'lb4b
        '
        Me.lb4b.BackColor = System.Drawing.Color.Moccasin
        Me.lb4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.ForeColor = System.Drawing.Color.Red
        Me.lb4b.Location = New System.Drawing.Point(209, 122)
        Me.lb4b.Name = "lb4b"
        Me.lb4b.Size = New System.Drawing.Size(208, 40)
        Me.lb4b.TabIndex = 2509
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.Moccasin
        Me.lb4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(2, 122)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(208, 40)
        Me.lb4a.TabIndex = 2508
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb3
        '
        Me.tb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3.ForeColor = System.Drawing.Color.Red
        Me.tb3.Location = New System.Drawing.Point(266, 89)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(143, 28)
        Me.tb3.TabIndex = 2507
        '
        'lb3b
        '
        Me.lb3b.BackColor = System.Drawing.Color.Moccasin
        Me.lb3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.ForeColor = System.Drawing.Color.Red
        Me.lb3b.Location = New System.Drawing.Point(209, 82)
        Me.lb3b.Name = "lb3b"
        Me.lb3b.Size = New System.Drawing.Size(208, 40)
        Me.lb3b.TabIndex = 2506
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.Moccasin
        Me.lb3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(2, 82)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(208, 40)
        Me.lb3a.TabIndex = 2505
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb2
        '
        Me.tb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.ForeColor = System.Drawing.Color.Red
        Me.tb2.Location = New System.Drawing.Point(266, 49)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(143, 28)
        Me.tb2.TabIndex = 2504
        '
        'lb2b
        '
        Me.lb2b.BackColor = System.Drawing.Color.Moccasin
        Me.lb2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.ForeColor = System.Drawing.Color.Red
        Me.lb2b.Location = New System.Drawing.Point(209, 42)
        Me.lb2b.Name = "lb2b"
        Me.lb2b.Size = New System.Drawing.Size(208, 40)
        Me.lb2b.TabIndex = 2503
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.Moccasin
        Me.lb2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(2, 42)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(208, 40)
        Me.lb2a.TabIndex = 2502
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb1
        '
        Me.tb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.Color.Red
        Me.tb1.Location = New System.Drawing.Point(266, 9)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(143, 28)
        Me.tb1.TabIndex = 2501
        '
        'lb1b
        '
        Me.lb1b.BackColor = System.Drawing.Color.Moccasin
        Me.lb1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.ForeColor = System.Drawing.Color.Red
        Me.lb1b.Location = New System.Drawing.Point(209, 2)
        Me.lb1b.Name = "lb1b"
        Me.lb1b.Size = New System.Drawing.Size(208, 40)
        Me.lb1b.TabIndex = 2500
        Me.lb1b.Text = "Veel"
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.Moccasin
        Me.lb1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(2, 2)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(208, 40)
        Me.lb1a.TabIndex = 2499
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'spelgroep1
        '
        Me.spelgroep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spelgroep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spelgroep1.Controls.Add(Me.uitleggroep1)
        Me.spelgroep1.Controls.Add(Me.lk1b)
        Me.spelgroep1.Controls.Add(Me.lk1a)
        Me.spelgroep1.Controls.Add(Me.kk1b)
        Me.spelgroep1.Controls.Add(Me.kk1a)
        Me.spelgroep1.Controls.Add(Me.woord)
        Me.spelgroep1.Controls.Add(Me.lk)
        Me.spelgroep1.Controls.Add(Me.kk)
        Me.spelgroep1.Controls.Add(Me.groep3a)
        Me.spelgroep1.Controls.Add(Me.groep2a)
        Me.spelgroep1.Controls.Add(Me.groep1a)
        Me.spelgroep1.Location = New System.Drawing.Point(2, 3)
        Me.spelgroep1.Name = "spelgroep1"
        Me.spelgroep1.Size = New System.Drawing.Size(851, 480)
        Me.spelgroep1.TabIndex = 4987
        Me.spelgroep1.Visible = False
        '
        'uitleggroep1
        '
        Me.uitleggroep1.BackColor = System.Drawing.Color.Green
        Me.uitleggroep1.Controls.Add(Me.foutgroep1)
        Me.uitleggroep1.Controls.Add(Me.info4)
        Me.uitleggroep1.Controls.Add(Me.info3)
        Me.uitleggroep1.Controls.Add(Me.info2)
        Me.uitleggroep1.Controls.Add(Me.info1)
        Me.uitleggroep1.Location = New System.Drawing.Point(181, 80)
        Me.uitleggroep1.Name = "uitleggroep1"
        Me.uitleggroep1.Size = New System.Drawing.Size(346, 320)
        Me.uitleggroep1.TabIndex = 4429
        '
        'foutgroep1
        '
        Me.foutgroep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.foutgroep1.Controls.Add(Me.raad3d)
        Me.foutgroep1.Controls.Add(Me.raad3c)
        Me.foutgroep1.Controls.Add(Me.raad3b)
        Me.foutgroep1.Location = New System.Drawing.Point(-1, 0)
        Me.foutgroep1.Name = "foutgroep1"
        Me.foutgroep1.Size = New System.Drawing.Size(346, 320)
        Me.foutgroep1.TabIndex = 4430
        Me.foutgroep1.Visible = False
        '
        'raad3d
        '
        Me.raad3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3d.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3d.ForeColor = System.Drawing.Color.Black
        Me.raad3d.Location = New System.Drawing.Point(3, 206)
        Me.raad3d.Name = "raad3d"
        Me.raad3d.Size = New System.Drawing.Size(341, 111)
        Me.raad3d.TabIndex = 2409
        Me.raad3d.Text = "Woord     verkeerd    geschreven ?..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kijk  goed  naar   het gele  woord  en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "verbeter de fout."
        Me.raad3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3c
        '
        Me.raad3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3c.ForeColor = System.Drawing.Color.Purple
        Me.raad3c.Location = New System.Drawing.Point(3, 106)
        Me.raad3c.Name = "raad3c"
        Me.raad3c.Size = New System.Drawing.Size(341, 101)
        Me.raad3c.TabIndex = 2408
        Me.raad3c.Text = "Woord   in  de  verkeerde   kolom ?..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verwijder eerst het woord en typ het" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dan   op" & _
            "nieuw   in   de   juiste  kolom."
        Me.raad3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3b
        '
        Me.raad3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3b.ForeColor = System.Drawing.Color.Black
        Me.raad3b.Location = New System.Drawing.Point(3, 3)
        Me.raad3b.Name = "raad3b"
        Me.raad3b.Size = New System.Drawing.Size(341, 104)
        Me.raad3b.TabIndex = 2407
        Me.raad3b.Text = "Niet     of     verkeerd     gesplitst ?..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klik   met   de   muis   in  het  woord" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "op " & _
            "de juiste plaats en typ het teken."
        Me.raad3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info4
        '
        Me.info4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info4.Location = New System.Drawing.Point(2, 208)
        Me.info4.Name = "info4"
        Me.info4.Size = New System.Drawing.Size(342, 110)
        Me.info4.TabIndex = 2423
        Me.info4.Text = "Als  je  klaar  bent met het woord, klik" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dan   op    VERBETER    of   houd  de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ALT-toets  ingedrukt  terwijl  je  op de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "letter  V " & _
            " drukt."
        Me.info4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info3
        '
        Me.info3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info3.ForeColor = System.Drawing.Color.Blue
        Me.info3.Location = New System.Drawing.Point(2, 133)
        Me.info3.Name = "info3"
        Me.info3.Size = New System.Drawing.Size(342, 75)
        Me.info3.TabIndex = 2422
        Me.info3.Text = "Typ  daarin  het  gele  woord en splits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "het zo : gro-te."
        Me.info3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info2
        '
        Me.info2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info2.Location = New System.Drawing.Point(2, 70)
        Me.info2.Name = "info2"
        Me.info2.Size = New System.Drawing.Size(342, 63)
        Me.info2.TabIndex = 2421
        Me.info2.Text = "Klik  met  de  muis  in  het  eerste lege" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vakje van de juiste kolom."
        Me.info2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info1
        '
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Blue
        Me.info1.Location = New System.Drawing.Point(2, 2)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(342, 68)
        Me.info1.TabIndex = 2420
        Me.info1.Text = "Hoor je een korte of een lange klinker in het gele woord ?"
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk1b
        '
        Me.lk1b.BackColor = System.Drawing.Color.Navy
        Me.lk1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk1b.ForeColor = System.Drawing.Color.Yellow
        Me.lk1b.Location = New System.Drawing.Point(553, 41)
        Me.lk1b.Name = "lk1b"
        Me.lk1b.Size = New System.Drawing.Size(286, 35)
        Me.lk1b.TabIndex = 4427
        Me.lk1b.Text = "   ge - hoord         do - zen"
        Me.lk1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lk1b.Visible = False
        '
        'lk1a
        '
        Me.lk1a.BackColor = System.Drawing.Color.Navy
        Me.lk1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk1a.ForeColor = System.Drawing.Color.White
        Me.lk1a.Location = New System.Drawing.Point(553, 8)
        Me.lk1a.Name = "lk1a"
        Me.lk1a.Size = New System.Drawing.Size(286, 35)
        Me.lk1a.TabIndex = 4426
        Me.lk1a.Text = "a  klinkt     l a n g"
        Me.lk1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lk1a.Visible = False
        '
        'kk1b
        '
        Me.kk1b.BackColor = System.Drawing.Color.Navy
        Me.kk1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk1b.ForeColor = System.Drawing.Color.Yellow
        Me.kk1b.Location = New System.Drawing.Point(2, 37)
        Me.kk1b.Name = "kk1b"
        Me.kk1b.Size = New System.Drawing.Size(200, 35)
        Me.kk1b.TabIndex = 4425
        Me.kk1b.Text = "zak - ken   vas - te"
        Me.kk1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.kk1b.Visible = False
        '
        'kk1a
        '
        Me.kk1a.BackColor = System.Drawing.Color.Navy
        Me.kk1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk1a.ForeColor = System.Drawing.Color.White
        Me.kk1a.Location = New System.Drawing.Point(2, 8)
        Me.kk1a.Name = "kk1a"
        Me.kk1a.Size = New System.Drawing.Size(200, 35)
        Me.kk1a.TabIndex = 4424
        Me.kk1a.Text = "a  klinkt      k o r t"
        Me.kk1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.kk1a.Visible = False
        '
        'woord
        '
        Me.woord.BackColor = System.Drawing.Color.Black
        Me.woord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woord.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woord.Location = New System.Drawing.Point(305, 8)
        Me.woord.Name = "woord"
        Me.woord.Size = New System.Drawing.Size(150, 47)
        Me.woord.TabIndex = 4375
        Me.woord.Text = "liggen"
        Me.woord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk
        '
        Me.lk.BackColor = System.Drawing.Color.Navy
        Me.lk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lk.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk.ForeColor = System.Drawing.Color.White
        Me.lk.Location = New System.Drawing.Point(544, 8)
        Me.lk.Name = "lk"
        Me.lk.Size = New System.Drawing.Size(148, 54)
        Me.lk.TabIndex = 4374
        Me.lk.Text = "Ik hoor een lange klinker."
        Me.lk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kk
        '
        Me.kk.BackColor = System.Drawing.Color.Navy
        Me.kk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kk.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk.ForeColor = System.Drawing.Color.White
        Me.kk.Location = New System.Drawing.Point(15, 8)
        Me.kk.Name = "kk"
        Me.kk.Size = New System.Drawing.Size(148, 54)
        Me.kk.TabIndex = 4373
        Me.kk.Text = "Ik hoor een korte klinker."
        Me.kk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groep3a
        '
        Me.groep3a.BackColor = System.Drawing.Color.Black
        Me.groep3a.Controls.Add(Me.tb9c)
        Me.groep3a.Controls.Add(Me.tb8c)
        Me.groep3a.Controls.Add(Me.tb7c)
        Me.groep3a.Controls.Add(Me.tb6c)
        Me.groep3a.Controls.Add(Me.tb5c)
        Me.groep3a.Controls.Add(Me.tb4c)
        Me.groep3a.Controls.Add(Me.tb3c)
        Me.groep3a.Controls.Add(Me.tb2c)
        Me.groep3a.Controls.Add(Me.tb1c)
        Me.groep3a.Location = New System.Drawing.Point(700, 80)
        Me.groep3a.Name = "groep3a"
        Me.groep3a.Size = New System.Drawing.Size(140, 309)
        Me.groep3a.TabIndex = 4288
        '
        'tb9c
        '
        Me.tb9c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb9c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9c.ForeColor = System.Drawing.Color.Blue
        Me.tb9c.Location = New System.Drawing.Point(1, 273)
        Me.tb9c.Name = "tb9c"
        Me.tb9c.Size = New System.Drawing.Size(138, 35)
        Me.tb9c.TabIndex = 2445
        Me.tb9c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb8c
        '
        Me.tb8c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb8c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8c.ForeColor = System.Drawing.Color.Blue
        Me.tb8c.Location = New System.Drawing.Point(1, 239)
        Me.tb8c.Name = "tb8c"
        Me.tb8c.Size = New System.Drawing.Size(138, 35)
        Me.tb8c.TabIndex = 2444
        Me.tb8c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb7c
        '
        Me.tb7c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb7c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7c.ForeColor = System.Drawing.Color.Blue
        Me.tb7c.Location = New System.Drawing.Point(1, 205)
        Me.tb7c.Name = "tb7c"
        Me.tb7c.Size = New System.Drawing.Size(138, 35)
        Me.tb7c.TabIndex = 2443
        Me.tb7c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6c
        '
        Me.tb6c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb6c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6c.ForeColor = System.Drawing.Color.Blue
        Me.tb6c.Location = New System.Drawing.Point(1, 171)
        Me.tb6c.Name = "tb6c"
        Me.tb6c.Size = New System.Drawing.Size(138, 35)
        Me.tb6c.TabIndex = 2442
        Me.tb6c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb5c
        '
        Me.tb5c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb5c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5c.ForeColor = System.Drawing.Color.Blue
        Me.tb5c.Location = New System.Drawing.Point(1, 137)
        Me.tb5c.Name = "tb5c"
        Me.tb5c.Size = New System.Drawing.Size(138, 35)
        Me.tb5c.TabIndex = 2441
        Me.tb5c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4c
        '
        Me.tb4c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb4c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4c.ForeColor = System.Drawing.Color.Blue
        Me.tb4c.Location = New System.Drawing.Point(1, 103)
        Me.tb4c.Name = "tb4c"
        Me.tb4c.Size = New System.Drawing.Size(138, 35)
        Me.tb4c.TabIndex = 2440
        Me.tb4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3c
        '
        Me.tb3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb3c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3c.ForeColor = System.Drawing.Color.Blue
        Me.tb3c.Location = New System.Drawing.Point(1, 69)
        Me.tb3c.Name = "tb3c"
        Me.tb3c.Size = New System.Drawing.Size(138, 35)
        Me.tb3c.TabIndex = 2439
        Me.tb3c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2c
        '
        Me.tb2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb2c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2c.ForeColor = System.Drawing.Color.Blue
        Me.tb2c.Location = New System.Drawing.Point(1, 35)
        Me.tb2c.Name = "tb2c"
        Me.tb2c.Size = New System.Drawing.Size(138, 35)
        Me.tb2c.TabIndex = 2438
        Me.tb2c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1c
        '
        Me.tb1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1c.ForeColor = System.Drawing.Color.Blue
        Me.tb1c.Location = New System.Drawing.Point(1, 1)
        Me.tb1c.Name = "tb1c"
        Me.tb1c.Size = New System.Drawing.Size(138, 35)
        Me.tb1c.TabIndex = 2437
        Me.tb1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'groep2a
        '
        Me.groep2a.BackColor = System.Drawing.Color.Black
        Me.groep2a.Controls.Add(Me.tb11b)
        Me.groep2a.Controls.Add(Me.tb10b)
        Me.groep2a.Controls.Add(Me.tb9b)
        Me.groep2a.Controls.Add(Me.tb8b)
        Me.groep2a.Controls.Add(Me.tb7b)
        Me.groep2a.Controls.Add(Me.tb6b)
        Me.groep2a.Controls.Add(Me.tb5b)
        Me.groep2a.Controls.Add(Me.tb4b)
        Me.groep2a.Controls.Add(Me.tb3b)
        Me.groep2a.Controls.Add(Me.tb2b)
        Me.groep2a.Controls.Add(Me.tb1b)
        Me.groep2a.Location = New System.Drawing.Point(550, 80)
        Me.groep2a.Name = "groep2a"
        Me.groep2a.Size = New System.Drawing.Size(140, 377)
        Me.groep2a.TabIndex = 4287
        '
        'tb11b
        '
        Me.tb11b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb11b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11b.ForeColor = System.Drawing.Color.Blue
        Me.tb11b.Location = New System.Drawing.Point(1, 341)
        Me.tb11b.Name = "tb11b"
        Me.tb11b.Size = New System.Drawing.Size(138, 35)
        Me.tb11b.TabIndex = 2415
        Me.tb11b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb10b
        '
        Me.tb10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb10b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10b.ForeColor = System.Drawing.Color.Blue
        Me.tb10b.Location = New System.Drawing.Point(1, 307)
        Me.tb10b.Name = "tb10b"
        Me.tb10b.Size = New System.Drawing.Size(138, 35)
        Me.tb10b.TabIndex = 2414
        Me.tb10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9b
        '
        Me.tb9b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb9b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9b.ForeColor = System.Drawing.Color.Blue
        Me.tb9b.Location = New System.Drawing.Point(1, 273)
        Me.tb9b.Name = "tb9b"
        Me.tb9b.Size = New System.Drawing.Size(138, 35)
        Me.tb9b.TabIndex = 2413
        Me.tb9b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb8b
        '
        Me.tb8b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb8b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8b.ForeColor = System.Drawing.Color.Blue
        Me.tb8b.Location = New System.Drawing.Point(1, 239)
        Me.tb8b.Name = "tb8b"
        Me.tb8b.Size = New System.Drawing.Size(138, 35)
        Me.tb8b.TabIndex = 2412
        Me.tb8b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb7b
        '
        Me.tb7b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb7b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7b.ForeColor = System.Drawing.Color.Blue
        Me.tb7b.Location = New System.Drawing.Point(1, 205)
        Me.tb7b.Name = "tb7b"
        Me.tb7b.Size = New System.Drawing.Size(138, 35)
        Me.tb7b.TabIndex = 2411
        Me.tb7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6b
        '
        Me.tb6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb6b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6b.ForeColor = System.Drawing.Color.Blue
        Me.tb6b.Location = New System.Drawing.Point(1, 171)
        Me.tb6b.Name = "tb6b"
        Me.tb6b.Size = New System.Drawing.Size(138, 35)
        Me.tb6b.TabIndex = 2410
        Me.tb6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb5b
        '
        Me.tb5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb5b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5b.ForeColor = System.Drawing.Color.Blue
        Me.tb5b.Location = New System.Drawing.Point(1, 137)
        Me.tb5b.Name = "tb5b"
        Me.tb5b.Size = New System.Drawing.Size(138, 35)
        Me.tb5b.TabIndex = 2409
        Me.tb5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4b
        '
        Me.tb4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4b.ForeColor = System.Drawing.Color.Blue
        Me.tb4b.Location = New System.Drawing.Point(1, 103)
        Me.tb4b.Name = "tb4b"
        Me.tb4b.Size = New System.Drawing.Size(138, 35)
        Me.tb4b.TabIndex = 2408
        Me.tb4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3b
        '
        Me.tb3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3b.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
