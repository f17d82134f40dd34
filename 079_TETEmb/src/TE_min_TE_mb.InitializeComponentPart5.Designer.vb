Partial Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    'Windows Form Designer vereist deze
    'Kan worden gewijzigd met de Windows Form Designer.  
    'Gebruik niet de code-editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TE_min_TE_mb))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Magenta
        Me.Label2.Location = New System.Drawing.Point(123, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 38)
        Me.Label2.TabIndex = 2106
        Me.Label2.Text = "  50 -   3    =    47"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Magenta
        Me.Label3.Location = New System.Drawing.Point(123, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(228, 38)
        Me.Label3.TabIndex = 2105
        Me.Label3.Text = "  56 -   6    =    50"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(123, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(228, 38)
        Me.Label4.TabIndex = 2104
        Me.Label4.Text = "  86 - 30    =    56"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b2
        '
        Me.Panel1b2.BackColor = System.Drawing.Color.Blue
        Me.Panel1b2.Controls.Add(Me.som1b)
        Me.Panel1b2.Controls.Add(Me.som1a)
        Me.Panel1b2.Location = New System.Drawing.Point(89, 338)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(54, 40)
        Me.Panel1b2.TabIndex = 6
        '
        'som1b
        '
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.Blue
        Me.som1b.Location = New System.Drawing.Point(26, 2)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(26, 36)
        Me.som1b.TabIndex = 1438
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som1a
        '
        Me.som1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1a.ForeColor = System.Drawing.Color.Red
        Me.som1a.Location = New System.Drawing.Point(2, 2)
        Me.som1a.Name = "som1a"
        Me.som1a.Size = New System.Drawing.Size(36, 36)
        Me.som1a.TabIndex = 1437
        Me.som1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Blue
        Me.Panel1b1.Controls.Add(Me.som3b)
        Me.Panel1b1.Controls.Add(Me.som3a)
        Me.Panel1b1.Location = New System.Drawing.Point(684, 233)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(54, 48)
        Me.Panel1b1.TabIndex = 5
        '
        'som3b
        '
        Me.som3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som3b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som3b.ForeColor = System.Drawing.Color.Blue
        Me.som3b.Location = New System.Drawing.Point(26, 2)
        Me.som3b.Name = "som3b"
        Me.som3b.Size = New System.Drawing.Size(26, 44)
        Me.som3b.TabIndex = 1432
        Me.som3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som3a
        '
        Me.som3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som3a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som3a.ForeColor = System.Drawing.Color.Red
        Me.som3a.Location = New System.Drawing.Point(2, 2)
        Me.som3a.Name = "som3a"
        Me.som3a.Size = New System.Drawing.Size(36, 44)
        Me.som3a.TabIndex = 1431
        Me.som3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a3
        '
        Me.Panel1a3.BackColor = System.Drawing.Color.Black
        Me.Panel1a3.Controls.Add(Me.stap0b)
        Me.Panel1a3.Controls.Add(Me.stap1b)
        Me.Panel1a3.Controls.Add(Me.stap1a)
        Me.Panel1a3.Location = New System.Drawing.Point(89, 290)
        Me.Panel1a3.Name = "Panel1a3"
        Me.Panel1a3.Size = New System.Drawing.Size(53, 38)
        Me.Panel1a3.TabIndex = 4
        '
        'stap0b
        '
        Me.stap0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap0b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap0b.ForeColor = System.Drawing.Color.Blue
        Me.stap0b.Location = New System.Drawing.Point(26, 1)
        Me.stap0b.Name = "stap0b"
        Me.stap0b.Size = New System.Drawing.Size(26, 36)
        Me.stap0b.TabIndex = 1406
        Me.stap0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1b
        '
        Me.stap1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1b.ForeColor = System.Drawing.Color.Blue
        Me.stap1b.Location = New System.Drawing.Point(26, 90)
        Me.stap1b.Name = "stap1b"
        Me.stap1b.Size = New System.Drawing.Size(26, 36)
        Me.stap1b.TabIndex = 1405
        Me.stap1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1a
        '
        Me.stap1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1a.ForeColor = System.Drawing.Color.Red
        Me.stap1a.Location = New System.Drawing.Point(1, 1)
        Me.stap1a.Name = "stap1a"
        Me.stap1a.Size = New System.Drawing.Size(36, 36)
        Me.stap1a.TabIndex = 1404
        Me.stap1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.e2)
        Me.Panel1a2.Controls.Add(Me.t2)
        Me.Panel1a2.Location = New System.Drawing.Point(291, 233)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(53, 46)
        Me.Panel1a2.TabIndex = 3
        '
        'e2
        '
        Me.e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2.ForeColor = System.Drawing.Color.Blue
        Me.e2.Location = New System.Drawing.Point(26, 1)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(26, 44)
        Me.e2.TabIndex = 1426
        Me.e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2
        '
        Me.t2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.Red
        Me.t2.Location = New System.Drawing.Point(1, 1)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(36, 44)
        Me.t2.TabIndex = 1425
        Me.t2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.e1)
        Me.Panel1a1.Controls.Add(Me.t1)
        Me.Panel1a1.Location = New System.Drawing.Point(89, 233)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(53, 46)
        Me.Panel1a1.TabIndex = 2
        '
        'e1
        '
        Me.e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1.ForeColor = System.Drawing.Color.Blue
        Me.e1.Location = New System.Drawing.Point(26, 1)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(26, 44)
        Me.e1.TabIndex = 1384
        Me.e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1
        '
        Me.t1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.Red
        Me.t1.Location = New System.Drawing.Point(1, 1)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(36, 44)
        Me.t1.TabIndex = 1382
        Me.t1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel01b
        '
        Me.Panel01b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01b.Controls.Add(Me.goed3b)
        Me.Panel01b.Controls.Add(Me.goed1b)
        Me.Panel01b.Controls.Add(Me.goed2b)
        Me.Panel01b.Controls.Add(Me.fout1b)
        Me.Panel01b.Controls.Add(Me.is1d)
        Me.Panel01b.Controls.Add(Me.is1c)
        Me.Panel01b.Controls.Add(Me.is1b)
        Me.Panel01b.Controls.Add(Me.is1a)
        Me.Panel01b.Controls.Add(Me.stap3)
        Me.Panel01b.Controls.Add(Me.dus)
        Me.Panel01b.Controls.Add(Me.stap2)
        Me.Panel01b.Controls.Add(Me.stap1)
        Me.Panel01b.Controls.Add(Me.Panel5)
        Me.Panel01b.Controls.Add(Me.Panel6)
        Me.Panel01b.Controls.Add(Me.Panel2a6)
        Me.Panel01b.Controls.Add(Me.Panel2a5)
        Me.Panel01b.Controls.Add(Me.Panel2a4)
        Me.Panel01b.Controls.Add(Me.Panel2a3)
        Me.Panel01b.Controls.Add(Me.Panel2a2)
        Me.Panel01b.Controls.Add(Me.Panel2a1)
        Me.Panel01b.Location = New System.Drawing.Point(3, 3)
        Me.Panel01b.Name = "Panel01b"
        Me.Panel01b.Size = New System.Drawing.Size(864, 474)
        Me.Panel01b.TabIndex = 4361
        '
        'goed3b
        '
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(722, 15)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(96, 92)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 1948
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'goed1b
        '
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(735, 30)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 1947
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(735, 30)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 1946
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(758, 39)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 1945
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'is1d
        '
        Me.is1d.BackColor = System.Drawing.Color.Transparent
        Me.is1d.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1d.ForeColor = System.Drawing.Color.Magenta
        Me.is1d.Location = New System.Drawing.Point(560, 417)
        Me.is1d.Name = "is1d"
        Me.is1d.Size = New System.Drawing.Size(48, 48)
        Me.is1d.TabIndex = 1944
        Me.is1d.Text = "="
        Me.is1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1c
        '
        Me.is1c.BackColor = System.Drawing.Color.Transparent
        Me.is1c.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1c.ForeColor = System.Drawing.Color.Magenta
        Me.is1c.Location = New System.Drawing.Point(560, 317)
        Me.is1c.Name = "is1c"
        Me.is1c.Size = New System.Drawing.Size(48, 48)
        Me.is1c.TabIndex = 1943
        Me.is1c.Text = "="
        Me.is1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1b
        '
        Me.is1b.BackColor = System.Drawing.Color.Transparent
        Me.is1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Magenta
        Me.is1b.Location = New System.Drawing.Point(560, 217)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(48, 48)
        Me.is1b.TabIndex = 1942
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1a
        '
        Me.is1a.BackColor = System.Drawing.Color.Transparent
        Me.is1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a.ForeColor = System.Drawing.Color.Magenta
        Me.is1a.Location = New System.Drawing.Point(560, 117)
        Me.is1a.Name = "is1a"
        Me.is1a.Size = New System.Drawing.Size(48, 48)
        Me.is1a.TabIndex = 1941
        Me.is1a.Text = "="
        Me.is1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap3
        '
        Me.stap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(40, 320)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(180, 45)
        Me.stap3.TabIndex = 1940
        Me.stap3.Text = "Derde   stap :"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dus
        '
        Me.dus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dus.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus.ForeColor = System.Drawing.Color.Blue
        Me.dus.Location = New System.Drawing.Point(40, 420)
        Me.dus.Name = "dus"
        Me.dus.Size = New System.Drawing.Size(180, 45)
        Me.dus.TabIndex = 1939
        Me.dus.Text = "D      u      s   :"
        Me.dus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(40, 220)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(180, 45)
        Me.stap2.TabIndex = 1938
        Me.stap2.Text = "Tweede stap :"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(40, 120)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(180, 45)
        Me.stap1.TabIndex = 1937
        Me.stap1.Text = "Eerste  stap :"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.e3d)
        Me.Panel5.Controls.Add(Me.t3d)
        Me.Panel5.Location = New System.Drawing.Point(750, 420)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(55, 44)
        Me.Panel5.TabIndex = 1936
        '
        'e3d
        '
        Me.e3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3d.ForeColor = System.Drawing.Color.Blue
        Me.e3d.Location = New System.Drawing.Point(27, 2)
        Me.e3d.Name = "e3d"
        Me.e3d.Size = New System.Drawing.Size(26, 40)
        Me.e3d.TabIndex = 1555
        Me.e3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3d
        '
        Me.t3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3d.ForeColor = System.Drawing.Color.Red
        Me.t3d.Location = New System.Drawing.Point(2, 2)
        Me.t3d.Name = "t3d"
        Me.t3d.Size = New System.Drawing.Size(36, 40)
        Me.t3d.TabIndex = 1554
        Me.t3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.e1d)
        Me.Panel6.Controls.Add(Me.t1d)
        Me.Panel6.Controls.Add(Me.min1d)
        Me.Panel6.Controls.Add(Me.e2d)
        Me.Panel6.Controls.Add(Me.t2d)
        Me.Panel6.Location = New System.Drawing.Point(265, 420)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(146, 44)
        Me.Panel6.TabIndex = 1935
        '
        'e1d
        '
        Me.e1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1d.ForeColor = System.Drawing.Color.Blue
        Me.e1d.Location = New System.Drawing.Point(27, 2)
        Me.e1d.Name = "e1d"
        Me.e1d.Size = New System.Drawing.Size(28, 40)
        Me.e1d.TabIndex = 1570
        Me.e1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1d
        '
        Me.t1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1d.ForeColor = System.Drawing.Color.Red
        Me.t1d.Location = New System.Drawing.Point(2, 2)
        Me.t1d.Name = "t1d"
        Me.t1d.Size = New System.Drawing.Size(36, 40)
        Me.t1d.TabIndex = 1568
        Me.t1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1d
        '
        Me.min1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1d.ForeColor = System.Drawing.Color.Magenta
        Me.min1d.Location = New System.Drawing.Point(55, 2)
        Me.min1d.Name = "min1d"
        Me.min1d.Size = New System.Drawing.Size(36, 40)
        Me.min1d.TabIndex = 1569
        Me.min1d.Text = "-"
        Me.min1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2d
        '
        Me.e2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2d.ForeColor = System.Drawing.Color.Blue
        Me.e2d.Location = New System.Drawing.Point(116, 2)
        Me.e2d.Name = "e2d"
        Me.e2d.Size = New System.Drawing.Size(28, 40)
        Me.e2d.TabIndex = 1567
        Me.e2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2d
        '
        Me.t2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2d.ForeColor = System.Drawing.Color.Red
        Me.t2d.Location = New System.Drawing.Point(91, 2)
        Me.t2d.Name = "t2d"
        Me.t2d.Size = New System.Drawing.Size(36, 40)
        Me.t2d.TabIndex = 1566
        Me.t2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a6
        '
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.e3c)
        Me.Panel2a6.Controls.Add(Me.t3c)
        Me.Panel2a6.Location = New System.Drawing.Point(750, 320)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(55, 44)
        Me.Panel2a6.TabIndex = 1934
        '
        'e3c
        '
        Me.e3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3c.ForeColor = System.Drawing.Color.Blue
        Me.e3c.Location = New System.Drawing.Point(27, 2)
        Me.e3c.Name = "e3c"
        Me.e3c.Size = New System.Drawing.Size(26, 40)
        Me.e3c.TabIndex = 1539
        Me.e3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3c
        '
        Me.t3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3c.ForeColor = System.Drawing.Color.Red
        Me.t3c.Location = New System.Drawing.Point(2, 2)
        Me.t3c.Name = "t3c"
        Me.t3c.Size = New System.Drawing.Size(36, 40)
        Me.t3c.TabIndex = 1538
        Me.t3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.e3b)
        Me.Panel2a5.Controls.Add(Me.t3b)
        Me.Panel2a5.Location = New System.Drawing.Point(750, 220)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(55, 44)
        Me.Panel2a5.TabIndex = 1933
        '
        'e3b
        '
        Me.e3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3b.ForeColor = System.Drawing.Color.Blue
        Me.e3b.Location = New System.Drawing.Point(27, 2)
        Me.e3b.Name = "e3b"
        Me.e3b.Size = New System.Drawing.Size(26, 40)
        Me.e3b.TabIndex = 1523
        Me.e3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3b
        '
        Me.t3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3b.ForeColor = System.Drawing.Color.Red
        Me.t3b.Location = New System.Drawing.Point(2, 2)
        Me.t3b.Name = "t3b"
        Me.t3b.Size = New System.Drawing.Size(36, 40)
        Me.t3b.TabIndex = 1522
        Me.t3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a4
        '
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.e3a)
        Me.Panel2a4.Controls.Add(Me.t3a)
        Me.Panel2a4.Location = New System.Drawing.Point(750, 120)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(55, 44)
        Me.Panel2a4.TabIndex = 1932
        '
        'e3a
        '
        Me.e3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3a.ForeColor = System.Drawing.Color.Blue
        Me.e3a.Location = New System.Drawing.Point(27, 2)
        Me.e3a.Name = "e3a"
        Me.e3a.Size = New System.Drawing.Size(26, 40)
        Me.e3a.TabIndex = 1507
        Me.e3a.Text = "8"
        Me.e3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't3a
        '
        Me.t3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3a.ForeColor = System.Drawing.Color.Red
        Me.t3a.Location = New System.Drawing.Point(2, 2)
        Me.t3a.Name = "t3a"
        Me.t3a.Size = New System.Drawing.Size(36, 40)
        Me.t3a.TabIndex = 1506
        Me.t3a.Text = "8"
        Me.t3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.e1c)
        Me.Panel2a3.Controls.Add(Me.t1c)
        Me.Panel2a3.Controls.Add(Me.min1c)
        Me.Panel2a3.Controls.Add(Me.e2c)
        Me.Panel2a3.Controls.Add(Me.t2c)
        Me.Panel2a3.Location = New System.Drawing.Point(265, 320)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(146, 44)
        Me.Panel2a3.TabIndex = 1931
        '
        'e1c
        '
        Me.e1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1c.ForeColor = System.Drawing.Color.Blue
        Me.e1c.Location = New System.Drawing.Point(27, 2)
        Me.e1c.Name = "e1c"
        Me.e1c.Size = New System.Drawing.Size(28, 40)
        Me.e1c.TabIndex = 1554
        Me.e1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1c
        '
        Me.t1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1c.ForeColor = System.Drawing.Color.Red
        Me.t1c.Location = New System.Drawing.Point(2, 2)
        Me.t1c.Name = "t1c"
        Me.t1c.Size = New System.Drawing.Size(36, 40)
        Me.t1c.TabIndex = 1552
        Me.t1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1c
        '
        Me.min1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1c.ForeColor = System.Drawing.Color.Magenta
        Me.min1c.Location = New System.Drawing.Point(55, 2)
        Me.min1c.Name = "min1c"
        Me.min1c.Size = New System.Drawing.Size(36, 40)
        Me.min1c.TabIndex = 1553
        Me.min1c.Text = "-"
        Me.min1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2c
        '
        Me.e2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2c.ForeColor = System.Drawing.Color.Blue
        Me.e2c.Location = New System.Drawing.Point(116, 2)
        Me.e2c.Name = "e2c"
        Me.e2c.Size = New System.Drawing.Size(28, 40)
        Me.e2c.TabIndex = 1551
        Me.e2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2c
        '
        Me.t2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2c.ForeColor = System.Drawing.Color.Red
        Me.t2c.Location = New System.Drawing.Point(91, 2)
        Me.t2c.Name = "t2c"
        Me.t2c.Size = New System.Drawing.Size(36, 40)
        Me.t2c.TabIndex = 1550
        Me.t2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.plus1b)
        Me.Panel2a2.Controls.Add(Me.min1b)
        Me.Panel2a2.Controls.Add(Me.e1b)
        Me.Panel2a2.Controls.Add(Me.t1b)
        Me.Panel2a2.Controls.Add(Me.e2b)
        Me.Panel2a2.Controls.Add(Me.t2b)
        Me.Panel2a2.Location = New System.Drawing.Point(265, 220)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(146, 44)
        Me.Panel2a2.TabIndex = 1930
        '
        'plus1b
        '
        Me.plus1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1b.ForeColor = System.Drawing.Color.Magenta
        Me.plus1b.Location = New System.Drawing.Point(55, 2)
        Me.plus1b.Name = "plus1b"
        Me.plus1b.Size = New System.Drawing.Size(36, 40)
        Me.plus1b.TabIndex = 1577
        Me.plus1b.Text = "+"
        Me.plus1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1b
        '
        Me.min1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1b.ForeColor = System.Drawing.Color.Magenta
        Me.min1b.Location = New System.Drawing.Point(55, 2)
        Me.min1b.Name = "min1b"
        Me.min1b.Size = New System.Drawing.Size(36, 40)
        Me.min1b.TabIndex = 1576
        Me.min1b.Text = "-"
        Me.min1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min1b.Visible = False
        '
        'e1b
        '
        Me.e1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1b.ForeColor = System.Drawing.Color.Blue
        Me.e1b.Location = New System.Drawing.Point(27, 2)
        Me.e1b.Name = "e1b"
        Me.e1b.Size = New System.Drawing.Size(28, 40)
        Me.e1b.TabIndex = 1575
        Me.e1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1b
        '
        Me.t1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1b.ForeColor = System.Drawing.Color.Red
        Me.t1b.Location = New System.Drawing.Point(2, 2)
        Me.t1b.Name = "t1b"
        Me.t1b.Size = New System.Drawing.Size(36, 40)
        Me.t1b.TabIndex = 1574
        Me.t1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2b
        '
        Me.e2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2b.ForeColor = System.Drawing.Color.Blue
        Me.e2b.Location = New System.Drawing.Point(116, 2)
        Me.e2b.Name = "e2b"
        Me.e2b.Size = New System.Drawing.Size(28, 40)
        Me.e2b.TabIndex = 1573
        Me.e2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2b
        '
        Me.t2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2b.ForeColor = System.Drawing.Color.Red
        Me.t2b.Location = New System.Drawing.Point(91, 2)
        Me.t2b.Name = "t2b"
        Me.t2b.Size = New System.Drawing.Size(36, 40)
        Me.t2b.TabIndex = 1572
        Me.t2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.e1a)
        Me.Panel2a1.Controls.Add(Me.e2a)
        Me.Panel2a1.Controls.Add(Me.t1a)
        Me.Panel2a1.Controls.Add(Me.min1a)
        Me.Panel2a1.Controls.Add(Me.t2a)
        Me.Panel2a1.Location = New System.Drawing.Point(265, 120)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(146, 44)
        Me.Panel2a1.TabIndex = 1929
        '
        'e1a
        '
        Me.e1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1a.ForeColor = System.Drawing.Color.Blue
        Me.e1a.Location = New System.Drawing.Point(27, 2)
        Me.e1a.Name = "e1a"
        Me.e1a.Size = New System.Drawing.Size(28, 40)
        Me.e1a.TabIndex = 1524
        Me.e1a.Text = "88"
        Me.e1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e2a
        '
        Me.e2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2a.ForeColor = System.Drawing.Color.Blue
        Me.e2a.Location = New System.Drawing.Point(116, 2)
        Me.e2a.Name = "e2a"
        Me.e2a.Size = New System.Drawing.Size(28, 40)
        Me.e2a.TabIndex = 1523
        Me.e2a.Text = "88"
        Me.e2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't1a
        '
        Me.t1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1a.ForeColor = System.Drawing.Color.Red
        Me.t1a.Location = New System.Drawing.Point(2, 2)
        Me.t1a.Name = "t1a"
        Me.t1a.Size = New System.Drawing.Size(36, 40)
        Me.t1a.TabIndex = 1520
        Me.t1a.Text = "88"
        Me.t1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min1a
        '
        Me.min1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1a.ForeColor = System.Drawing.Color.Magenta
        Me.min1a.Location = New System.Drawing.Point(55, 2)
        Me.min1a.Name = "min1a"
        Me.min1a.Size = New System.Drawing.Size(36, 40)
        Me.min1a.TabIndex = 1521
        Me.min1a.Text = "-"
        Me.min1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't2a
        '
        Me.t2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2a.ForeColor = System.Drawing.Color.Red
        Me.t2a.Location = New System.Drawing.Point(91, 2)
        Me.t2a.Name = "t2a"
        Me.t2a.Size = New System.Drawing.Size(36, 40)
        Me.t2a.TabIndex = 1518
        Me.t2a.Text = "88"
        Me.t2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel01c
        '
        Me.Panel01c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01c.Controls.Add(Me.goed3c)
        Me.Panel01c.Controls.Add(Me.goed1c)
        Me.Panel01c.Controls.Add(Me.goed2c)
        Me.Panel01c.Controls.Add(Me.fout1c)
        Me.Panel01c.Controls.Add(Me.Panel3a3)
        Me.Panel01c.Controls.Add(Me.Panel3a2)
        Me.Panel01c.Controls.Add(Me.Panel3a1)
        Me.Panel01c.Controls.Add(Me.raad3b)
        Me.Panel01c.Controls.Add(Me.raad1c)
        Me.Panel01c.Controls.Add(Me.raad1b)
        Me.Panel01c.Controls.Add(Me.raad2c)
        Me.Panel01c.Controls.Add(Me.raad2b)
        Me.Panel01c.Controls.Add(Me.raad2a)
        Me.Panel01c.Controls.Add(Me.raad1a)
        Me.Panel01c.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01c.Location = New System.Drawing.Point(3, 3)
        Me.Panel01c.Name = "Panel01c"
        Me.Panel01c.Size = New System.Drawing.Size(864, 474)
        Me.Panel01c.TabIndex = 4360
        Me.Panel01c.Visible = False
        '
        'goed3c
        '
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(732, 65)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(96, 92)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 1611
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        '
        'goed1c
        '
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(747, 80)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 1610
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        '
        'goed2c
        '
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(747, 80)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 1609
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'fout1c
        '
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(768, 93)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(38, 38)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 1608
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        '
        'Panel3a3
        '
        Me.Panel3a3.BackColor = System.Drawing.Color.Black
        Me.Panel3a3.Controls.Add(Me.fase2c)
        Me.Panel3a3.Controls.Add(Me.fase1c)
        Me.Panel3a3.Location = New System.Drawing.Point(660, 331)
        Me.Panel3a3.Name = "Panel3a3"
        Me.Panel3a3.Size = New System.Drawing.Size(54, 52)
        Me.Panel3a3.TabIndex = 1607
        '
        'fase2c
        '
        Me.fase2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase2c.ForeColor = System.Drawing.Color.Blue
        Me.fase2c.Location = New System.Drawing.Point(26, 2)
        Me.fase2c.Name = "fase2c"
        Me.fase2c.Size = New System.Drawing.Size(26, 48)
        Me.fase2c.TabIndex = 1595
        Me.fase2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fase1c
        '
        Me.fase1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase1c.ForeColor = System.Drawing.Color.Red
        Me.fase1c.Location = New System.Drawing.Point(2, 2)
        Me.fase1c.Name = "fase1c"
        Me.fase1c.Size = New System.Drawing.Size(36, 48)
        Me.fase1c.TabIndex = 1594
        Me.fase1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a2
        '
        Me.Panel3a2.BackColor = System.Drawing.Color.Black
        Me.Panel3a2.Controls.Add(Me.fase2b)
        Me.Panel3a2.Controls.Add(Me.fase1b)
        Me.Panel3a2.Location = New System.Drawing.Point(390, 331)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(54, 52)
        Me.Panel3a2.TabIndex = 1606
        '
        'fase2b
        '
        Me.fase2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase2b.ForeColor = System.Drawing.Color.Blue
        Me.fase2b.Location = New System.Drawing.Point(26, 2)
        Me.fase2b.Name = "fase2b"
        Me.fase2b.Size = New System.Drawing.Size(26, 48)
        Me.fase2b.TabIndex = 1589
        Me.fase2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fase1b
        '
        Me.fase1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase1b.ForeColor = System.Drawing.Color.Red
        Me.fase1b.Location = New System.Drawing.Point(2, 2)
        Me.fase1b.Name = "fase1b"
        Me.fase1b.Size = New System.Drawing.Size(36, 48)
        Me.fase1b.TabIndex = 1588
        Me.fase1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3a1
        '
        Me.Panel3a1.BackColor = System.Drawing.Color.Black
        Me.Panel3a1.Controls.Add(Me.fase2a)
        Me.Panel3a1.Controls.Add(Me.fase1a)
        Me.Panel3a1.Location = New System.Drawing.Point(120, 331)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(54, 52)
        Me.Panel3a1.TabIndex = 1605
        '
        'fase2a
        '
        Me.fase2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase2a.ForeColor = System.Drawing.Color.Blue
        Me.fase2a.Location = New System.Drawing.Point(26, 2)
        Me.fase2a.Name = "fase2a"
        Me.fase2a.Size = New System.Drawing.Size(26, 48)
        Me.fase2a.TabIndex = 1583
        Me.fase2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fase1a
        '
        Me.fase1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase1a.ForeColor = System.Drawing.Color.Red
        Me.fase1a.Location = New System.Drawing.Point(2, 2)
        Me.fase1a.Name = "fase1a"
        Me.fase1a.Size = New System.Drawing.Size(36, 48)
        Me.fase1a.TabIndex = 1582
        Me.fase1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3b
        '
        Me.raad3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.raad3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad3b.Location = New System.Drawing.Point(289, 138)
        Me.raad3b.Name = "raad3b"
        Me.raad3b.Size = New System.Drawing.Size(276, 32)
        Me.raad3b.TabIndex = 1604
        Me.raad3b.Text = "24 + 58"
        Me.raad3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1c
        '
        Me.raad1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1c.Location = New System.Drawing.Point(566, 170)
        Me.raad1c.Name = "raad1c"
        Me.raad1c.Size = New System.Drawing.Size(272, 44)
        Me.raad1c.TabIndex = 1603
        Me.raad1c.Text = "Ik denk: 80 + 2  =  82."
        Me.raad1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1b
        '
        Me.raad1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1b.Location = New System.Drawing.Point(289, 170)
        Me.raad1b.Name = "raad1b"
        Me.raad1b.Size = New System.Drawing.Size(276, 44)
        Me.raad1b.TabIndex = 1602
        Me.raad1b.Text = "Ik denk: 74 + 6  =  80."
        Me.raad1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad2c
        '
        Me.raad2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2c.ForeColor = System.Drawing.Color.White
        Me.raad2c.Location = New System.Drawing.Point(566, 214)
        Me.raad2c.Name = "raad2c"
        Me.raad2c.Size = New System.Drawing.Size(272, 44)
        Me.raad2c.TabIndex = 1601
        Me.raad2c.Text = "En ik vul in: 82."
        Me.raad2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad2b
        '
        Me.raad2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2b.ForeColor = System.Drawing.Color.White
        Me.raad2b.Location = New System.Drawing.Point(289, 214)
        Me.raad2b.Name = "raad2b"
        Me.raad2b.Size = New System.Drawing.Size(276, 44)
        Me.raad2b.TabIndex = 1600
        Me.raad2b.Text = "En ik vul in:  80."
        Me.raad2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.White
        Me.raad2a.Location = New System.Drawing.Point(13, 214)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(276, 44)
        Me.raad2a.TabIndex = 1599
        Me.raad2a.Text = "En ik vul in:  74."
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.Location = New System.Drawing.Point(13, 170)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(276, 44)
        Me.raad1a.TabIndex = 1598
        Me.raad1a.Text = "Ik denk: 24 + 50  =  74."
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btt
        '
        Me.btt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btt.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btt.Location = New System.Drawing.Point(715, 572)
        Me.btt.Name = "btt"
        Me.btt.Size = New System.Drawing.Size(180, 35)
        Me.btt.TabIndex = 5186
        Me.btt.Text = "1 tiental wisselen"

    End Sub
End Class
