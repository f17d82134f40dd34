Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.lb190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb189
        '
        Me.lb189.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb189.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb189.ForeColor = System.Drawing.Color.Red
        Me.lb189.Location = New System.Drawing.Point(397, 398)
        Me.lb189.Name = "lb189"
        Me.lb189.Size = New System.Drawing.Size(44, 44)
        Me.lb189.TabIndex = 1441
        Me.lb189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb188
        '
        Me.lb188.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb188.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb188.ForeColor = System.Drawing.Color.Red
        Me.lb188.Location = New System.Drawing.Point(349, 398)
        Me.lb188.Name = "lb188"
        Me.lb188.Size = New System.Drawing.Size(44, 44)
        Me.lb188.TabIndex = 1440
        Me.lb188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb187
        '
        Me.lb187.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb187.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb187.ForeColor = System.Drawing.Color.Red
        Me.lb187.Location = New System.Drawing.Point(301, 398)
        Me.lb187.Name = "lb187"
        Me.lb187.Size = New System.Drawing.Size(44, 44)
        Me.lb187.TabIndex = 1439
        Me.lb187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb186
        '
        Me.lb186.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb186.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb186.ForeColor = System.Drawing.Color.Red
        Me.lb186.Location = New System.Drawing.Point(253, 398)
        Me.lb186.Name = "lb186"
        Me.lb186.Size = New System.Drawing.Size(44, 44)
        Me.lb186.TabIndex = 1438
        Me.lb186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb185
        '
        Me.lb185.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb185.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb185.ForeColor = System.Drawing.Color.Red
        Me.lb185.Location = New System.Drawing.Point(198, 398)
        Me.lb185.Name = "lb185"
        Me.lb185.Size = New System.Drawing.Size(44, 44)
        Me.lb185.TabIndex = 1437
        Me.lb185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb184
        '
        Me.lb184.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb184.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb184.ForeColor = System.Drawing.Color.Red
        Me.lb184.Location = New System.Drawing.Point(150, 398)
        Me.lb184.Name = "lb184"
        Me.lb184.Size = New System.Drawing.Size(44, 44)
        Me.lb184.TabIndex = 1436
        Me.lb184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb183
        '
        Me.lb183.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb183.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb183.ForeColor = System.Drawing.Color.Red
        Me.lb183.Location = New System.Drawing.Point(102, 398)
        Me.lb183.Name = "lb183"
        Me.lb183.Size = New System.Drawing.Size(44, 44)
        Me.lb183.TabIndex = 1435
        Me.lb183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb182
        '
        Me.lb182.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb182.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb182.ForeColor = System.Drawing.Color.Red
        Me.lb182.Location = New System.Drawing.Point(54, 398)
        Me.lb182.Name = "lb182"
        Me.lb182.Size = New System.Drawing.Size(44, 44)
        Me.lb182.TabIndex = 1434
        Me.lb182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb181
        '
        Me.lb181.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb181.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb181.ForeColor = System.Drawing.Color.Red
        Me.lb181.Location = New System.Drawing.Point(6, 398)
        Me.lb181.Name = "lb181"
        Me.lb181.Size = New System.Drawing.Size(44, 44)
        Me.lb181.TabIndex = 1433
        Me.lb181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb180
        '
        Me.lb180.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb180.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb180.ForeColor = System.Drawing.Color.Red
        Me.lb180.Location = New System.Drawing.Point(446, 350)
        Me.lb180.Name = "lb180"
        Me.lb180.Size = New System.Drawing.Size(44, 44)
        Me.lb180.TabIndex = 1432
        Me.lb180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb179
        '
        Me.lb179.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb179.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb179.ForeColor = System.Drawing.Color.Red
        Me.lb179.Location = New System.Drawing.Point(397, 350)
        Me.lb179.Name = "lb179"
        Me.lb179.Size = New System.Drawing.Size(44, 44)
        Me.lb179.TabIndex = 1431
        Me.lb179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb178
        '
        Me.lb178.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb178.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb178.ForeColor = System.Drawing.Color.Red
        Me.lb178.Location = New System.Drawing.Point(349, 350)
        Me.lb178.Name = "lb178"
        Me.lb178.Size = New System.Drawing.Size(44, 44)
        Me.lb178.TabIndex = 1430
        Me.lb178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb177
        '
        Me.lb177.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb177.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb177.ForeColor = System.Drawing.Color.Red
        Me.lb177.Location = New System.Drawing.Point(301, 350)
        Me.lb177.Name = "lb177"
        Me.lb177.Size = New System.Drawing.Size(44, 44)
        Me.lb177.TabIndex = 1429
        Me.lb177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb176
        '
        Me.lb176.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb176.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb176.ForeColor = System.Drawing.Color.Red
        Me.lb176.Location = New System.Drawing.Point(253, 350)
        Me.lb176.Name = "lb176"
        Me.lb176.Size = New System.Drawing.Size(44, 44)
        Me.lb176.TabIndex = 1428
        Me.lb176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb175
        '
        Me.lb175.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb175.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb175.ForeColor = System.Drawing.Color.Red
        Me.lb175.Location = New System.Drawing.Point(198, 350)
        Me.lb175.Name = "lb175"
        Me.lb175.Size = New System.Drawing.Size(44, 44)
        Me.lb175.TabIndex = 1427
        Me.lb175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb174
        '
        Me.lb174.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb174.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb174.ForeColor = System.Drawing.Color.Red
        Me.lb174.Location = New System.Drawing.Point(150, 350)
        Me.lb174.Name = "lb174"
        Me.lb174.Size = New System.Drawing.Size(44, 44)
        Me.lb174.TabIndex = 1426
        Me.lb174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb173
        '
        Me.lb173.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb173.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb173.ForeColor = System.Drawing.Color.Red
        Me.lb173.Location = New System.Drawing.Point(102, 350)
        Me.lb173.Name = "lb173"
        Me.lb173.Size = New System.Drawing.Size(44, 44)
        Me.lb173.TabIndex = 1425
        Me.lb173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb172
        '
        Me.lb172.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb172.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb172.ForeColor = System.Drawing.Color.Red
        Me.lb172.Location = New System.Drawing.Point(54, 350)
        Me.lb172.Name = "lb172"
        Me.lb172.Size = New System.Drawing.Size(44, 44)
        Me.lb172.TabIndex = 1424
        Me.lb172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb171
        '
        Me.lb171.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb171.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb171.ForeColor = System.Drawing.Color.Red
        Me.lb171.Location = New System.Drawing.Point(6, 350)
        Me.lb171.Name = "lb171"
        Me.lb171.Size = New System.Drawing.Size(44, 44)
        Me.lb171.TabIndex = 1423
        Me.lb171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb170
        '
        Me.lb170.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb170.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb170.ForeColor = System.Drawing.Color.Red
        Me.lb170.Location = New System.Drawing.Point(446, 303)
        Me.lb170.Name = "lb170"
        Me.lb170.Size = New System.Drawing.Size(44, 44)
        Me.lb170.TabIndex = 1422
        Me.lb170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb169
        '
        Me.lb169.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb169.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb169.ForeColor = System.Drawing.Color.Red
        Me.lb169.Location = New System.Drawing.Point(397, 303)
        Me.lb169.Name = "lb169"
        Me.lb169.Size = New System.Drawing.Size(44, 44)
        Me.lb169.TabIndex = 1421
        Me.lb169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb168
        '
        Me.lb168.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb168.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb168.ForeColor = System.Drawing.Color.Red
        Me.lb168.Location = New System.Drawing.Point(349, 303)
        Me.lb168.Name = "lb168"
        Me.lb168.Size = New System.Drawing.Size(44, 44)
        Me.lb168.TabIndex = 1420
        Me.lb168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb167
        '
        Me.lb167.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb167.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb167.ForeColor = System.Drawing.Color.Red
        Me.lb167.Location = New System.Drawing.Point(301, 303)
        Me.lb167.Name = "lb167"
        Me.lb167.Size = New System.Drawing.Size(44, 44)
        Me.lb167.TabIndex = 1419
        Me.lb167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb166
        '
        Me.lb166.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb166.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb166.ForeColor = System.Drawing.Color.Red
        Me.lb166.Location = New System.Drawing.Point(253, 303)
        Me.lb166.Name = "lb166"
        Me.lb166.Size = New System.Drawing.Size(44, 44)
        Me.lb166.TabIndex = 1418
        Me.lb166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb165
        '
        Me.lb165.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb165.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb165.ForeColor = System.Drawing.Color.Red
        Me.lb165.Location = New System.Drawing.Point(198, 303)
        Me.lb165.Name = "lb165"
        Me.lb165.Size = New System.Drawing.Size(44, 44)
        Me.lb165.TabIndex = 1417
        Me.lb165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb164
        '
        Me.lb164.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb164.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb164.ForeColor = System.Drawing.Color.Red
        Me.lb164.Location = New System.Drawing.Point(150, 303)
        Me.lb164.Name = "lb164"
        Me.lb164.Size = New System.Drawing.Size(44, 44)
        Me.lb164.TabIndex = 1416
        Me.lb164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb163
        '
        Me.lb163.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb163.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb163.ForeColor = System.Drawing.Color.Red
        Me.lb163.Location = New System.Drawing.Point(102, 303)
        Me.lb163.Name = "lb163"
        Me.lb163.Size = New System.Drawing.Size(44, 44)
        Me.lb163.TabIndex = 1415
        Me.lb163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb162
        '
        Me.lb162.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb162.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb162.ForeColor = System.Drawing.Color.Red
        Me.lb162.Location = New System.Drawing.Point(54, 303)
        Me.lb162.Name = "lb162"
        Me.lb162.Size = New System.Drawing.Size(44, 44)
        Me.lb162.TabIndex = 1414
        Me.lb162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb161
        '
        Me.lb161.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb161.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb161.ForeColor = System.Drawing.Color.Red
        Me.lb161.Location = New System.Drawing.Point(6, 303)
        Me.lb161.Name = "lb161"
        Me.lb161.Size = New System.Drawing.Size(44, 44)
        Me.lb161.TabIndex = 1413
        Me.lb161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb160
        '
        Me.lb160.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb160.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb160.ForeColor = System.Drawing.Color.Red
        Me.lb160.Location = New System.Drawing.Point(446, 256)
        Me.lb160.Name = "lb160"
        Me.lb160.Size = New System.Drawing.Size(44, 44)
        Me.lb160.TabIndex = 1412
        Me.lb160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb159
        '
        Me.lb159.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb159.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb159.ForeColor = System.Drawing.Color.Red
        Me.lb159.Location = New System.Drawing.Point(397, 255)
        Me.lb159.Name = "lb159"
        Me.lb159.Size = New System.Drawing.Size(44, 44)
        Me.lb159.TabIndex = 1411
        Me.lb159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb158
        '
        Me.lb158.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb158.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb158.ForeColor = System.Drawing.Color.Red
        Me.lb158.Location = New System.Drawing.Point(349, 255)
        Me.lb158.Name = "lb158"
        Me.lb158.Size = New System.Drawing.Size(44, 44)
        Me.lb158.TabIndex = 1410
        Me.lb158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb157
        '
        Me.lb157.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb157.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb157.ForeColor = System.Drawing.Color.Red
        Me.lb157.Location = New System.Drawing.Point(301, 255)
        Me.lb157.Name = "lb157"
        Me.lb157.Size = New System.Drawing.Size(44, 44)
        Me.lb157.TabIndex = 1409
        Me.lb157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb156
        '
        Me.lb156.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb156.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb156.ForeColor = System.Drawing.Color.Red
        Me.lb156.Location = New System.Drawing.Point(253, 255)
        Me.lb156.Name = "lb156"
        Me.lb156.Size = New System.Drawing.Size(44, 44)
        Me.lb156.TabIndex = 1408
        Me.lb156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb155
        '
        Me.lb155.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb155.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb155.ForeColor = System.Drawing.Color.Red
        Me.lb155.Location = New System.Drawing.Point(198, 255)
        Me.lb155.Name = "lb155"
        Me.lb155.Size = New System.Drawing.Size(44, 44)
        Me.lb155.TabIndex = 1407
        Me.lb155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb154
        '
        Me.lb154.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb154.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb154.ForeColor = System.Drawing.Color.Red
        Me.lb154.Location = New System.Drawing.Point(150, 255)
        Me.lb154.Name = "lb154"
        Me.lb154.Size = New System.Drawing.Size(44, 44)
        Me.lb154.TabIndex = 1406
        Me.lb154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb153
        '
        Me.lb153.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb153.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb153.ForeColor = System.Drawing.Color.Red
        Me.lb153.Location = New System.Drawing.Point(102, 255)
        Me.lb153.Name = "lb153"
        Me.lb153.Size = New System.Drawing.Size(44, 44)
        Me.lb153.TabIndex = 1405
        Me.lb153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb152
        '
        Me.lb152.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb152.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb152.ForeColor = System.Drawing.Color.Red
        Me.lb152.Location = New System.Drawing.Point(54, 255)
        Me.lb152.Name = "lb152"
        Me.lb152.Size = New System.Drawing.Size(44, 44)
        Me.lb152.TabIndex = 1404
        Me.lb152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb151
        '
        Me.lb151.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb151.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb151.ForeColor = System.Drawing.Color.Red
        Me.lb151.Location = New System.Drawing.Point(6, 255)
        Me.lb151.Name = "lb151"
        Me.lb151.Size = New System.Drawing.Size(44, 44)
        Me.lb151.TabIndex = 1403
        Me.lb151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb111
        '
        Me.lb111.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb111.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb111.ForeColor = System.Drawing.Color.Red
        Me.lb111.Location = New System.Drawing.Point(6, 57)
        Me.lb111.Name = "lb111"
        Me.lb111.Size = New System.Drawing.Size(44, 44)
        Me.lb111.TabIndex = 1402
        Me.lb111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb150
        '
        Me.lb150.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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

    End Sub

End Class
