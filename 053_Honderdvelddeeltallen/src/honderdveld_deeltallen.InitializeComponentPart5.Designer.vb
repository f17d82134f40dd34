Partial Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveld_deeltallen))
        Me.lb150.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb150.ForeColor = System.Drawing.Color.Red
        Me.lb150.Location = New System.Drawing.Point(446, 198)
        Me.lb150.Name = "lb150"
        Me.lb150.Size = New System.Drawing.Size(44, 44)
        Me.lb150.TabIndex = 1401
        Me.lb150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb149
        '
        Me.lb149.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb149.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb149.ForeColor = System.Drawing.Color.Red
        Me.lb149.Location = New System.Drawing.Point(397, 198)
        Me.lb149.Name = "lb149"
        Me.lb149.Size = New System.Drawing.Size(44, 44)
        Me.lb149.TabIndex = 1400
        Me.lb149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb148
        '
        Me.lb148.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb148.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb148.ForeColor = System.Drawing.Color.Red
        Me.lb148.Location = New System.Drawing.Point(349, 198)
        Me.lb148.Name = "lb148"
        Me.lb148.Size = New System.Drawing.Size(44, 44)
        Me.lb148.TabIndex = 1399
        Me.lb148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb147
        '
        Me.lb147.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb147.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb147.ForeColor = System.Drawing.Color.Red
        Me.lb147.Location = New System.Drawing.Point(301, 198)
        Me.lb147.Name = "lb147"
        Me.lb147.Size = New System.Drawing.Size(44, 44)
        Me.lb147.TabIndex = 1398
        Me.lb147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb146
        '
        Me.lb146.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb146.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb146.ForeColor = System.Drawing.Color.Red
        Me.lb146.Location = New System.Drawing.Point(253, 198)
        Me.lb146.Name = "lb146"
        Me.lb146.Size = New System.Drawing.Size(44, 44)
        Me.lb146.TabIndex = 1397
        Me.lb146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb145
        '
        Me.lb145.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb145.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb145.ForeColor = System.Drawing.Color.Red
        Me.lb145.Location = New System.Drawing.Point(198, 198)
        Me.lb145.Name = "lb145"
        Me.lb145.Size = New System.Drawing.Size(44, 44)
        Me.lb145.TabIndex = 1396
        Me.lb145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb144
        '
        Me.lb144.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb144.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb144.ForeColor = System.Drawing.Color.Red
        Me.lb144.Location = New System.Drawing.Point(150, 198)
        Me.lb144.Name = "lb144"
        Me.lb144.Size = New System.Drawing.Size(44, 44)
        Me.lb144.TabIndex = 1395
        Me.lb144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb143
        '
        Me.lb143.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb143.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb143.ForeColor = System.Drawing.Color.Red
        Me.lb143.Location = New System.Drawing.Point(102, 198)
        Me.lb143.Name = "lb143"
        Me.lb143.Size = New System.Drawing.Size(44, 44)
        Me.lb143.TabIndex = 1394
        Me.lb143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb142
        '
        Me.lb142.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb142.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb142.ForeColor = System.Drawing.Color.Red
        Me.lb142.Location = New System.Drawing.Point(54, 198)
        Me.lb142.Name = "lb142"
        Me.lb142.Size = New System.Drawing.Size(44, 44)
        Me.lb142.TabIndex = 1393
        Me.lb142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb141
        '
        Me.lb141.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb141.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb141.ForeColor = System.Drawing.Color.Red
        Me.lb141.Location = New System.Drawing.Point(6, 198)
        Me.lb141.Name = "lb141"
        Me.lb141.Size = New System.Drawing.Size(44, 44)
        Me.lb141.TabIndex = 1392
        Me.lb141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb140
        '
        Me.lb140.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb140.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb140.ForeColor = System.Drawing.Color.Red
        Me.lb140.Location = New System.Drawing.Point(446, 151)
        Me.lb140.Name = "lb140"
        Me.lb140.Size = New System.Drawing.Size(44, 44)
        Me.lb140.TabIndex = 1391
        Me.lb140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb139
        '
        Me.lb139.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb139.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb139.ForeColor = System.Drawing.Color.Red
        Me.lb139.Location = New System.Drawing.Point(397, 151)
        Me.lb139.Name = "lb139"
        Me.lb139.Size = New System.Drawing.Size(44, 44)
        Me.lb139.TabIndex = 1390
        Me.lb139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb138
        '
        Me.lb138.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb138.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb138.ForeColor = System.Drawing.Color.Red
        Me.lb138.Location = New System.Drawing.Point(349, 151)
        Me.lb138.Name = "lb138"
        Me.lb138.Size = New System.Drawing.Size(44, 44)
        Me.lb138.TabIndex = 1389
        Me.lb138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb137
        '
        Me.lb137.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb137.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb137.ForeColor = System.Drawing.Color.Red
        Me.lb137.Location = New System.Drawing.Point(301, 151)
        Me.lb137.Name = "lb137"
        Me.lb137.Size = New System.Drawing.Size(44, 44)
        Me.lb137.TabIndex = 1388
        Me.lb137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb136
        '
        Me.lb136.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb136.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb136.ForeColor = System.Drawing.Color.Red
        Me.lb136.Location = New System.Drawing.Point(253, 151)
        Me.lb136.Name = "lb136"
        Me.lb136.Size = New System.Drawing.Size(44, 44)
        Me.lb136.TabIndex = 1387
        Me.lb136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb135
        '
        Me.lb135.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb135.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb135.ForeColor = System.Drawing.Color.Red
        Me.lb135.Location = New System.Drawing.Point(198, 151)
        Me.lb135.Name = "lb135"
        Me.lb135.Size = New System.Drawing.Size(44, 44)
        Me.lb135.TabIndex = 1386
        Me.lb135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb134
        '
        Me.lb134.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb134.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb134.ForeColor = System.Drawing.Color.Red
        Me.lb134.Location = New System.Drawing.Point(150, 151)
        Me.lb134.Name = "lb134"
        Me.lb134.Size = New System.Drawing.Size(44, 44)
        Me.lb134.TabIndex = 1385
        Me.lb134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb133
        '
        Me.lb133.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb133.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb133.ForeColor = System.Drawing.Color.Red
        Me.lb133.Location = New System.Drawing.Point(102, 151)
        Me.lb133.Name = "lb133"
        Me.lb133.Size = New System.Drawing.Size(44, 44)
        Me.lb133.TabIndex = 1384
        Me.lb133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb132
        '
        Me.lb132.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb132.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb132.ForeColor = System.Drawing.Color.Red
        Me.lb132.Location = New System.Drawing.Point(54, 151)
        Me.lb132.Name = "lb132"
        Me.lb132.Size = New System.Drawing.Size(44, 44)
        Me.lb132.TabIndex = 1383
        Me.lb132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb131
        '
        Me.lb131.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb131.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb131.ForeColor = System.Drawing.Color.Red
        Me.lb131.Location = New System.Drawing.Point(6, 151)
        Me.lb131.Name = "lb131"
        Me.lb131.Size = New System.Drawing.Size(44, 44)
        Me.lb131.TabIndex = 1382
        Me.lb131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb130
        '
        Me.lb130.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb130.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb130.ForeColor = System.Drawing.Color.Red
        Me.lb130.Location = New System.Drawing.Point(446, 104)
        Me.lb130.Name = "lb130"
        Me.lb130.Size = New System.Drawing.Size(44, 44)
        Me.lb130.TabIndex = 1381
        Me.lb130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb129
        '
        Me.lb129.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb129.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb129.ForeColor = System.Drawing.Color.Red
        Me.lb129.Location = New System.Drawing.Point(397, 104)
        Me.lb129.Name = "lb129"
        Me.lb129.Size = New System.Drawing.Size(44, 44)
        Me.lb129.TabIndex = 1380
        Me.lb129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb128
        '
        Me.lb128.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb128.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb128.ForeColor = System.Drawing.Color.Red
        Me.lb128.Location = New System.Drawing.Point(349, 104)
        Me.lb128.Name = "lb128"
        Me.lb128.Size = New System.Drawing.Size(44, 44)
        Me.lb128.TabIndex = 1379
        Me.lb128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb127
        '
        Me.lb127.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb127.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb127.ForeColor = System.Drawing.Color.Red
        Me.lb127.Location = New System.Drawing.Point(301, 104)
        Me.lb127.Name = "lb127"
        Me.lb127.Size = New System.Drawing.Size(44, 44)
        Me.lb127.TabIndex = 1378
        Me.lb127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb126
        '
        Me.lb126.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb126.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb126.ForeColor = System.Drawing.Color.Red
        Me.lb126.Location = New System.Drawing.Point(253, 104)
        Me.lb126.Name = "lb126"
        Me.lb126.Size = New System.Drawing.Size(44, 44)
        Me.lb126.TabIndex = 1377
        Me.lb126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb125
        '
        Me.lb125.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb125.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb125.ForeColor = System.Drawing.Color.Red
        Me.lb125.Location = New System.Drawing.Point(198, 104)
        Me.lb125.Name = "lb125"
        Me.lb125.Size = New System.Drawing.Size(44, 44)
        Me.lb125.TabIndex = 1376
        Me.lb125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb124
        '
        Me.lb124.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb124.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb124.ForeColor = System.Drawing.Color.Red
        Me.lb124.Location = New System.Drawing.Point(150, 104)
        Me.lb124.Name = "lb124"
        Me.lb124.Size = New System.Drawing.Size(44, 44)
        Me.lb124.TabIndex = 1375
        Me.lb124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb123
        '
        Me.lb123.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb123.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb123.ForeColor = System.Drawing.Color.Red
        Me.lb123.Location = New System.Drawing.Point(102, 104)
        Me.lb123.Name = "lb123"
        Me.lb123.Size = New System.Drawing.Size(44, 44)
        Me.lb123.TabIndex = 1374
        Me.lb123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb122
        '
        Me.lb122.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb122.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb122.ForeColor = System.Drawing.Color.Red
        Me.lb122.Location = New System.Drawing.Point(54, 104)
        Me.lb122.Name = "lb122"
        Me.lb122.Size = New System.Drawing.Size(44, 44)
        Me.lb122.TabIndex = 1373
        Me.lb122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb121
        '
        Me.lb121.BackColor = System.Drawing.Color.Aqua
        Me.lb121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb121.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb121.ForeColor = System.Drawing.Color.Red
        Me.lb121.Location = New System.Drawing.Point(6, 104)
        Me.lb121.Name = "lb121"
        Me.lb121.Size = New System.Drawing.Size(44, 44)
        Me.lb121.TabIndex = 1372
        Me.lb121.Text = "?"
        Me.lb121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb120
        '
        Me.lb120.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb120.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb120.ForeColor = System.Drawing.Color.Red
        Me.lb120.Location = New System.Drawing.Point(446, 57)
        Me.lb120.Name = "lb120"
        Me.lb120.Size = New System.Drawing.Size(44, 44)
        Me.lb120.TabIndex = 1371
        Me.lb120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb119
        '
        Me.lb119.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb119.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb119.ForeColor = System.Drawing.Color.Red
        Me.lb119.Location = New System.Drawing.Point(397, 57)
        Me.lb119.Name = "lb119"
        Me.lb119.Size = New System.Drawing.Size(44, 44)
        Me.lb119.TabIndex = 1370
        Me.lb119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb118
        '
        Me.lb118.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb118.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb118.ForeColor = System.Drawing.Color.Red
        Me.lb118.Location = New System.Drawing.Point(349, 57)
        Me.lb118.Name = "lb118"
        Me.lb118.Size = New System.Drawing.Size(44, 44)
        Me.lb118.TabIndex = 1369
        Me.lb118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb117
        '
        Me.lb117.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb117.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb117.ForeColor = System.Drawing.Color.Red
        Me.lb117.Location = New System.Drawing.Point(301, 57)
        Me.lb117.Name = "lb117"
        Me.lb117.Size = New System.Drawing.Size(44, 44)
        Me.lb117.TabIndex = 1368
        Me.lb117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb116
        '
        Me.lb116.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb116.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb116.ForeColor = System.Drawing.Color.Red
        Me.lb116.Location = New System.Drawing.Point(253, 57)
        Me.lb116.Name = "lb116"
        Me.lb116.Size = New System.Drawing.Size(44, 44)
        Me.lb116.TabIndex = 1367
        Me.lb116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb115
        '
        Me.lb115.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb115.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb115.ForeColor = System.Drawing.Color.Red
        Me.lb115.Location = New System.Drawing.Point(198, 57)
        Me.lb115.Name = "lb115"
        Me.lb115.Size = New System.Drawing.Size(44, 44)
        Me.lb115.TabIndex = 1366
        Me.lb115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb114
        '
        Me.lb114.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb114.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb114.ForeColor = System.Drawing.Color.Red
        Me.lb114.Location = New System.Drawing.Point(150, 57)
        Me.lb114.Name = "lb114"
        Me.lb114.Size = New System.Drawing.Size(44, 44)
        Me.lb114.TabIndex = 1365
        Me.lb114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb113
        '
        Me.lb113.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb113.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb113.ForeColor = System.Drawing.Color.Red
        Me.lb113.Location = New System.Drawing.Point(102, 57)
        Me.lb113.Name = "lb113"
        Me.lb113.Size = New System.Drawing.Size(44, 44)
        Me.lb113.TabIndex = 1364
        Me.lb113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb112
        '
        Me.lb112.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb112.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb112.ForeColor = System.Drawing.Color.Red
        Me.lb112.Location = New System.Drawing.Point(54, 57)
        Me.lb112.Name = "lb112"
        Me.lb112.Size = New System.Drawing.Size(44, 44)
        Me.lb112.TabIndex = 1363
        Me.lb112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb110
        '
        Me.lb110.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb110.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb110.ForeColor = System.Drawing.Color.Red
        Me.lb110.Location = New System.Drawing.Point(446, 10)
        Me.lb110.Name = "lb110"
        Me.lb110.Size = New System.Drawing.Size(44, 44)
        Me.lb110.TabIndex = 1362
        Me.lb110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb109
        '
        Me.lb109.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb109.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb109.ForeColor = System.Drawing.Color.Red
        Me.lb109.Location = New System.Drawing.Point(397, 10)
        Me.lb109.Name = "lb109"
        Me.lb109.Size = New System.Drawing.Size(44, 44)
        Me.lb109.TabIndex = 1361
        Me.lb109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb108
        '
        Me.lb108.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb108.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb108.ForeColor = System.Drawing.Color.Red
        Me.lb108.Location = New System.Drawing.Point(349, 10)
        Me.lb108.Name = "lb108"
        Me.lb108.Size = New System.Drawing.Size(44, 44)
        Me.lb108.TabIndex = 1360
        Me.lb108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb107
        '
        Me.lb107.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb107.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb107.ForeColor = System.Drawing.Color.Red
        Me.lb107.Location = New System.Drawing.Point(301, 10)
        Me.lb107.Name = "lb107"
        Me.lb107.Size = New System.Drawing.Size(44, 44)
        Me.lb107.TabIndex = 1359
        Me.lb107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb106
        '
        Me.lb106.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb106.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb106.ForeColor = System.Drawing.Color.Red
        Me.lb106.Location = New System.Drawing.Point(253, 10)
        Me.lb106.Name = "lb106"
        Me.lb106.Size = New System.Drawing.Size(44, 44)
        Me.lb106.TabIndex = 1358
        Me.lb106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb105
        '
        Me.lb105.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb105.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb105.ForeColor = System.Drawing.Color.Red
        Me.lb105.Location = New System.Drawing.Point(197, 10)
        Me.lb105.Name = "lb105"
        Me.lb105.Size = New System.Drawing.Size(44, 44)
        Me.lb105.TabIndex = 1357
        Me.lb105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb104
        '
        Me.lb104.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb104.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb104.ForeColor = System.Drawing.Color.Red
        Me.lb104.Location = New System.Drawing.Point(150, 10)
        Me.lb104.Name = "lb104"
        Me.lb104.Size = New System.Drawing.Size(44, 44)
        Me.lb104.TabIndex = 1356
        Me.lb104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb103
        '
        Me.lb103.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb103.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb103.ForeColor = System.Drawing.Color.Red
        Me.lb103.Location = New System.Drawing.Point(102, 10)
        Me.lb103.Name = "lb103"
        Me.lb103.Size = New System.Drawing.Size(44, 44)
        Me.lb103.TabIndex = 1355
        Me.lb103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb102
        '
        Me.lb102.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb102.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb102.ForeColor = System.Drawing.Color.Red
        Me.lb102.Location = New System.Drawing.Point(54, 10)
        Me.lb102.Name = "lb102"
        Me.lb102.Size = New System.Drawing.Size(44, 44)
        Me.lb102.TabIndex = 1354
        Me.lb102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb101
        '
        Me.lb101.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb101.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb101.ForeColor = System.Drawing.Color.Red
        Me.lb101.Location = New System.Drawing.Point(6, 10)
        Me.lb101.Name = "lb101"
        Me.lb101.Size = New System.Drawing.Size(44, 44)
        Me.lb101.TabIndex = 1353
        Me.lb101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.evaluatiepanel.TabIndex = 5134
        Me.evaluatiepanel.Visible = False
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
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
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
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
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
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
        Me.lbEv1.Location = New System.Drawing.Point(582, 2)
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
        Me.webpanel.TabIndex = 5135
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
        Me.tbCyrono.Text = "http://leersoftware.example/"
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
        Me.naampanel.Controls.Add(Me.Label5)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5139
        '
        'tijd
        '
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(73, 679)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        '
        'tempo
        '
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(47, 679)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(27, 677)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 5126
        Me.Label5.Text = "+"
        Me.Label5.Visible = False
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
        Me.Panelx.Controls.Add(Me.Label6)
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
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(183, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(179, 40)
        Me.Label6.TabIndex = 3718
        Me.Label6.Text = "familienaam :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam3
        '
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knipp" & _
            "ert  je  familienaam."
        Me.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbFam
        '
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        '
        'Naam5
        '
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Name = "Naam5"
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TabIndex = 3713
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam2
        '
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam2.ForeColor = System.Drawing.Color.Blue
        Me.Naam2.Location = New System.Drawing.Point(2, 111)
        Me.Naam2.Name = "Naam2"
        Me.Naam2.Size = New System.Drawing.Size(360, 102)
        Me.Naam2.TabIndex = 3714
        Me.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panely
        '
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Controls.Add(Me.pic)
    End Sub
End Class
