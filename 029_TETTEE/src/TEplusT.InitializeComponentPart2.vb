Partial Public Class TEplusT
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusT))
        '
        'lb8a1
        '
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Location = New System.Drawing.Point(264, 318)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(260, 34)
        Me.lb8a1.TabIndex = 2395
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = False
        '
        'lb7a2
        '
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a2.ForeColor = System.Drawing.Color.Black
        Me.lb7a2.Location = New System.Drawing.Point(2, 352)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(260, 34)
        Me.lb7a2.TabIndex = 2394
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = False
        '
        'lb7a3
        '
        Me.lb7a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a3.ForeColor = System.Drawing.Color.Red
        Me.lb7a3.Location = New System.Drawing.Point(2, 386)
        Me.lb7a3.Name = "lb7a3"
        Me.lb7a3.Size = New System.Drawing.Size(260, 36)
        Me.lb7a3.TabIndex = 2393
        Me.lb7a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a3.Visible = False
        '
        'lb7a1
        '
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Location = New System.Drawing.Point(2, 318)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(260, 34)
        Me.lb7a1.TabIndex = 2392
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.Visible = False
        '
        'lb6a2
        '
        Me.lb6a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a2.ForeColor = System.Drawing.Color.Black
        Me.lb6a2.Location = New System.Drawing.Point(264, 247)
        Me.lb6a2.Name = "lb6a2"
        Me.lb6a2.Size = New System.Drawing.Size(260, 34)
        Me.lb6a2.TabIndex = 2391
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.Visible = False
        '
        'lb6a3
        '
        Me.lb6a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a3.ForeColor = System.Drawing.Color.Red
        Me.lb6a3.Location = New System.Drawing.Point(264, 281)
        Me.lb6a3.Name = "lb6a3"
        Me.lb6a3.Size = New System.Drawing.Size(260, 36)
        Me.lb6a3.TabIndex = 2390
        Me.lb6a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a3.Visible = False
        '
        'lb6a1
        '
        Me.lb6a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a1.ForeColor = System.Drawing.Color.Black
        Me.lb6a1.Location = New System.Drawing.Point(264, 213)
        Me.lb6a1.Name = "lb6a1"
        Me.lb6a1.Size = New System.Drawing.Size(260, 34)
        Me.lb6a1.TabIndex = 2389
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = False
        '
        'lb5a2
        '
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a2.ForeColor = System.Drawing.Color.Black
        Me.lb5a2.Location = New System.Drawing.Point(2, 247)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(260, 34)
        Me.lb5a2.TabIndex = 2388
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = False
        '
        'lb5a3
        '
        Me.lb5a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a3.ForeColor = System.Drawing.Color.Red
        Me.lb5a3.Location = New System.Drawing.Point(2, 281)
        Me.lb5a3.Name = "lb5a3"
        Me.lb5a3.Size = New System.Drawing.Size(260, 36)
        Me.lb5a3.TabIndex = 2387
        Me.lb5a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a3.Visible = False
        '
        'lb5a1
        '
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Location = New System.Drawing.Point(2, 213)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(260, 34)
        Me.lb5a1.TabIndex = 2386
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.Visible = False
        '
        'lb4a2
        '
        Me.lb4a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a2.ForeColor = System.Drawing.Color.Black
        Me.lb4a2.Location = New System.Drawing.Point(264, 142)
        Me.lb4a2.Name = "lb4a2"
        Me.lb4a2.Size = New System.Drawing.Size(260, 34)
        Me.lb4a2.TabIndex = 2385
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.Visible = False
        '
        'lb4a3
        '
        Me.lb4a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a3.ForeColor = System.Drawing.Color.Red
        Me.lb4a3.Location = New System.Drawing.Point(264, 176)
        Me.lb4a3.Name = "lb4a3"
        Me.lb4a3.Size = New System.Drawing.Size(260, 36)
        Me.lb4a3.TabIndex = 2384
        Me.lb4a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a3.Visible = False
        '
        'lb4a1
        '
        Me.lb4a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a1.ForeColor = System.Drawing.Color.Black
        Me.lb4a1.Location = New System.Drawing.Point(264, 108)
        Me.lb4a1.Name = "lb4a1"
        Me.lb4a1.Size = New System.Drawing.Size(260, 34)
        Me.lb4a1.TabIndex = 2383
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = False
        '
        'lb3a2
        '
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a2.ForeColor = System.Drawing.Color.Black
        Me.lb3a2.Location = New System.Drawing.Point(2, 142)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(260, 34)
        Me.lb3a2.TabIndex = 2382
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = False
        '
        'lb3a3
        '
        Me.lb3a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a3.ForeColor = System.Drawing.Color.Red
        Me.lb3a3.Location = New System.Drawing.Point(2, 176)
        Me.lb3a3.Name = "lb3a3"
        Me.lb3a3.Size = New System.Drawing.Size(260, 36)
        Me.lb3a3.TabIndex = 2381
        Me.lb3a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a3.Visible = False
        '
        'lb3a1
        '
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Location = New System.Drawing.Point(2, 108)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(260, 34)
        Me.lb3a1.TabIndex = 2380
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.Visible = False
        '
        'lb2a2
        '
        Me.lb2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a2.ForeColor = System.Drawing.Color.Black
        Me.lb2a2.Location = New System.Drawing.Point(264, 37)
        Me.lb2a2.Name = "lb2a2"
        Me.lb2a2.Size = New System.Drawing.Size(260, 34)
        Me.lb2a2.TabIndex = 2379
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.Visible = False
        '
        'lb2a3
        '
        Me.lb2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a3.ForeColor = System.Drawing.Color.Red
        Me.lb2a3.Location = New System.Drawing.Point(264, 71)
        Me.lb2a3.Name = "lb2a3"
        Me.lb2a3.Size = New System.Drawing.Size(260, 36)
        Me.lb2a3.TabIndex = 2378
        Me.lb2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a3.Visible = False
        '
        'lb2a1
        '
        Me.lb2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a1.ForeColor = System.Drawing.Color.Black
        Me.lb2a1.Location = New System.Drawing.Point(264, 3)
        Me.lb2a1.Name = "lb2a1"
        Me.lb2a1.Size = New System.Drawing.Size(260, 34)
        Me.lb2a1.TabIndex = 2377
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = False
        '
        'lb1a2
        '
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a2.ForeColor = System.Drawing.Color.Black
        Me.lb1a2.Location = New System.Drawing.Point(2, 37)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(260, 34)
        Me.lb1a2.TabIndex = 2376
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = False
        '
        'lb1a3
        '
        Me.lb1a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a3.ForeColor = System.Drawing.Color.Red
        Me.lb1a3.Location = New System.Drawing.Point(2, 71)
        Me.lb1a3.Name = "lb1a3"
        Me.lb1a3.Size = New System.Drawing.Size(260, 36)
        Me.lb1a3.TabIndex = 2375
        Me.lb1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a3.Visible = False
        '
        'lb1a1
        '
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Location = New System.Drawing.Point(2, 3)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(260, 34)
        Me.lb1a1.TabIndex = 2374
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.Visible = False
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(264, 108)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(260, 104)
        Me.lb4a.TabIndex = 2373
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(3, 108)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(260, 104)
        Me.lb3a.TabIndex = 2372
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(264, 213)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(260, 104)
        Me.lb6a.TabIndex = 2371
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(3, 213)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(260, 104)
        Me.lb5a.TabIndex = 2370
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(264, 423)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(260, 103)
        Me.lb10a.TabIndex = 2369
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(3, 423)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(260, 103)
        Me.lb9a.TabIndex = 2368
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(264, 318)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(260, 104)
        Me.lb8a.TabIndex = 2367
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 318)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(260, 104)
        Me.lb7a.TabIndex = 2366
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(264, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(260, 104)
        Me.lb2a.TabIndex = 2365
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
        Me.lb1a.TabIndex = 2364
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
        Me.info.Size = New System.Drawing.Size(319, 134)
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
        Me.lb9.Location = New System.Drawing.Point(814, 136)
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
        Me.lb2.Location = New System.Drawing.Point(655, 185)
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
        Me.lb10.Location = New System.Drawing.Point(814, 185)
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
        Me.lb11.Location = New System.Drawing.Point(814, 233)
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
        Me.lb3.Location = New System.Drawing.Point(655, 233)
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
        Me.lb1.Location = New System.Drawing.Point(655, 136)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(160, 50)
        Me.lb1.TabIndex = 2346
        Me.lb1.Text = "1"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.Panel2c)
        Me.Panel2.Controls.Add(Me.Panel2b)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(13, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(870, 529)
        Me.Panel2.TabIndex = 4356
        Me.Panel2.Visible = False
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2a.Controls.Add(Me.Label1)
        Me.Panel2a.Controls.Add(Me.Label2)
        Me.Panel2a.Controls.Add(Me.is1)
        Me.Panel2a.Controls.Add(Me.ook)
        Me.Panel2a.Controls.Add(Me.dus)
        Me.Panel2a.Controls.Add(Me.oef)
        Me.Panel2a.Controls.Add(Me.weet)
        Me.Panel2a.Controls.Add(Me.fout1b)
        Me.Panel2a.Controls.Add(Me.goed1b)
        Me.Panel2a.Controls.Add(Me.goed2b)
        Me.Panel2a.Controls.Add(Me.goed3b)
        Me.Panel2a.Controls.Add(Me.Panel2a6)
        Me.Panel2a.Controls.Add(Me.Panel2a5)
        Me.Panel2a.Controls.Add(Me.Panel2a4)
        Me.Panel2a.Controls.Add(Me.Panel2a3)
        Me.Panel2a.Controls.Add(Me.Panel2a2)
        Me.Panel2a.Controls.Add(Me.Panel2a1)
        Me.Panel2a.Location = New System.Drawing.Point(3, 3)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(864, 523)
        Me.Panel2a.TabIndex = 4371
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Magenta
        Me.Label1.Location = New System.Drawing.Point(592, 420)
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
        Me.Label2.Location = New System.Drawing.Point(590, 300)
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
        Me.is1.Location = New System.Drawing.Point(590, 180)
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
        Me.ook.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook.ForeColor = System.Drawing.Color.Blue
        Me.ook.Location = New System.Drawing.Point(110, 420)
        Me.ook.Name = "ook"
        Me.ook.Size = New System.Drawing.Size(200, 50)
        Me.ook.TabIndex = 4396
        Me.ook.Text = "E n     o o k :"
        Me.ook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dus
        '
        Me.dus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus.ForeColor = System.Drawing.Color.Blue
        Me.dus.Location = New System.Drawing.Point(110, 300)
        Me.dus.Name = "dus"
        Me.dus.Size = New System.Drawing.Size(200, 50)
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
        Me.oef.Location = New System.Drawing.Point(333, 90)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(192, 56)
        Me.oef.TabIndex = 4394
        Me.oef.Text = "50 + 30"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'weet
        '
        Me.weet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.weet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.weet.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weet.ForeColor = System.Drawing.Color.Blue
        Me.weet.Location = New System.Drawing.Point(110, 180)
        Me.weet.Name = "weet"
        Me.weet.Size = New System.Drawing.Size(200, 50)
        Me.weet.TabIndex = 4393
        Me.weet.Text = "I k   w e e t  :"
        Me.weet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(20, 285)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(42, 42)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4392
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'goed1b
        '
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(9, 272)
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
        Me.goed2b.Location = New System.Drawing.Point(9, 368)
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
        Me.goed3b.Location = New System.Drawing.Point(1, 120)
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
        Me.Panel2a6.Controls.Add(Me.somE2)
        Me.Panel2a6.Controls.Add(Me.somT2)
        Me.Panel2a6.Location = New System.Drawing.Point(720, 300)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a6.TabIndex = 1928
        '
        'somE2
        '
        Me.somE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE2.ForeColor = System.Drawing.Color.Blue
        Me.somE2.Location = New System.Drawing.Point(27, 2)
        Me.somE2.Name = "somE2"
        Me.somE2.Size = New System.Drawing.Size(26, 48)
        Me.somE2.TabIndex = 2442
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
        Me.somT2.TabIndex = 2441
        Me.somT2.Text = "8"
        Me.somT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.somE1)
        Me.Panel2a5.Controls.Add(Me.somT1)
        Me.Panel2a5.Location = New System.Drawing.Point(720, 180)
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
        Me.Panel2a4.Controls.Add(Me.somE3)
        Me.Panel2a4.Controls.Add(Me.somT3)
        Me.Panel2a4.Location = New System.Drawing.Point(720, 420)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a4.TabIndex = 1924
        '
        'somE3
        '
        Me.somE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE3.ForeColor = System.Drawing.Color.Blue
        Me.somE3.Location = New System.Drawing.Point(27, 2)
        Me.somE3.Name = "somE3"
        Me.somE3.Size = New System.Drawing.Size(26, 48)
        Me.somE3.TabIndex = 2444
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
        Me.somT3.TabIndex = 2443
        Me.somT3.Text = "8"
        Me.somT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.E3)
        Me.Panel2a3.Controls.Add(Me.T3)
        Me.Panel2a3.Controls.Add(Me.E4)
        Me.Panel2a3.Controls.Add(Me.T4)
        Me.Panel2a3.Controls.Add(Me.plus3)
        Me.Panel2a3.Location = New System.Drawing.Point(330, 420)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a3.TabIndex = 1922
        '
        'E3
        '
        Me.E3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.ForeColor = System.Drawing.Color.Blue
        Me.E3.Location = New System.Drawing.Point(32, 2)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(32, 48)
        Me.E3.TabIndex = 2447
        Me.E3.Text = "8"
        Me.E3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Red
        Me.T3.Location = New System.Drawing.Point(2, 2)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(50, 48)
        Me.T3.TabIndex = 2446
        Me.T3.Text = "8"
        Me.T3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E4
        '
        Me.E4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.ForeColor = System.Drawing.Color.Blue
        Me.E4.Location = New System.Drawing.Point(134, 2)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(30, 48)
        Me.E4.TabIndex = 2445
        Me.E4.Text = "8"
        Me.E4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.ForeColor = System.Drawing.Color.Red
        Me.T4.Location = New System.Drawing.Point(104, 2)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(50, 48)
        Me.T4.TabIndex = 2444
        Me.T4.Text = "8"
        Me.T4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel2a2.Controls.Add(Me.T1)
        Me.Panel2a2.Controls.Add(Me.plus2)
        Me.Panel2a2.Controls.Add(Me.T2)
        Me.Panel2a2.Location = New System.Drawing.Point(330, 300)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a2.TabIndex = 5
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Red
        Me.T1.Location = New System.Drawing.Point(2, 2)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(64, 48)
        Me.T1.TabIndex = 2434
        Me.T1.Text = "50"
        Me.T1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2
        '
        Me.plus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Magenta
        Me.plus2.Location = New System.Drawing.Point(66, 2)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(34, 48)
        Me.plus2.TabIndex = 2433
        Me.plus2.Text = "+"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Red
        Me.T2.Location = New System.Drawing.Point(100, 2)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(64, 48)
        Me.T2.TabIndex = 2432
        Me.T2.Text = "30"
        Me.T2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.E1)
        Me.Panel2a1.Controls.Add(Me.plus1)
        Me.Panel2a1.Controls.Add(Me.E2)
        Me.Panel2a1.Location = New System.Drawing.Point(330, 180)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a1.TabIndex = 4
        '
        'E1
        '
        Me.E1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.Blue
        Me.E1.Location = New System.Drawing.Point(2, 2)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(64, 48)
        Me.E1.TabIndex = 2411
        Me.E1.Text = "5"
        Me.E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Magenta
        Me.plus1.Location = New System.Drawing.Point(64, 2)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(36, 48)
        Me.plus1.TabIndex = 2410
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.Blue
        Me.E2.Location = New System.Drawing.Point(100, 2)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(64, 48)
        Me.E2.TabIndex = 2409
        Me.E2.Text = "?"
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2c
        '
        Me.Panel2c.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2c.Controls.Add(Me.want2)
        Me.Panel2c.Controls.Add(Me.Panel11)
        Me.Panel2c.Controls.Add(Me.Label30)
        Me.Panel2c.Controls.Add(Me.Panel12)
        Me.Panel2c.Controls.Add(Me.Panel8)
        Me.Panel2c.Controls.Add(Me.Label20)
        Me.Panel2c.Controls.Add(Me.Panel9)
        Me.Panel2c.Controls.Add(Me.Panel5)
        Me.Panel2c.Controls.Add(Me.Label10)
        Me.Panel2c.Controls.Add(Me.Panel7)
        Me.Panel2c.Controls.Add(Me.Panel13)
        Me.Panel2c.Controls.Add(Me.oef2d)
        Me.Panel2c.Controls.Add(Me.Label25)
        Me.Panel2c.Controls.Add(Me.want1)
        Me.Panel2c.Controls.Add(Me.oef1d)
        Me.Panel2c.Controls.Add(Me.fout1d)
        Me.Panel2c.Controls.Add(Me.goed1d)
    End Sub

End Class
