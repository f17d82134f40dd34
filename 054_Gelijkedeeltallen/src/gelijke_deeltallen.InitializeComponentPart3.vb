Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gelijke_deeltallen))
        '
        'Label50
        '
        Me.Label50.TabIndex = 3594
        Me.Label50.Text = "keer"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot4b
        '
        Me.quot4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot4b.ForeColor = System.Drawing.Color.Red
        Me.quot4b.Location = New System.Drawing.Point(1, 1)
        Me.quot4b.Name = "quot4b"
        Me.quot4b.Size = New System.Drawing.Size(36, 35)
        Me.quot4b.TabIndex = 3587
        Me.quot4b.Text = "10"
        Me.quot4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Black
        Me.Panel41.Controls.Add(Me.deler4b)
        Me.Panel41.Controls.Add(Me.deeltal4b)
        Me.Panel41.Controls.Add(Me.Label51)
        Me.Panel41.Location = New System.Drawing.Point(289, 480)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(109, 37)
        Me.Panel41.TabIndex = 4441
        '
        'deler4b
        '
        Me.deler4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler4b.ForeColor = System.Drawing.Color.Red
        Me.deler4b.Location = New System.Drawing.Point(1, 1)
        Me.deler4b.Name = "deler4b"
        Me.deler4b.Size = New System.Drawing.Size(36, 35)
        Me.deler4b.TabIndex = 3595
        Me.deler4b.Text = "1"
        Me.deler4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal4b
        '
        Me.deeltal4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal4b.ForeColor = System.Drawing.Color.Blue
        Me.deeltal4b.Location = New System.Drawing.Point(72, 1)
        Me.deeltal4b.Name = "deeltal4b"
        Me.deeltal4b.Size = New System.Drawing.Size(36, 35)
        Me.deeltal4b.TabIndex = 3594
        Me.deeltal4b.Text = "10"
        Me.deeltal4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(37, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 33)
        Me.Label51.TabIndex = 3593
        Me.Label51.Text = "in"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Black
        Me.Panel34.Controls.Add(Me.fac3b2)
        Me.Panel34.Controls.Add(Me.Label28)
        Me.Panel34.Controls.Add(Me.fac3b1)
        Me.Panel34.Location = New System.Drawing.Point(687, 379)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(135, 37)
        Me.Panel34.TabIndex = 4440
        '
        'fac3b2
        '
        Me.fac3b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac3b2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3b2.ForeColor = System.Drawing.Color.Red
        Me.fac3b2.Location = New System.Drawing.Point(98, 1)
        Me.fac3b2.Name = "fac3b2"
        Me.fac3b2.Size = New System.Drawing.Size(36, 35)
        Me.fac3b2.TabIndex = 3595
        Me.fac3b2.Text = "10"
        Me.fac3b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(37, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 33)
        Me.Label28.TabIndex = 3594
        Me.Label28.Text = "keer"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3b1
        '
        Me.fac3b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac3b1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3b1.ForeColor = System.Drawing.Color.Red
        Me.fac3b1.Location = New System.Drawing.Point(1, 1)
        Me.fac3b1.Name = "fac3b1"
        Me.fac3b1.Size = New System.Drawing.Size(36, 35)
        Me.fac3b1.TabIndex = 3587
        Me.fac3b1.Text = "10"
        Me.fac3b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(597, 382)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 33)
        Me.Label29.TabIndex = 4439
        Me.Label29.Text = "want"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(851, 382)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 33)
        Me.Label39.TabIndex = 4438
        Me.Label39.Text = "="
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(425, 383)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 33)
        Me.Label40.TabIndex = 4437
        Me.Label40.Text = "="
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Black
        Me.Panel35.Controls.Add(Me.prod3b)
        Me.Panel35.Location = New System.Drawing.Point(900, 381)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(38, 37)
        Me.Panel35.TabIndex = 4436
        '
        'prod3b
        '
        Me.prod3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod3b.ForeColor = System.Drawing.Color.Blue
        Me.prod3b.Location = New System.Drawing.Point(1, 1)
        Me.prod3b.Name = "prod3b"
        Me.prod3b.Size = New System.Drawing.Size(36, 35)
        Me.prod3b.TabIndex = 3584
        Me.prod3b.Text = "10"
        Me.prod3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Black
        Me.Panel36.Controls.Add(Me.Label44)
        Me.Panel36.Controls.Add(Me.quot3b)
        Me.Panel36.Location = New System.Drawing.Point(474, 380)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(100, 37)
        Me.Panel36.TabIndex = 4435
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(37, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 33)
        Me.Label44.TabIndex = 3594
        Me.Label44.Text = "keer"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot3b
        '
        Me.quot3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot3b.ForeColor = System.Drawing.Color.Red
        Me.quot3b.Location = New System.Drawing.Point(1, 1)
        Me.quot3b.Name = "quot3b"
        Me.quot3b.Size = New System.Drawing.Size(36, 35)
        Me.quot3b.TabIndex = 3587
        Me.quot3b.Text = "10"
        Me.quot3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Black
        Me.Panel37.Controls.Add(Me.deler3b)
        Me.Panel37.Controls.Add(Me.deeltal3b)
        Me.Panel37.Controls.Add(Me.Label45)
        Me.Panel37.Location = New System.Drawing.Point(290, 380)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(109, 37)
        Me.Panel37.TabIndex = 4434
        '
        'deler3b
        '
        Me.deler3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3b.ForeColor = System.Drawing.Color.Red
        Me.deler3b.Location = New System.Drawing.Point(1, 1)
        Me.deler3b.Name = "deler3b"
        Me.deler3b.Size = New System.Drawing.Size(36, 35)
        Me.deler3b.TabIndex = 3595
        Me.deler3b.Text = "1"
        Me.deler3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal3b
        '
        Me.deeltal3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3b.ForeColor = System.Drawing.Color.Blue
        Me.deeltal3b.Location = New System.Drawing.Point(72, 1)
        Me.deeltal3b.Name = "deeltal3b"
        Me.deeltal3b.Size = New System.Drawing.Size(36, 35)
        Me.deeltal3b.TabIndex = 3594
        Me.deeltal3b.Text = "10"
        Me.deeltal3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(37, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 33)
        Me.Label45.TabIndex = 3593
        Me.Label45.Text = "in"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Black
        Me.Panel30.Controls.Add(Me.fac2b2)
        Me.Panel30.Controls.Add(Me.Label15)
        Me.Panel30.Controls.Add(Me.fac2b1)
        Me.Panel30.Location = New System.Drawing.Point(687, 279)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(135, 37)
        Me.Panel30.TabIndex = 4433
        '
        'fac2b2
        '
        Me.fac2b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2b2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2b2.ForeColor = System.Drawing.Color.Red
        Me.fac2b2.Location = New System.Drawing.Point(98, 1)
        Me.fac2b2.Name = "fac2b2"
        Me.fac2b2.Size = New System.Drawing.Size(36, 35)
        Me.fac2b2.TabIndex = 3595
        Me.fac2b2.Text = "10"
        Me.fac2b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(37, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 33)
        Me.Label15.TabIndex = 3594
        Me.Label15.Text = "keer"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac2b1
        '
        Me.fac2b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2b1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2b1.ForeColor = System.Drawing.Color.Red
        Me.fac2b1.Location = New System.Drawing.Point(1, 1)
        Me.fac2b1.Name = "fac2b1"
        Me.fac2b1.Size = New System.Drawing.Size(36, 35)
        Me.fac2b1.TabIndex = 3587
        Me.fac2b1.Text = "10"
        Me.fac2b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(597, 282)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 33)
        Me.Label17.TabIndex = 4432
        Me.Label17.Text = "want"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(851, 282)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 33)
        Me.Label18.TabIndex = 4431
        Me.Label18.Text = "="
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(425, 283)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 33)
        Me.Label19.TabIndex = 4430
        Me.Label19.Text = "="
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Black
        Me.Panel31.Controls.Add(Me.prod2b)
        Me.Panel31.Location = New System.Drawing.Point(900, 281)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(38, 37)
        Me.Panel31.TabIndex = 4429
        '
        'prod2b
        '
        Me.prod2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2b.ForeColor = System.Drawing.Color.Blue
        Me.prod2b.Location = New System.Drawing.Point(1, 1)
        Me.prod2b.Name = "prod2b"
        Me.prod2b.Size = New System.Drawing.Size(36, 35)
        Me.prod2b.TabIndex = 3584
        Me.prod2b.Text = "10"
        Me.prod2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Black
        Me.Panel32.Controls.Add(Me.Label20)
        Me.Panel32.Controls.Add(Me.quot2b)
        Me.Panel32.Location = New System.Drawing.Point(474, 280)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(100, 37)
        Me.Panel32.TabIndex = 4428
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(37, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 33)
        Me.Label20.TabIndex = 3594
        Me.Label20.Text = "keer"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot2b
        '
        Me.quot2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2b.ForeColor = System.Drawing.Color.Red
        Me.quot2b.Location = New System.Drawing.Point(1, 1)
        Me.quot2b.Name = "quot2b"
        Me.quot2b.Size = New System.Drawing.Size(36, 35)
        Me.quot2b.TabIndex = 3587
        Me.quot2b.Text = "10"
        Me.quot2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Black
        Me.Panel33.Controls.Add(Me.deler2b)
        Me.Panel33.Controls.Add(Me.deeltal2b)
        Me.Panel33.Controls.Add(Me.Label21)
        Me.Panel33.Location = New System.Drawing.Point(290, 280)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(109, 37)
        Me.Panel33.TabIndex = 4427
        '
        'deler2b
        '
        Me.deler2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2b.ForeColor = System.Drawing.Color.Red
        Me.deler2b.Location = New System.Drawing.Point(1, 1)
        Me.deler2b.Name = "deler2b"
        Me.deler2b.Size = New System.Drawing.Size(36, 35)
        Me.deler2b.TabIndex = 3595
        Me.deler2b.Text = "1"
        Me.deler2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal2b
        '
        Me.deeltal2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2b.ForeColor = System.Drawing.Color.Blue
        Me.deeltal2b.Location = New System.Drawing.Point(72, 1)
        Me.deeltal2b.Name = "deeltal2b"
        Me.deeltal2b.Size = New System.Drawing.Size(36, 35)
        Me.deeltal2b.TabIndex = 3594
        Me.deeltal2b.Text = "10"
        Me.deeltal2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(37, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 33)
        Me.Label21.TabIndex = 3593
        Me.Label21.Text = "in"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Black
        Me.Panel29.Controls.Add(Me.fac1b2)
        Me.Panel29.Controls.Add(Me.Label37)
        Me.Panel29.Controls.Add(Me.fac1b1)
        Me.Panel29.Location = New System.Drawing.Point(687, 179)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(135, 37)
        Me.Panel29.TabIndex = 4426
        '
        'fac1b2
        '
        Me.fac1b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1b2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1b2.ForeColor = System.Drawing.Color.Red
        Me.fac1b2.Location = New System.Drawing.Point(98, 1)
        Me.fac1b2.Name = "fac1b2"
        Me.fac1b2.Size = New System.Drawing.Size(36, 35)
        Me.fac1b2.TabIndex = 3595
        Me.fac1b2.Text = "10"
        Me.fac1b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(37, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(61, 33)
        Me.Label37.TabIndex = 3594
        Me.Label37.Text = "keer"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1b1
        '
        Me.fac1b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1b1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1b1.ForeColor = System.Drawing.Color.Red
        Me.fac1b1.Location = New System.Drawing.Point(1, 1)
        Me.fac1b1.Name = "fac1b1"
        Me.fac1b1.Size = New System.Drawing.Size(36, 35)
        Me.fac1b1.TabIndex = 3587
        Me.fac1b1.Text = "10"
        Me.fac1b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'goed1b
        '
        Me.goed1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1b.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(448, 87)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4425
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(463, 98)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4424
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'goed3b
        '
        Me.goed3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(448, 87)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(64, 64)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4423
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(448, 87)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4422
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'hulp4b
        '
        Me.hulp4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp4b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4b.ForeColor = System.Drawing.Color.Black
        Me.hulp4b.Location = New System.Drawing.Point(766, 86)
        Me.hulp4b.Name = "hulp4b"
        Me.hulp4b.Size = New System.Drawing.Size(96, 60)
        Me.hulp4b.TabIndex = 4421
        Me.hulp4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp4b.Visible = False
        '
        'hulp1b
        '
        Me.hulp1b.BackColor = System.Drawing.Color.Maroon
        Me.hulp1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp1b.Location = New System.Drawing.Point(685, 63)
        Me.hulp1b.Name = "hulp1b"
        Me.hulp1b.Size = New System.Drawing.Size(259, 110)
        Me.hulp1b.TabIndex = 4420
        Me.hulp1b.Text = " Ik deelde 9 door 3,  dus  nu 3 keer 2."
        Me.hulp1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(597, 182)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 33)
        Me.Label30.TabIndex = 4388
        Me.Label30.Text = "want"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(851, 182)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 33)
        Me.Label31.TabIndex = 4387
        Me.Label31.Text = "="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(425, 183)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(26, 33)
        Me.Label32.TabIndex = 4386
        Me.Label32.Text = "="
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Black
        Me.Panel43.Controls.Add(Me.prod1b)
        Me.Panel43.Location = New System.Drawing.Point(900, 181)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(38, 37)
        Me.Panel43.TabIndex = 4382
        '
        'prod1b
        '
        Me.prod1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1b.ForeColor = System.Drawing.Color.Blue
        Me.prod1b.Location = New System.Drawing.Point(1, 1)
        Me.prod1b.Name = "prod1b"
        Me.prod1b.Size = New System.Drawing.Size(36, 35)
        Me.prod1b.TabIndex = 3584
        Me.prod1b.Text = "10"
        Me.prod1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Black
        Me.Panel44.Controls.Add(Me.Label57)
        Me.Panel44.Controls.Add(Me.quot1b)
        Me.Panel44.Location = New System.Drawing.Point(474, 180)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(100, 37)
        Me.Panel44.TabIndex = 4381
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(37, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(61, 33)
        Me.Label57.TabIndex = 3594
        Me.Label57.Text = "keer"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'quot1b
        '
        Me.quot1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1b.ForeColor = System.Drawing.Color.Red
        Me.quot1b.Location = New System.Drawing.Point(1, 1)
        Me.quot1b.Name = "quot1b"
        Me.quot1b.Size = New System.Drawing.Size(36, 35)
        Me.quot1b.TabIndex = 3587
        Me.quot1b.Text = "10"
        Me.quot1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Black
        Me.Panel46.Controls.Add(Me.deler1b)
        Me.Panel46.Controls.Add(Me.deeltal1b)
        Me.Panel46.Controls.Add(Me.Label38)
        Me.Panel46.Location = New System.Drawing.Point(290, 180)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(109, 37)
        Me.Panel46.TabIndex = 4379
        '
        'deler1b
        '
        Me.deler1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1b.ForeColor = System.Drawing.Color.Red
        Me.deler1b.Location = New System.Drawing.Point(1, 1)
        Me.deler1b.Name = "deler1b"
        Me.deler1b.Size = New System.Drawing.Size(36, 35)
        Me.deler1b.TabIndex = 3595
        Me.deler1b.Text = "1"
        Me.deler1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal1b
        '
        Me.deeltal1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1b.ForeColor = System.Drawing.Color.Blue
        Me.deeltal1b.Location = New System.Drawing.Point(72, 1)
        Me.deeltal1b.Name = "deeltal1b"
        Me.deeltal1b.Size = New System.Drawing.Size(36, 35)
        Me.deeltal1b.TabIndex = 3594
        Me.deeltal1b.Text = "10"
        Me.deeltal1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(37, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 33)
        Me.Label38.TabIndex = 3593
        Me.Label38.Text = "in"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp2b
        '
        Me.hulp2b.BackColor = System.Drawing.Color.Maroon
        Me.hulp2b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp2b.Location = New System.Drawing.Point(25, 63)
        Me.hulp2b.Name = "hulp2b"
        Me.hulp2b.Size = New System.Drawing.Size(227, 110)
        Me.hulp2b.TabIndex = 3553
        Me.hulp2b.Text = " Ik deelde 9 door     3,   dus  nu    3 keer 2."
        Me.hulp2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3c
        '
        Me.Panel3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3c.Controls.Add(Me.Label64)
        Me.Panel3c.Controls.Add(Me.Panel11)
        Me.Panel3c.Controls.Add(Me.Panel48)
        Me.Panel3c.Controls.Add(Me.Label62)
        Me.Panel3c.Controls.Add(Me.Panel9)
        Me.Panel3c.Controls.Add(Me.Panel10)
        Me.Panel3c.Controls.Add(Me.Label36)
        Me.Panel3c.Controls.Add(Me.Panel7)
        Me.Panel3c.Controls.Add(Me.Panel8)
        Me.Panel3c.Controls.Add(Me.Label14)
        Me.Panel3c.Controls.Add(Me.Panel47)
        Me.Panel3c.Controls.Add(Me.Panel42)
        Me.Panel3c.Controls.Add(Me.goed1d)
        Me.Panel3c.Controls.Add(Me.fout1d)
        Me.Panel3c.Controls.Add(Me.goed3d)
        Me.Panel3c.Controls.Add(Me.goed2d)
        Me.Panel3c.Controls.Add(Me.hulp3a)
        Me.Panel3c.Controls.Add(Me.Panel4)
        Me.Panel3c.Controls.Add(Me.Panel3a2)
        Me.Panel3c.Controls.Add(Me.Panel3a1)
        Me.Panel3c.Location = New System.Drawing.Point(3, 3)
        Me.Panel3c.Name = "Panel3c"
        Me.Panel3c.Size = New System.Drawing.Size(974, 529)
        Me.Panel3c.TabIndex = 2
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(828, 280)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(26, 33)
        Me.Label64.TabIndex = 4445
        Me.Label64.Text = "="
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.quot4d)
        Me.Panel11.Location = New System.Drawing.Point(865, 277)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(38, 37)
        Me.Panel11.TabIndex = 4444
        '
        'quot4d
        '
        Me.quot4d.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot4d.ForeColor = System.Drawing.Color.Red
        Me.quot4d.Location = New System.Drawing.Point(1, 1)
        Me.quot4d.Name = "quot4d"
        Me.quot4d.Size = New System.Drawing.Size(36, 35)
        Me.quot4d.TabIndex = 3584
        Me.quot4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Black
        Me.Panel48.Controls.Add(Me.deler4d)
        Me.Panel48.Controls.Add(Me.Label65)
        Me.Panel48.Controls.Add(Me.deeltal4d)
        Me.Panel48.Location = New System.Drawing.Point(723, 277)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(90, 37)
        Me.Panel48.TabIndex = 4443
        '
        'deler4d
        '
        Me.deler4d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler4d.ForeColor = System.Drawing.Color.Red
        Me.deler4d.Location = New System.Drawing.Point(53, 1)
        Me.deler4d.Name = "deler4d"
        Me.deler4d.Size = New System.Drawing.Size(36, 35)
        Me.deler4d.TabIndex = 3595
        Me.deler4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(37, 2)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 33)
        Me.Label65.TabIndex = 3594
        Me.Label65.Text = ":"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal4d
        '
        Me.deeltal4d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal4d.ForeColor = System.Drawing.Color.Blue
        Me.deeltal4d.Location = New System.Drawing.Point(1, 1)
        Me.deeltal4d.Name = "deeltal4d"
        Me.deeltal4d.Size = New System.Drawing.Size(36, 35)
        Me.deeltal4d.TabIndex = 3587
        Me.deeltal4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(599, 280)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(26, 33)
        Me.Label62.TabIndex = 4442
        Me.Label62.Text = "="
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Controls.Add(Me.quot3d)
        Me.Panel9.Location = New System.Drawing.Point(635, 277)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(38, 37)
        Me.Panel9.TabIndex = 4441
        '
        'quot3d
        '
        Me.quot3d.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot3d.ForeColor = System.Drawing.Color.Red
        Me.quot3d.Location = New System.Drawing.Point(1, 1)
        Me.quot3d.Name = "quot3d"
        Me.quot3d.Size = New System.Drawing.Size(36, 35)
        Me.quot3d.TabIndex = 3584
        Me.quot3d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.deler3d)
        Me.Panel10.Controls.Add(Me.Label63)
        Me.Panel10.Controls.Add(Me.deeltal3d)
        Me.Panel10.Location = New System.Drawing.Point(493, 277)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(90, 37)
        Me.Panel10.TabIndex = 4440
        '
        'deler3d
        '
        Me.deler3d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3d.ForeColor = System.Drawing.Color.Red
        Me.deler3d.Location = New System.Drawing.Point(53, 1)
        Me.deler3d.Name = "deler3d"
        Me.deler3d.Size = New System.Drawing.Size(36, 35)
        Me.deler3d.TabIndex = 3595
        Me.deler3d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(37, 2)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(16, 33)
        Me.Label63.TabIndex = 3594
        Me.Label63.Text = ":"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal3d
        '
        Me.deeltal3d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3d.ForeColor = System.Drawing.Color.Blue
        Me.deeltal3d.Location = New System.Drawing.Point(1, 1)
        Me.deeltal3d.Name = "deeltal3d"
        Me.deeltal3d.Size = New System.Drawing.Size(36, 35)
        Me.deeltal3d.TabIndex = 3587
        Me.deeltal3d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(369, 280)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 33)
        Me.Label36.TabIndex = 4439
        Me.Label36.Text = "="
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.quot2d)
        Me.Panel7.Location = New System.Drawing.Point(405, 277)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(38, 37)
        Me.Panel7.TabIndex = 4438
        '
        'quot2d
        '
        Me.quot2d.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2d.ForeColor = System.Drawing.Color.Red
        Me.quot2d.Location = New System.Drawing.Point(1, 1)
        Me.quot2d.Name = "quot2d"
        Me.quot2d.Size = New System.Drawing.Size(36, 35)
        Me.quot2d.TabIndex = 3584
        Me.quot2d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.deler2d)
        Me.Panel8.Controls.Add(Me.Label61)
        Me.Panel8.Controls.Add(Me.deeltal2d)
        Me.Panel8.Location = New System.Drawing.Point(263, 277)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(90, 37)
        Me.Panel8.TabIndex = 4437
        '
        'deler2d
        '
        Me.deler2d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2d.ForeColor = System.Drawing.Color.Red
        Me.deler2d.Location = New System.Drawing.Point(53, 1)
        Me.deler2d.Name = "deler2d"
        Me.deler2d.Size = New System.Drawing.Size(36, 35)
        Me.deler2d.TabIndex = 3595
        Me.deler2d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(37, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 33)
        Me.Label61.TabIndex = 3594
        Me.Label61.Text = ":"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal2d
        '
        Me.deeltal2d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2d.ForeColor = System.Drawing.Color.Blue
        Me.deeltal2d.Location = New System.Drawing.Point(1, 1)
        Me.deeltal2d.Name = "deeltal2d"
        Me.deeltal2d.Size = New System.Drawing.Size(36, 35)
        Me.deeltal2d.TabIndex = 3587
        Me.deeltal2d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(139, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(26, 33)
        Me.Label14.TabIndex = 4436
        Me.Label14.Text = "="
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Black
        Me.Panel47.Controls.Add(Me.quot1d)
        Me.Panel47.Location = New System.Drawing.Point(175, 277)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(38, 37)
        Me.Panel47.TabIndex = 4435
        '
        'quot1d
        '
        Me.quot1d.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1d.ForeColor = System.Drawing.Color.Red
        Me.quot1d.Location = New System.Drawing.Point(1, 1)
        Me.quot1d.Name = "quot1d"
        Me.quot1d.Size = New System.Drawing.Size(36, 35)
        Me.quot1d.TabIndex = 3584
        Me.quot1d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Black
        Me.Panel42.Controls.Add(Me.deler1d)
        Me.Panel42.Controls.Add(Me.Label13)
        Me.Panel42.Controls.Add(Me.deeltal1d)
        Me.Panel42.Location = New System.Drawing.Point(33, 277)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(90, 37)
        Me.Panel42.TabIndex = 4434
        '
        'deler1d
        '
        Me.deler1d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1d.ForeColor = System.Drawing.Color.Red
        Me.deler1d.Location = New System.Drawing.Point(53, 1)
        Me.deler1d.Name = "deler1d"
        Me.deler1d.Size = New System.Drawing.Size(36, 35)
        Me.deler1d.TabIndex = 3595
        Me.deler1d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(37, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 33)
        Me.Label13.TabIndex = 3594
        Me.Label13.Text = ":"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltal1d
        '
        Me.deeltal1d.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1d.ForeColor = System.Drawing.Color.Blue
        Me.deeltal1d.Location = New System.Drawing.Point(1, 1)
        Me.deeltal1d.Name = "deeltal1d"
        Me.deeltal1d.Size = New System.Drawing.Size(36, 35)
        Me.deeltal1d.TabIndex = 3587
        Me.deeltal1d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'goed1d
        '
        Me.goed1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1d.Image = CType(resources.GetObject("goed1d.Image"), System.Drawing.Image)
        Me.goed1d.Location = New System.Drawing.Point(450, 105)
        Me.goed1d.Name = "goed1d"
        Me.goed1d.Size = New System.Drawing.Size(64, 64)
        Me.goed1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1d.TabIndex = 4378
        Me.goed1d.TabStop = False
        Me.goed1d.Visible = False
        '
        'fout1d
        '
        Me.fout1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1d.Image = CType(resources.GetObject("fout1d.Image"), System.Drawing.Image)
        Me.fout1d.Location = New System.Drawing.Point(465, 118)
        Me.fout1d.Name = "fout1d"
        Me.fout1d.Size = New System.Drawing.Size(38, 38)
        Me.fout1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1d.TabIndex = 4377
        Me.fout1d.TabStop = False
        Me.fout1d.Visible = False
        '
        'goed3d
        '
        Me.goed3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3d.Image = CType(resources.GetObject("goed3d.Image"), System.Drawing.Image)
    End Sub
End Class
