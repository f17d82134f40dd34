Partial Class TEplusEmb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusEmb))
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(349, 224)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 30)
        Me.Oef25.TabIndex = 4566
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef24
        '
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(349, 189)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 30)
        Me.Oef24.TabIndex = 4565
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef23
        '
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(349, 154)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 30)
        Me.Oef23.TabIndex = 4564
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef22
        '
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(349, 119)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 30)
        Me.Oef22.TabIndex = 4563
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef16
        '
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(179, 279)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 30)
        Me.Oef16.TabIndex = 4562
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef15
        '
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(180, 224)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 30)
        Me.Oef15.TabIndex = 4561
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef14
        '
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(180, 189)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 30)
        Me.Oef14.TabIndex = 4560
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef13
        '
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(180, 154)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 30)
        Me.Oef13.TabIndex = 4559
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef12
        '
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(180, 119)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 30)
        Me.Oef12.TabIndex = 4558
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef6
        '
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(8, 279)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 30)
        Me.Oef6.TabIndex = 4557
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef5
        '
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(8, 224)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 30)
        Me.Oef5.TabIndex = 4556
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef4
        '
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(8, 189)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 30)
        Me.Oef4.TabIndex = 4555
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef3
        '
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(8, 154)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 30)
        Me.Oef3.TabIndex = 4554
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef2
        '
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(8, 119)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 30)
        Me.Oef2.TabIndex = 4553
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef31
        '
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(519, 84)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 30)
        Me.Oef31.TabIndex = 4552
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef21
        '
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(349, 84)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 30)
        Me.Oef21.TabIndex = 4551
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef11
        '
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(180, 84)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 30)
        Me.Oef11.TabIndex = 4550
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef1
        '
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(8, 84)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 30)
        Me.Oef1.TabIndex = 4549
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1c
        '
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(751, 175)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(42, 42)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4379
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(2, 458)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 122)
        Me.Panel10.TabIndex = 2130
        '
        'hulp4
        '
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(0, 7)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(106, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BEELD"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp3
        '
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(106, 83)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(256, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "17 - 14     =       3"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp2
        '
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(106, 45)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(256, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "17 -   4     =     13"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp1
        '
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(106, 7)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(256, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "      7 -   4     =       3"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1c
        '
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(738, 165)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 2129
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        '
        'goed2c
        '
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(738, 165)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 2128
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'goed3c
        '
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(698, 123)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(140, 140)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 2127
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        '
        'Panel3a
        '
        Me.Panel3a.Controls.Add(Me.hon)
        Me.Panel3a.Controls.Add(Me.een)
        Me.Panel3a.Controls.Add(Me.tien)
        Me.Panel3a.Controls.Add(Me.som1b)
        Me.Panel3a.Controls.Add(Me.som1a)
        Me.Panel3a.Location = New System.Drawing.Point(688, 303)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(159, 149)
        Me.Panel3a.TabIndex = 2126
        '
        'hon
        '
        Me.hon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hon.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hon.ForeColor = System.Drawing.Color.Blue
        Me.hon.Location = New System.Drawing.Point(99, 105)
        Me.hon.Name = "hon"
        Me.hon.Size = New System.Drawing.Size(26, 40)
        Me.hon.TabIndex = 4552
        Me.hon.Text = "8"
        Me.hon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hon.Visible = False
        '
        'een
        '
        Me.een.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.een.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een.ForeColor = System.Drawing.Color.Blue
        Me.een.Location = New System.Drawing.Point(77, 105)
        Me.een.Name = "een"
        Me.een.Size = New System.Drawing.Size(26, 40)
        Me.een.TabIndex = 4551
        Me.een.Text = "8"
        Me.een.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een.Visible = False
        '
        'tien
        '
        Me.tien.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tien.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien.ForeColor = System.Drawing.Color.Red
        Me.tien.Location = New System.Drawing.Point(52, 105)
        Me.tien.Name = "tien"
        Me.tien.Size = New System.Drawing.Size(34, 40)
        Me.tien.TabIndex = 4549
        Me.tien.Text = "8"
        Me.tien.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tien.Visible = False
        '
        'som1b
        '
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.Red
        Me.som1b.Location = New System.Drawing.Point(11, 54)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(136, 40)
        Me.som1b.TabIndex = 4547
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1b.Visible = False
        '
        'som1a
        '
        Me.som1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1a.ForeColor = System.Drawing.Color.Blue
        Me.som1a.Location = New System.Drawing.Point(11, 4)
        Me.som1a.Name = "som1a"
        Me.som1a.Size = New System.Drawing.Size(136, 40)
        Me.som1a.TabIndex = 4546
        Me.som1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(367, 466)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(494, 115)
        Me.raad3a.TabIndex = 2108
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(367, 507)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(494, 70)
        Me.raad2a.TabIndex = 2106
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(367, 507)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(494, 70)
        Me.raad1a.TabIndex = 2105
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        '
        'info1
        '
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(367, 466)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(494, 115)
        Me.info1.TabIndex = 2104
        Me.info1.Text = "Vul in bij het vraagteken."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel1a)
        Me.Panel2.Controls.Add(Me.lb10a2)
        Me.Panel2.Controls.Add(Me.lb10a3)
        Me.Panel2.Controls.Add(Me.lb10a1)
        Me.Panel2.Controls.Add(Me.lb9a2)
        Me.Panel2.Controls.Add(Me.lb9a3)
        Me.Panel2.Controls.Add(Me.lb9a1)
        Me.Panel2.Controls.Add(Me.lb8a2)
        Me.Panel2.Controls.Add(Me.lb8a3)
        Me.Panel2.Controls.Add(Me.lb8a1)
        Me.Panel2.Controls.Add(Me.lb7a2)
        Me.Panel2.Controls.Add(Me.lb7a3)
        Me.Panel2.Controls.Add(Me.lb7a1)
        Me.Panel2.Controls.Add(Me.lb6a2)
        Me.Panel2.Controls.Add(Me.lb6a3)
        Me.Panel2.Controls.Add(Me.lb6a1)
        Me.Panel2.Controls.Add(Me.lb5a2)
        Me.Panel2.Controls.Add(Me.lb5a3)
        Me.Panel2.Controls.Add(Me.lb5a1)
        Me.Panel2.Controls.Add(Me.lb4a2)
        Me.Panel2.Controls.Add(Me.lb4a3)
        Me.Panel2.Controls.Add(Me.lb4a1)
        Me.Panel2.Controls.Add(Me.lb3a2)
        Me.Panel2.Controls.Add(Me.lb3a3)
        Me.Panel2.Controls.Add(Me.lb3a1)
        Me.Panel2.Controls.Add(Me.lb2a2)
        Me.Panel2.Controls.Add(Me.lb2a3)
        Me.Panel2.Controls.Add(Me.lb2a1)
        Me.Panel2.Controls.Add(Me.lb1a2)
        Me.Panel2.Controls.Add(Me.lb1a3)
        Me.Panel2.Controls.Add(Me.lb1a1)
        Me.Panel2.Controls.Add(Me.lb4a)
        Me.Panel2.Controls.Add(Me.lb3a)
        Me.Panel2.Controls.Add(Me.lb6a)
        Me.Panel2.Controls.Add(Me.lb5a)
        Me.Panel2.Controls.Add(Me.lb10a)
        Me.Panel2.Controls.Add(Me.lb9a)
        Me.Panel2.Controls.Add(Me.lb8a)
        Me.Panel2.Controls.Add(Me.lb7a)
        Me.Panel2.Controls.Add(Me.lb2a)
        Me.Panel2.Controls.Add(Me.lb1a)
        Me.Panel2.Controls.Add(Me.lb16)
        Me.Panel2.Controls.Add(Me.info)
        Me.Panel2.Controls.Add(Me.lb7)
        Me.Panel2.Controls.Add(Me.lb14)
        Me.Panel2.Controls.Add(Me.lb6)
        Me.Panel2.Controls.Add(Me.lb8)
        Me.Panel2.Controls.Add(Me.lb9)
        Me.Panel2.Controls.Add(Me.lb15)
        Me.Panel2.Controls.Add(Me.lb2)
        Me.Panel2.Controls.Add(Me.lb10)
        Me.Panel2.Controls.Add(Me.lb11)
        Me.Panel2.Controls.Add(Me.lb3)
        Me.Panel2.Controls.Add(Me.lb4)
        Me.Panel2.Controls.Add(Me.lb5)
        Me.Panel2.Controls.Add(Me.lb12)
        Me.Panel2.Controls.Add(Me.lb13)
        Me.Panel2.Controls.Add(Me.lb1)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(13, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(976, 529)
        Me.Panel2.TabIndex = 5162
        Me.Panel2.Visible = False
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.Controls.Add(Me.fout1)
        Me.Panel1a.Controls.Add(Me.vb1)
        Me.Panel1a.Controls.Add(Me.goed3)
        Me.Panel1a.Controls.Add(Me.goed2)
        Me.Panel1a.Controls.Add(Me.goed1)
        Me.Panel1a.Location = New System.Drawing.Point(526, 3)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(128, 523)
        Me.Panel1a.TabIndex = 2445
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(46, 216)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2386
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'vb1
        '
        Me.vb1.BackColor = System.Drawing.Color.Black
        Me.vb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb1.Location = New System.Drawing.Point(12, 23)
        Me.vb1.Name = "vb1"
        Me.vb1.Size = New System.Drawing.Size(103, 45)
        Me.vb1.TabIndex = 2385
        Me.vb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb1.Visible = False
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(33, 203)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 2384
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(33, 115)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 2383
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(33, 287)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 2382
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'lb10a2
        '
        Me.lb10a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a2.ForeColor = System.Drawing.Color.Black
        Me.lb10a2.Location = New System.Drawing.Point(264, 457)
        Me.lb10a2.Name = "lb10a2"
        Me.lb10a2.Size = New System.Drawing.Size(260, 34)
        Me.lb10a2.TabIndex = 2444
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.Visible = False
        '
        'lb10a3
        '
        Me.lb10a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a3.ForeColor = System.Drawing.Color.Red
        Me.lb10a3.Location = New System.Drawing.Point(264, 491)
        Me.lb10a3.Name = "lb10a3"
        Me.lb10a3.Size = New System.Drawing.Size(260, 34)
        Me.lb10a3.TabIndex = 2443
        Me.lb10a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a3.Visible = False
        '
        'lb10a1
        '
        Me.lb10a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a1.ForeColor = System.Drawing.Color.Black
        Me.lb10a1.Location = New System.Drawing.Point(264, 423)
        Me.lb10a1.Name = "lb10a1"
        Me.lb10a1.Size = New System.Drawing.Size(260, 34)
        Me.lb10a1.TabIndex = 2442
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.Visible = False
        '
        'lb9a2
        '
        Me.lb9a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a2.ForeColor = System.Drawing.Color.Black
        Me.lb9a2.Location = New System.Drawing.Point(3, 457)
        Me.lb9a2.Name = "lb9a2"
        Me.lb9a2.Size = New System.Drawing.Size(260, 34)
        Me.lb9a2.TabIndex = 2441
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.Visible = False
        '
        'lb9a3
        '
        Me.lb9a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a3.ForeColor = System.Drawing.Color.Red
        Me.lb9a3.Location = New System.Drawing.Point(3, 491)
        Me.lb9a3.Name = "lb9a3"
        Me.lb9a3.Size = New System.Drawing.Size(260, 34)
        Me.lb9a3.TabIndex = 2440
        Me.lb9a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a3.Visible = False
        '
        'lb9a1
        '
        Me.lb9a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a1.ForeColor = System.Drawing.Color.Black
        Me.lb9a1.Location = New System.Drawing.Point(3, 423)
        Me.lb9a1.Name = "lb9a1"
        Me.lb9a1.Size = New System.Drawing.Size(260, 34)
        Me.lb9a1.TabIndex = 2439
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.Visible = False
        '
        'lb8a2
        '
        Me.lb8a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a2.ForeColor = System.Drawing.Color.Black
        Me.lb8a2.Location = New System.Drawing.Point(264, 352)
        Me.lb8a2.Name = "lb8a2"
        Me.lb8a2.Size = New System.Drawing.Size(260, 34)
        Me.lb8a2.TabIndex = 2438
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.Visible = False
        '
        'lb8a3
        '
        Me.lb8a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a3.ForeColor = System.Drawing.Color.Red
        Me.lb8a3.Location = New System.Drawing.Point(264, 386)
        Me.lb8a3.Name = "lb8a3"
        Me.lb8a3.Size = New System.Drawing.Size(260, 36)
        Me.lb8a3.TabIndex = 2437
        Me.lb8a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a3.Visible = False
        '
        'lb8a1
        '
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Location = New System.Drawing.Point(264, 318)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(260, 34)
        Me.lb8a1.TabIndex = 2436
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = False
        '
        'lb7a2
        '
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a2.ForeColor = System.Drawing.Color.Black
        Me.lb7a2.Location = New System.Drawing.Point(3, 352)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(260, 34)
        Me.lb7a2.TabIndex = 2435
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = False
        '
        'lb7a3
        '
        Me.lb7a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a3.ForeColor = System.Drawing.Color.Red
        Me.lb7a3.Location = New System.Drawing.Point(3, 386)
        Me.lb7a3.Name = "lb7a3"
        Me.lb7a3.Size = New System.Drawing.Size(260, 36)
        Me.lb7a3.TabIndex = 2434
        Me.lb7a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a3.Visible = False
        '
        'lb7a1
        '
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Location = New System.Drawing.Point(3, 318)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(260, 34)
        Me.lb7a1.TabIndex = 2433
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
        Me.lb6a2.TabIndex = 2432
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
        Me.lb6a3.TabIndex = 2431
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
        Me.lb6a1.TabIndex = 2430
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = False
        '
        'lb5a2
        '
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a2.ForeColor = System.Drawing.Color.Black
        Me.lb5a2.Location = New System.Drawing.Point(3, 247)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(260, 34)
        Me.lb5a2.TabIndex = 2429
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = False
        '
        'lb5a3
        '
        Me.lb5a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a3.ForeColor = System.Drawing.Color.Red
        Me.lb5a3.Location = New System.Drawing.Point(3, 281)
        Me.lb5a3.Name = "lb5a3"
        Me.lb5a3.Size = New System.Drawing.Size(260, 36)
        Me.lb5a3.TabIndex = 2428
        Me.lb5a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a3.Visible = False
        '
        'lb5a1
        '
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Location = New System.Drawing.Point(3, 213)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(260, 34)
        Me.lb5a1.TabIndex = 2427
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
        Me.lb4a2.TabIndex = 2426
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
        Me.lb4a3.TabIndex = 2425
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
        Me.lb4a1.TabIndex = 2424
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = False
        '
        'lb3a2
        '
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a2.ForeColor = System.Drawing.Color.Black
        Me.lb3a2.Location = New System.Drawing.Point(3, 142)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(260, 34)
        Me.lb3a2.TabIndex = 2423
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = False
        '
        'lb3a3
        '
        Me.lb3a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a3.ForeColor = System.Drawing.Color.Red
        Me.lb3a3.Location = New System.Drawing.Point(3, 176)
        Me.lb3a3.Name = "lb3a3"
        Me.lb3a3.Size = New System.Drawing.Size(260, 36)
        Me.lb3a3.TabIndex = 2422
        Me.lb3a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a3.Visible = False
        '
        'lb3a1
        '
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Location = New System.Drawing.Point(3, 108)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(260, 34)
        Me.lb3a1.TabIndex = 2421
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
        Me.lb2a2.TabIndex = 2420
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
        Me.lb2a3.TabIndex = 2419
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
        Me.lb2a1.TabIndex = 2418
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = False
        '
        'lb1a2
        '
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a2.ForeColor = System.Drawing.Color.Black
        Me.lb1a2.Location = New System.Drawing.Point(3, 37)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(260, 34)
        Me.lb1a2.TabIndex = 2417
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = False
        '
        'lb1a3
        '
        Me.lb1a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a3.ForeColor = System.Drawing.Color.Red
        Me.lb1a3.Location = New System.Drawing.Point(3, 71)
        Me.lb1a3.Name = "lb1a3"
        Me.lb1a3.Size = New System.Drawing.Size(260, 36)
        Me.lb1a3.TabIndex = 2416
        Me.lb1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a3.Visible = False
        '
        'lb1a1
        '
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Location = New System.Drawing.Point(3, 3)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(260, 34)
        Me.lb1a1.TabIndex = 2415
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
        Me.lb4a.TabIndex = 2414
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
        Me.lb3a.TabIndex = 2413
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
        Me.lb6a.TabIndex = 2412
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
        Me.lb5a.TabIndex = 2411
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
        Me.lb10a.TabIndex = 2410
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
        Me.lb9a.TabIndex = 2409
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
        Me.lb8a.TabIndex = 2408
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
        Me.lb7a.TabIndex = 2407
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
