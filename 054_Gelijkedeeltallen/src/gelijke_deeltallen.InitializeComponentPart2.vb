Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gelijke_deeltallen))

        Me.fac4a2.Size = New System.Drawing.Size(48, 35)
        Me.fac4a2.TabIndex = 3563
        Me.fac4a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fac4a1
        '
        Me.fac4a1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac4a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4a1.ForeColor = System.Drawing.Color.Red
        Me.fac4a1.Location = New System.Drawing.Point(1, 1)
        Me.fac4a1.Name = "fac4a1"
        Me.fac4a1.Size = New System.Drawing.Size(48, 35)
        Me.fac4a1.TabIndex = 3562
        Me.fac4a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(49, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 34)
        Me.Label11.TabIndex = 3560
        Me.Label11.Text = "x"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Black
        Me.Panel27.Controls.Add(Me.deler4a)
        Me.Panel27.Controls.Add(Me.deeltal4a)
        Me.Panel27.Controls.Add(Me.Label12)
        Me.Panel27.Location = New System.Drawing.Point(290, 479)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(126, 37)
        Me.Panel27.TabIndex = 4416
        '
        'deler4a
        '
        Me.deler4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler4a.ForeColor = System.Drawing.Color.Red
        Me.deler4a.Location = New System.Drawing.Point(77, 1)
        Me.deler4a.Name = "deler4a"
        Me.deler4a.Size = New System.Drawing.Size(48, 35)
        Me.deler4a.TabIndex = 3560
        Me.deler4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal4a
        '
        Me.deeltal4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal4a.ForeColor = System.Drawing.Color.Blue
        Me.deeltal4a.Location = New System.Drawing.Point(1, 1)
        Me.deeltal4a.Name = "deeltal4a"
        Me.deeltal4a.Size = New System.Drawing.Size(48, 35)
        Me.deeltal4a.TabIndex = 3559
        Me.deeltal4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(49, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 34)
        Me.Label12.TabIndex = 3556
        Me.Label12.Text = ":"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Controls.Add(Me.prod3a)
        Me.Panel20.Location = New System.Drawing.Point(909, 379)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(50, 37)
        Me.Panel20.TabIndex = 4415
        '
        'prod3a
        '
        Me.prod3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod3a.ForeColor = System.Drawing.Color.Blue
        Me.prod3a.Location = New System.Drawing.Point(1, 1)
        Me.prod3a.Name = "prod3a"
        Me.prod3a.Size = New System.Drawing.Size(48, 35)
        Me.prod3a.TabIndex = 3560
        Me.prod3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.Controls.Add(Me.quot3a)
        Me.Panel21.Location = New System.Drawing.Point(504, 379)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(50, 37)
        Me.Panel21.TabIndex = 4414
        '
        'quot3a
        '
        Me.quot3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot3a.ForeColor = System.Drawing.Color.Red
        Me.quot3a.Location = New System.Drawing.Point(1, 1)
        Me.quot3a.Name = "quot3a"
        Me.quot3a.Size = New System.Drawing.Size(48, 35)
        Me.quot3a.TabIndex = 3561
        Me.quot3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Controls.Add(Me.fac3a2)
        Me.Panel22.Controls.Add(Me.fac3a1)
        Me.Panel22.Controls.Add(Me.Label8)
        Me.Panel22.Location = New System.Drawing.Point(689, 379)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(126, 37)
        Me.Panel22.TabIndex = 4413
        '
        'fac3a2
        '
        Me.fac3a2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac3a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3a2.ForeColor = System.Drawing.Color.Red
        Me.fac3a2.Location = New System.Drawing.Point(77, 1)
        Me.fac3a2.Name = "fac3a2"
        Me.fac3a2.Size = New System.Drawing.Size(48, 35)
        Me.fac3a2.TabIndex = 3563
        Me.fac3a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fac3a1
        '
        Me.fac3a1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac3a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3a1.ForeColor = System.Drawing.Color.Red
        Me.fac3a1.Location = New System.Drawing.Point(1, 1)
        Me.fac3a1.Name = "fac3a1"
        Me.fac3a1.Size = New System.Drawing.Size(48, 35)
        Me.fac3a1.TabIndex = 3562
        Me.fac3a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(49, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 33)
        Me.Label8.TabIndex = 3560
        Me.Label8.Text = "x"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Controls.Add(Me.deler3a)
        Me.Panel23.Controls.Add(Me.deeltal3a)
        Me.Panel23.Controls.Add(Me.Label9)
        Me.Panel23.Location = New System.Drawing.Point(290, 379)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(126, 37)
        Me.Panel23.TabIndex = 4412
        '
        'deler3a
        '
        Me.deler3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler3a.ForeColor = System.Drawing.Color.Red
        Me.deler3a.Location = New System.Drawing.Point(77, 1)
        Me.deler3a.Name = "deler3a"
        Me.deler3a.Size = New System.Drawing.Size(48, 35)
        Me.deler3a.TabIndex = 3560
        Me.deler3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal3a
        '
        Me.deeltal3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal3a.ForeColor = System.Drawing.Color.Blue
        Me.deeltal3a.Location = New System.Drawing.Point(1, 1)
        Me.deeltal3a.Name = "deeltal3a"
        Me.deeltal3a.Size = New System.Drawing.Size(48, 35)
        Me.deeltal3a.TabIndex = 3559
        Me.deeltal3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(49, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 33)
        Me.Label9.TabIndex = 3556
        Me.Label9.Text = ":"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.prod2a)
        Me.Panel5.Location = New System.Drawing.Point(909, 279)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(50, 37)
        Me.Panel5.TabIndex = 4411
        '
        'prod2a
        '
        Me.prod2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2a.ForeColor = System.Drawing.Color.Blue
        Me.prod2a.Location = New System.Drawing.Point(1, 1)
        Me.prod2a.Name = "prod2a"
        Me.prod2a.Size = New System.Drawing.Size(48, 35)
        Me.prod2a.TabIndex = 3560
        Me.prod2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Controls.Add(Me.quot2a)
        Me.Panel17.Location = New System.Drawing.Point(504, 279)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(50, 37)
        Me.Panel17.TabIndex = 4410
        '
        'quot2a
        '
        Me.quot2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2a.ForeColor = System.Drawing.Color.Red
        Me.quot2a.Location = New System.Drawing.Point(1, 1)
        Me.quot2a.Name = "quot2a"
        Me.quot2a.Size = New System.Drawing.Size(48, 35)
        Me.quot2a.TabIndex = 3561
        Me.quot2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Controls.Add(Me.fac2a2)
        Me.Panel18.Controls.Add(Me.fac2a1)
        Me.Panel18.Controls.Add(Me.Label5)
        Me.Panel18.Location = New System.Drawing.Point(689, 279)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(126, 37)
        Me.Panel18.TabIndex = 4409
        '
        'fac2a2
        '
        Me.fac2a2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2a2.ForeColor = System.Drawing.Color.Red
        Me.fac2a2.Location = New System.Drawing.Point(77, 1)
        Me.fac2a2.Name = "fac2a2"
        Me.fac2a2.Size = New System.Drawing.Size(48, 35)
        Me.fac2a2.TabIndex = 3563
        Me.fac2a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fac2a1
        '
        Me.fac2a1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2a1.ForeColor = System.Drawing.Color.Red
        Me.fac2a1.Location = New System.Drawing.Point(1, 1)
        Me.fac2a1.Name = "fac2a1"
        Me.fac2a1.Size = New System.Drawing.Size(48, 35)
        Me.fac2a1.TabIndex = 3562
        Me.fac2a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(49, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 34)
        Me.Label5.TabIndex = 3560
        Me.Label5.Text = "x"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Controls.Add(Me.deler2a)
        Me.Panel19.Controls.Add(Me.deeltal2a)
        Me.Panel19.Controls.Add(Me.Label6)
        Me.Panel19.Location = New System.Drawing.Point(290, 279)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(126, 37)
        Me.Panel19.TabIndex = 4408
        '
        'deler2a
        '
        Me.deler2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2a.ForeColor = System.Drawing.Color.Red
        Me.deler2a.Location = New System.Drawing.Point(77, 1)
        Me.deler2a.Name = "deler2a"
        Me.deler2a.Size = New System.Drawing.Size(48, 35)
        Me.deler2a.TabIndex = 3560
        Me.deler2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal2a
        '
        Me.deeltal2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2a.ForeColor = System.Drawing.Color.Blue
        Me.deeltal2a.Location = New System.Drawing.Point(1, 1)
        Me.deeltal2a.Name = "deeltal2a"
        Me.deeltal2a.Size = New System.Drawing.Size(48, 35)
        Me.deeltal2a.TabIndex = 3559
        Me.deeltal2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(49, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 34)
        Me.Label6.TabIndex = 3556
        Me.Label6.Text = ":"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Fuchsia
        Me.Panel28.Controls.Add(Me.vb5)
        Me.Panel28.Controls.Add(Me.vb4)
        Me.Panel28.Controls.Add(Me.vb3)
        Me.Panel28.Controls.Add(Me.vb2)
        Me.Panel28.Controls.Add(Me.vb1)
        Me.Panel28.Location = New System.Drawing.Point(24, 180)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(231, 337)
        Me.Panel28.TabIndex = 4407
        '
        'vb5
        '
        Me.vb5.BackColor = System.Drawing.Color.Navy
        Me.vb5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb5.ForeColor = System.Drawing.Color.White
        Me.vb5.Location = New System.Drawing.Point(2, 285)
        Me.vb5.Name = "vb5"
        Me.vb5.Size = New System.Drawing.Size(227, 50)
        Me.vb5.TabIndex = 3527
        Me.vb5.Text = " Ik keer om  12 : 4   =   3"
        Me.vb5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb4
        '
        Me.vb4.BackColor = System.Drawing.Color.Navy
        Me.vb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb4.ForeColor = System.Drawing.Color.White
        Me.vb4.Location = New System.Drawing.Point(2, 234)
        Me.vb4.Name = "vb4"
        Me.vb4.Size = New System.Drawing.Size(227, 50)
        Me.vb4.TabIndex = 3526
        Me.vb4.Text = " :2  en  x2    12 : 3   =   4"
        Me.vb4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb3
        '
        Me.vb3.BackColor = System.Drawing.Color.Navy
        Me.vb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb3.ForeColor = System.Drawing.Color.White
        Me.vb3.Location = New System.Drawing.Point(2, 183)
        Me.vb3.Name = "vb3"
        Me.vb3.Size = New System.Drawing.Size(227, 50)
        Me.vb3.TabIndex = 3525
        Me.vb3.Text = " Ik keer om  12 : 6   =   2"
        Me.vb3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb2
        '
        Me.vb2.BackColor = System.Drawing.Color.Navy
        Me.vb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb2.ForeColor = System.Drawing.Color.White
        Me.vb2.Location = New System.Drawing.Point(2, 132)
        Me.vb2.Name = "vb2"
        Me.vb2.Size = New System.Drawing.Size(227, 50)
        Me.vb2.TabIndex = 3524
        Me.vb2.Text = " Ik  begin      12 : 2   =   6"
        Me.vb2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb1
        '
        Me.vb1.BackColor = System.Drawing.Color.Navy
        Me.vb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb1.Location = New System.Drawing.Point(2, 2)
        Me.vb1.Name = "vb1"
        Me.vb1.Size = New System.Drawing.Size(227, 128)
        Me.vb1.TabIndex = 3523
        Me.vb1.Text = " VOORBEELD :  12 : ?   =   ?"
        Me.vb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(583, 476)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 48)
        Me.Label41.TabIndex = 4406
        Me.Label41.Text = "want"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(854, 476)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 48)
        Me.Label42.TabIndex = 4405
        Me.Label42.Text = "="
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(449, 476)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(26, 48)
        Me.Label43.TabIndex = 4404
        Me.Label43.Text = "="
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(583, 376)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(78, 48)
        Me.Label33.TabIndex = 4400
        Me.Label33.Text = "want"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(854, 376)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 48)
        Me.Label34.TabIndex = 4399
        Me.Label34.Text = "="
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(449, 376)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(26, 48)
        Me.Label35.TabIndex = 4398
        Me.Label35.Text = "="
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(583, 276)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 48)
        Me.Label25.TabIndex = 4394
        Me.Label25.Text = "want"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(854, 276)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 48)
        Me.Label26.TabIndex = 4393
        Me.Label26.Text = "="
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(449, 276)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 48)
        Me.Label27.TabIndex = 4392
        Me.Label27.Text = "="
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(583, 176)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 48)
        Me.Label24.TabIndex = 4388
        Me.Label24.Text = "want"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(854, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 48)
        Me.Label23.TabIndex = 4387
        Me.Label23.Text = "="
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(449, 176)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 48)
        Me.Label22.TabIndex = 4386
        Me.Label22.Text = "="
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.prod1a)
        Me.Panel16.Location = New System.Drawing.Point(909, 179)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(50, 37)
        Me.Panel16.TabIndex = 4382
        '
        'prod1a
        '
        Me.prod1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1a.ForeColor = System.Drawing.Color.Blue
        Me.prod1a.Location = New System.Drawing.Point(1, 1)
        Me.prod1a.Name = "prod1a"
        Me.prod1a.Size = New System.Drawing.Size(48, 35)
        Me.prod1a.TabIndex = 3560
        Me.prod1a.Text = "10"
        Me.prod1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.quot1a)
        Me.Panel6.Location = New System.Drawing.Point(504, 179)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(50, 37)
        Me.Panel6.TabIndex = 4381
        '
        'quot1a
        '
        Me.quot1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.quot1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1a.ForeColor = System.Drawing.Color.Red
        Me.quot1a.Location = New System.Drawing.Point(1, 1)
        Me.quot1a.Name = "quot1a"
        Me.quot1a.Size = New System.Drawing.Size(48, 35)
        Me.quot1a.TabIndex = 3561
        Me.quot1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Controls.Add(Me.fac1a2)
        Me.Panel14.Controls.Add(Me.fac1a1)
        Me.Panel14.Controls.Add(Me.Label7)
        Me.Panel14.Location = New System.Drawing.Point(689, 179)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(126, 37)
        Me.Panel14.TabIndex = 4380
        '
        'fac1a2
        '
        Me.fac1a2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1a2.ForeColor = System.Drawing.Color.Red
        Me.fac1a2.Location = New System.Drawing.Point(77, 1)
        Me.fac1a2.Name = "fac1a2"
        Me.fac1a2.Size = New System.Drawing.Size(48, 35)
        Me.fac1a2.TabIndex = 3563
        Me.fac1a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fac1a1
        '
        Me.fac1a1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1a1.ForeColor = System.Drawing.Color.Red
        Me.fac1a1.Location = New System.Drawing.Point(1, 1)
        Me.fac1a1.Name = "fac1a1"
        Me.fac1a1.Size = New System.Drawing.Size(48, 35)
        Me.fac1a1.TabIndex = 3562
        Me.fac1a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(49, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 34)
        Me.Label7.TabIndex = 3560
        Me.Label7.Text = "x"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Controls.Add(Me.deler1a)
        Me.Panel15.Controls.Add(Me.deeltal1a)
        Me.Panel15.Controls.Add(Me.Label10)
        Me.Panel15.Location = New System.Drawing.Point(290, 179)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(126, 37)
        Me.Panel15.TabIndex = 4379
        '
        'deler1a
        '
        Me.deler1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deler1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1a.ForeColor = System.Drawing.Color.Red
        Me.deler1a.Location = New System.Drawing.Point(77, 1)
        Me.deler1a.Name = "deler1a"
        Me.deler1a.Size = New System.Drawing.Size(48, 35)
        Me.deler1a.TabIndex = 3560
        Me.deler1a.Text = "1"
        Me.deler1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deeltal1a
        '
        Me.deeltal1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.deeltal1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1a.ForeColor = System.Drawing.Color.Blue
        Me.deeltal1a.Location = New System.Drawing.Point(1, 1)
        Me.deeltal1a.Name = "deeltal1a"
        Me.deeltal1a.Size = New System.Drawing.Size(48, 35)
        Me.deeltal1a.TabIndex = 3559
        Me.deeltal1a.Text = "10"
        Me.deeltal1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(49, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 34)
        Me.Label10.TabIndex = 3556
        Me.Label10.Text = ":"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(465, 73)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 4378
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(468, 88)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4377
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'goed3a
        '
        Me.goed3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(465, 73)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(64, 64)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 4376
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(465, 73)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 4375
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'hulp2a
        '
        Me.hulp2a.BackColor = System.Drawing.Color.Maroon
        Me.hulp2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp2a.Location = New System.Drawing.Point(25, 62)
        Me.hulp2a.Name = "hulp2a"
        Me.hulp2a.Size = New System.Drawing.Size(227, 110)
        Me.hulp2a.TabIndex = 3553
        Me.hulp2a.Text = "     9  =  3 x 3,     dus deler 3 invullen"
        Me.hulp2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3b
        '
        Me.Panel3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3b.Controls.Add(Me.Panel13)
        Me.Panel3b.Controls.Add(Me.Panel45)
        Me.Panel3b.Controls.Add(Me.Panel38)
        Me.Panel3b.Controls.Add(Me.Label47)
        Me.Panel3b.Controls.Add(Me.Label48)
        Me.Panel3b.Controls.Add(Me.Label49)
        Me.Panel3b.Controls.Add(Me.Panel39)
        Me.Panel3b.Controls.Add(Me.Panel40)
        Me.Panel3b.Controls.Add(Me.Panel41)
        Me.Panel3b.Controls.Add(Me.Panel34)
        Me.Panel3b.Controls.Add(Me.Label29)
        Me.Panel3b.Controls.Add(Me.Label39)
        Me.Panel3b.Controls.Add(Me.Label40)
        Me.Panel3b.Controls.Add(Me.Panel35)
        Me.Panel3b.Controls.Add(Me.Panel36)
        Me.Panel3b.Controls.Add(Me.Panel37)
        Me.Panel3b.Controls.Add(Me.Panel30)
        Me.Panel3b.Controls.Add(Me.Label17)
        Me.Panel3b.Controls.Add(Me.Label18)
        Me.Panel3b.Controls.Add(Me.Label19)
        Me.Panel3b.Controls.Add(Me.Panel31)
        Me.Panel3b.Controls.Add(Me.Panel32)
        Me.Panel3b.Controls.Add(Me.Panel33)
        Me.Panel3b.Controls.Add(Me.Panel29)
        Me.Panel3b.Controls.Add(Me.goed1b)
        Me.Panel3b.Controls.Add(Me.fout1b)
        Me.Panel3b.Controls.Add(Me.goed3b)
        Me.Panel3b.Controls.Add(Me.goed2b)
        Me.Panel3b.Controls.Add(Me.hulp4b)
        Me.Panel3b.Controls.Add(Me.hulp1b)
        Me.Panel3b.Controls.Add(Me.Label30)
        Me.Panel3b.Controls.Add(Me.Label31)
        Me.Panel3b.Controls.Add(Me.Label32)
        Me.Panel3b.Controls.Add(Me.Panel43)
        Me.Panel3b.Controls.Add(Me.Panel44)
        Me.Panel3b.Controls.Add(Me.Panel46)
        Me.Panel3b.Controls.Add(Me.hulp2b)
        Me.Panel3b.Location = New System.Drawing.Point(3, 3)
        Me.Panel3b.Name = "Panel3b"
        Me.Panel3b.Size = New System.Drawing.Size(974, 529)
        Me.Panel3b.TabIndex = 3565
        Me.Panel3b.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Controls.Add(Me.prod02b)
        Me.Panel13.Location = New System.Drawing.Point(900, 279)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(38, 37)
        Me.Panel13.TabIndex = 4449
        '
        'prod02b
        '
        Me.prod02b.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod02b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod02b.ForeColor = System.Drawing.Color.Blue
        Me.prod02b.Location = New System.Drawing.Point(1, 1)
        Me.prod02b.Name = "prod02b"
        Me.prod02b.Size = New System.Drawing.Size(36, 35)
        Me.prod02b.TabIndex = 3584
        Me.prod02b.Text = "10"
        Me.prod02b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel45
        '
        Me.Panel45.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Panel45.BackColor = System.Drawing.Color.Fuchsia
        Me.Panel45.Controls.Add(Me.Label16)
        Me.Panel45.Controls.Add(Me.Label56)
        Me.Panel45.Controls.Add(Me.Label58)
        Me.Panel45.Controls.Add(Me.Label59)
        Me.Panel45.Controls.Add(Me.Label60)
        Me.Panel45.Location = New System.Drawing.Point(24, 180)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(231, 337)
        Me.Panel45.TabIndex = 4448
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Navy
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(2, 285)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 50)
        Me.Label16.TabIndex = 3527
        Me.Label16.Text = " Ik keer om  4 in 12  =   3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Navy
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(2, 234)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(227, 50)
        Me.Label56.TabIndex = 3526
        Me.Label56.Text = " :2  en  x2    3 in 12  =   4"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Navy
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(2, 183)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(227, 50)
        Me.Label58.TabIndex = 3525
        Me.Label58.Text = " Ik keer om  6 in 12  =   2"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Navy
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(2, 132)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(227, 50)
        Me.Label59.TabIndex = 3524
        Me.Label59.Text = " Ik  begin      2 in 12  =   6"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Navy
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(2, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(227, 128)
        Me.Label60.TabIndex = 3523
        Me.Label60.Text = " VOORBEELD :  ? in 12  =   ?"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Black
        Me.Panel38.Controls.Add(Me.TextBox2)
        Me.Panel38.Controls.Add(Me.TextBox1)
        Me.Panel38.Controls.Add(Me.fac4b2)
        Me.Panel38.Controls.Add(Me.Label67)
        Me.Panel38.Controls.Add(Me.Label46)
        Me.Panel38.Controls.Add(Me.fac4b1)
        Me.Panel38.Location = New System.Drawing.Point(686, 479)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(135, 37)
        Me.Panel38.TabIndex = 4447
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(-250, -116)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(36, 35)
        Me.TextBox2.TabIndex = 3595
        Me.TextBox2.Text = "1"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(-179, -116)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(36, 35)
        Me.TextBox1.TabIndex = 3594
        Me.TextBox1.Text = "10"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fac4b2
        '
        Me.fac4b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac4b2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4b2.ForeColor = System.Drawing.Color.Red
        Me.fac4b2.Location = New System.Drawing.Point(98, 1)
        Me.fac4b2.Name = "fac4b2"
        Me.fac4b2.Size = New System.Drawing.Size(36, 35)
        Me.fac4b2.TabIndex = 3595
        Me.fac4b2.Text = "10"
        Me.fac4b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(-214, -115)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 33)
        Me.Label67.TabIndex = 3593
        Me.Label67.Text = "in"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(37, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 33)
        Me.Label46.TabIndex = 3594
        Me.Label46.Text = "keer"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac4b1
        '
        Me.fac4b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac4b1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4b1.ForeColor = System.Drawing.Color.Red
        Me.fac4b1.Location = New System.Drawing.Point(1, 1)
        Me.fac4b1.Name = "fac4b1"
        Me.fac4b1.Size = New System.Drawing.Size(36, 35)
        Me.fac4b1.TabIndex = 3587
        Me.fac4b1.Text = "10"
        Me.fac4b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(596, 482)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 33)
        Me.Label47.TabIndex = 4446
        Me.Label47.Text = "want"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(850, 483)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(26, 33)
        Me.Label48.TabIndex = 4445
        Me.Label48.Text = "="
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(424, 483)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 33)
        Me.Label49.TabIndex = 4444
        Me.Label49.Text = "="
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Black
        Me.Panel39.Controls.Add(Me.prod4b)
        Me.Panel39.Location = New System.Drawing.Point(899, 480)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(38, 37)
        Me.Panel39.TabIndex = 4443
        '
        'prod4b
        '
        Me.prod4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.prod4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod4b.ForeColor = System.Drawing.Color.Blue
        Me.prod4b.Location = New System.Drawing.Point(1, 1)
        Me.prod4b.Name = "prod4b"
        Me.prod4b.Size = New System.Drawing.Size(36, 35)
        Me.prod4b.TabIndex = 3584
        Me.prod4b.Text = "10"
        Me.prod4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Black
        Me.Panel40.Controls.Add(Me.Label50)
        Me.Panel40.Controls.Add(Me.quot4b)
        Me.Panel40.Location = New System.Drawing.Point(473, 480)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(100, 37)
        Me.Panel40.TabIndex = 4442
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(37, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(61, 33)
    End Sub

End Class
