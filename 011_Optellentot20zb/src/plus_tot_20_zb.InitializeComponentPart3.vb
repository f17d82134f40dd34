Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_20_zb))
        Me.oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef12.ForeColor = System.Drawing.Color.Black
        Me.oef12.Location = New System.Drawing.Point(177, 106)
        Me.oef12.Name = "oef12"
        Me.oef12.Size = New System.Drawing.Size(120, 30)
        Me.oef12.TabIndex = 2038
        Me.oef12.Text = "  3 + 14  ="
        Me.oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef13
        '
        Me.oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef13.ForeColor = System.Drawing.Color.Black
        Me.oef13.Location = New System.Drawing.Point(177, 142)
        Me.oef13.Name = "oef13"
        Me.oef13.Size = New System.Drawing.Size(120, 30)
        Me.oef13.TabIndex = 2037
        Me.oef13.Text = "13 +   2  ="
        Me.oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef14
        '
        Me.oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef14.ForeColor = System.Drawing.Color.Black
        Me.oef14.Location = New System.Drawing.Point(177, 178)
        Me.oef14.Name = "oef14"
        Me.oef14.Size = New System.Drawing.Size(120, 30)
        Me.oef14.TabIndex = 2036
        Me.oef14.Text = "12 +   3  ="
        Me.oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef15
        '
        Me.oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef15.ForeColor = System.Drawing.Color.Black
        Me.oef15.Location = New System.Drawing.Point(177, 215)
        Me.oef15.Name = "oef15"
        Me.oef15.Size = New System.Drawing.Size(120, 30)
        Me.oef15.TabIndex = 2035
        Me.oef15.Text = "  2 + 13  ="
        Me.oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef20
        '
        Me.oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef20.ForeColor = System.Drawing.Color.Black
        Me.oef20.Location = New System.Drawing.Point(177, 420)
        Me.oef20.Name = "oef20"
        Me.oef20.Size = New System.Drawing.Size(120, 30)
        Me.oef20.TabIndex = 2034
        Me.oef20.Text = "  6 + 13  ="
        Me.oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef19
        '
        Me.oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef19.ForeColor = System.Drawing.Color.Black
        Me.oef19.Location = New System.Drawing.Point(177, 385)
        Me.oef19.Name = "oef19"
        Me.oef19.Size = New System.Drawing.Size(120, 30)
        Me.oef19.TabIndex = 2033
        Me.oef19.Text = "  2 + 11  ="
        Me.oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef18
        '
        Me.oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef18.ForeColor = System.Drawing.Color.Black
        Me.oef18.Location = New System.Drawing.Point(177, 349)
        Me.oef18.Name = "oef18"
        Me.oef18.Size = New System.Drawing.Size(120, 30)
        Me.oef18.TabIndex = 2032
        Me.oef18.Text = "11 +   7  ="
        Me.oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef17
        '
        Me.oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef17.ForeColor = System.Drawing.Color.Black
        Me.oef17.Location = New System.Drawing.Point(177, 313)
        Me.oef17.Name = "oef17"
        Me.oef17.Size = New System.Drawing.Size(120, 30)
        Me.oef17.TabIndex = 2031
        Me.oef17.Text = "12 +   6  ="
        Me.oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef16
        '
        Me.oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef16.ForeColor = System.Drawing.Color.Black
        Me.oef16.Location = New System.Drawing.Point(177, 277)
        Me.oef16.Name = "oef16"
        Me.oef16.Size = New System.Drawing.Size(120, 30)
        Me.oef16.TabIndex = 2030
        Me.oef16.Text = "  5 + 14  ="
        Me.oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef10
        '
        Me.oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef10.ForeColor = System.Drawing.Color.Black
        Me.oef10.Location = New System.Drawing.Point(5, 420)
        Me.oef10.Name = "oef10"
        Me.oef10.Size = New System.Drawing.Size(120, 30)
        Me.oef10.TabIndex = 2029
        Me.oef10.Text = "15 +   1  ="
        Me.oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef9
        '
        Me.oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef9.ForeColor = System.Drawing.Color.Black
        Me.oef9.Location = New System.Drawing.Point(5, 385)
        Me.oef9.Name = "oef9"
        Me.oef9.Size = New System.Drawing.Size(120, 30)
        Me.oef9.TabIndex = 2028
        Me.oef9.Text = "14 +   4  ="
        Me.oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef8
        '
        Me.oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef8.ForeColor = System.Drawing.Color.Black
        Me.oef8.Location = New System.Drawing.Point(5, 349)
        Me.oef8.Name = "oef8"
        Me.oef8.Size = New System.Drawing.Size(120, 30)
        Me.oef8.TabIndex = 2027
        Me.oef8.Text = "  3 + 13  ="
        Me.oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef7
        '
        Me.oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef7.ForeColor = System.Drawing.Color.Black
        Me.oef7.Location = New System.Drawing.Point(5, 313)
        Me.oef7.Name = "oef7"
        Me.oef7.Size = New System.Drawing.Size(120, 30)
        Me.oef7.TabIndex = 2026
        Me.oef7.Text = "  5 + 11  ="
        Me.oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef6
        '
        Me.oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef6.ForeColor = System.Drawing.Color.Black
        Me.oef6.Location = New System.Drawing.Point(5, 277)
        Me.oef6.Name = "oef6"
        Me.oef6.Size = New System.Drawing.Size(120, 30)
        Me.oef6.TabIndex = 2025
        Me.oef6.Text = "11 +   3  ="
        Me.oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef5
        '
        Me.oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef5.ForeColor = System.Drawing.Color.Black
        Me.oef5.Location = New System.Drawing.Point(5, 215)
        Me.oef5.Name = "oef5"
        Me.oef5.Size = New System.Drawing.Size(120, 30)
        Me.oef5.TabIndex = 2024
        Me.oef5.Text = "  4 + 13  ="
        Me.oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef4
        '
        Me.oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef4.ForeColor = System.Drawing.Color.Black
        Me.oef4.Location = New System.Drawing.Point(5, 178)
        Me.oef4.Name = "oef4"
        Me.oef4.Size = New System.Drawing.Size(120, 30)
        Me.oef4.TabIndex = 2023
        Me.oef4.Text = "  2 + 16  ="
        Me.oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3
        '
        Me.oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3.ForeColor = System.Drawing.Color.Black
        Me.oef3.Location = New System.Drawing.Point(5, 142)
        Me.oef3.Name = "oef3"
        Me.oef3.Size = New System.Drawing.Size(120, 30)
        Me.oef3.TabIndex = 2022
        Me.oef3.Text = "16 +   2  ="
        Me.oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2
        '
        Me.oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2.ForeColor = System.Drawing.Color.Black
        Me.oef2.Location = New System.Drawing.Point(5, 106)
        Me.oef2.Name = "oef2"
        Me.oef2.Size = New System.Drawing.Size(120, 30)
        Me.oef2.TabIndex = 2021
        Me.oef2.Text = "13 +   4  ="
        Me.oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1
        '
        Me.oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1.ForeColor = System.Drawing.Color.Black
        Me.oef1.Location = New System.Drawing.Point(5, 70)
        Me.oef1.Name = "oef1"
        Me.oef1.Size = New System.Drawing.Size(120, 30)
        Me.oef1.TabIndex = 2020
        Me.oef1.Text = "  6 + 11  ="
        Me.oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.LightGreen
        Me.Panel02.Controls.Add(Me.is2a1)
        Me.Panel02.Controls.Add(Me.fout1b)
        Me.Panel02.Controls.Add(Me.goed1b)
        Me.Panel02.Controls.Add(Me.goed2b)
        Me.Panel02.Controls.Add(Me.goed3b)
        Me.Panel02.Controls.Add(Me.is2b1)
        Me.Panel02.Controls.Add(Me.is2a4)
        Me.Panel02.Controls.Add(Me.is2a3)
        Me.Panel02.Controls.Add(Me.is2a2)
        Me.Panel02.Controls.Add(Me.Panel2a7)
        Me.Panel02.Controls.Add(Me.Panel2a6)
        Me.Panel02.Controls.Add(Me.Panel2a2)
        Me.Panel02.Controls.Add(Me.Panel2a1)
        Me.Panel02.Controls.Add(Me.Panel2a4)
        Me.Panel02.Controls.Add(Me.Panel2b2)
        Me.Panel02.Controls.Add(Me.Panel2b3)
        Me.Panel02.Controls.Add(Me.Panel2a5)
        Me.Panel02.Controls.Add(Me.spl45)
        Me.Panel02.Controls.Add(Me.spl34)
        Me.Panel02.Controls.Add(Me.spl27)
        Me.Panel02.Controls.Add(Me.spl72)
        Me.Panel02.Controls.Add(Me.spl53)
        Me.Panel02.Controls.Add(Me.stap2)
        Me.Panel02.Controls.Add(Me.stap1)
        Me.Panel02.Controls.Add(Me.stap4)
        Me.Panel02.Controls.Add(Me.oef2a)
        Me.Panel02.Controls.Add(Me.stap3)
        Me.Panel02.Controls.Add(Me.Panel2a8)
        Me.Panel02.Controls.Add(Me.Panel2a3)
        Me.Panel02.Controls.Add(Me.Panel2b1)
        Me.Panel02.Location = New System.Drawing.Point(3, 3)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(880, 479)
        Me.Panel02.TabIndex = 4349
        '
        'is2a1
        '
        Me.is2a1.BackColor = System.Drawing.Color.LightGreen
        Me.is2a1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2a1.ForeColor = System.Drawing.Color.Magenta
        Me.is2a1.Location = New System.Drawing.Point(524, 201)
        Me.is2a1.Name = "is2a1"
        Me.is2a1.Size = New System.Drawing.Size(54, 48)
        Me.is2a1.TabIndex = 4379
        Me.is2a1.Text = "is"
        Me.is2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(37, 330)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(42, 42)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4378
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'goed1b
        '
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(26, 253)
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
        Me.goed2b.Location = New System.Drawing.Point(26, 402)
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
        Me.goed3b.Location = New System.Drawing.Point(18, 177)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(87, 124)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4375
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'is2b1
        '
        Me.is2b1.BackColor = System.Drawing.Color.Transparent
        Me.is2b1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2b1.ForeColor = System.Drawing.Color.Magenta
        Me.is2b1.Location = New System.Drawing.Point(557, 202)
        Me.is2b1.Name = "is2b1"
        Me.is2b1.Size = New System.Drawing.Size(48, 48)
        Me.is2b1.TabIndex = 1936
        Me.is2b1.Text = "="
        Me.is2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is2b1.Visible = False
        '
        'is2a4
        '
        Me.is2a4.BackColor = System.Drawing.Color.Transparent
        Me.is2a4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2a4.ForeColor = System.Drawing.Color.Magenta
        Me.is2a4.Location = New System.Drawing.Point(608, 424)
        Me.is2a4.Name = "is2a4"
        Me.is2a4.Size = New System.Drawing.Size(48, 48)
        Me.is2a4.TabIndex = 1935
        Me.is2a4.Text = "="
        Me.is2a4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2a3
        '
        Me.is2a3.BackColor = System.Drawing.Color.Transparent
        Me.is2a3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2a3.ForeColor = System.Drawing.Color.Magenta
        Me.is2a3.Location = New System.Drawing.Point(608, 344)
        Me.is2a3.Name = "is2a3"
        Me.is2a3.Size = New System.Drawing.Size(48, 48)
        Me.is2a3.TabIndex = 1934
        Me.is2a3.Text = "="
        Me.is2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2a2
        '
        Me.is2a2.BackColor = System.Drawing.Color.Transparent
        Me.is2a2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2a2.ForeColor = System.Drawing.Color.Magenta
        Me.is2a2.Location = New System.Drawing.Point(608, 270)
        Me.is2a2.Name = "is2a2"
        Me.is2a2.Size = New System.Drawing.Size(48, 48)
        Me.is2a2.TabIndex = 1933
        Me.is2a2.Text = "="
        Me.is2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a7
        '
        Me.Panel2a7.BackColor = System.Drawing.Color.Black
        Me.Panel2a7.Controls.Add(Me.termE2a1)
        Me.Panel2a7.Controls.Add(Me.termT2a1)
        Me.Panel2a7.Controls.Add(Me.term2a5)
        Me.Panel2a7.Controls.Add(Me.plus2b3)
        Me.Panel2a7.Location = New System.Drawing.Point(349, 422)
        Me.Panel2a7.Name = "Panel2a7"
        Me.Panel2a7.Size = New System.Drawing.Size(143, 50)
        Me.Panel2a7.TabIndex = 1929
        '
        'termE2a1
        '
        Me.termE2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termE2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termE2a1.ForeColor = System.Drawing.Color.Black
        Me.termE2a1.Location = New System.Drawing.Point(111, 1)
        Me.termE2a1.Name = "termE2a1"
        Me.termE2a1.Size = New System.Drawing.Size(31, 48)
        Me.termE2a1.TabIndex = 1932
        Me.termE2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termT2a1
        '
        Me.termT2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termT2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termT2a1.ForeColor = System.Drawing.Color.Black
        Me.termT2a1.Location = New System.Drawing.Point(85, 1)
        Me.termT2a1.Name = "termT2a1"
        Me.termT2a1.Size = New System.Drawing.Size(26, 48)
        Me.termT2a1.TabIndex = 1931
        Me.termT2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term2a5
        '
        Me.term2a5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2a5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2a5.ForeColor = System.Drawing.Color.Blue
        Me.term2a5.Location = New System.Drawing.Point(1, 1)
        Me.term2a5.Name = "term2a5"
        Me.term2a5.Size = New System.Drawing.Size(59, 48)
        Me.term2a5.TabIndex = 1692
        Me.term2a5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2b3
        '
        Me.plus2b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2b3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2b3.ForeColor = System.Drawing.Color.Magenta
        Me.plus2b3.Location = New System.Drawing.Point(60, 1)
        Me.plus2b3.Name = "plus2b3"
        Me.plus2b3.Size = New System.Drawing.Size(30, 48)
        Me.plus2b3.TabIndex = 1676
        Me.plus2b3.Text = "+"
        Me.plus2b3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a6
        '
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.somE2a1)
        Me.Panel2a6.Controls.Add(Me.somT2a1)
        Me.Panel2a6.Location = New System.Drawing.Point(751, 350)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a6.TabIndex = 1928
        '
        'somE2a1
        '
        Me.somE2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE2a1.ForeColor = System.Drawing.Color.Blue
        Me.somE2a1.Location = New System.Drawing.Point(23, 1)
        Me.somE2a1.Name = "somE2a1"
        Me.somE2a1.Size = New System.Drawing.Size(26, 48)
        Me.somE2a1.TabIndex = 1664
        Me.somE2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT2a1
        '
        Me.somT2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT2a1.ForeColor = System.Drawing.Color.Red
        Me.somT2a1.Location = New System.Drawing.Point(1, 1)
        Me.somT2a1.Name = "somT2a1"
        Me.somT2a1.Size = New System.Drawing.Size(26, 48)
        Me.somT2a1.TabIndex = 1663
        Me.somT2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.splits2a2)
        Me.Panel2a2.Controls.Add(Me.splits2a1)
        Me.Panel2a2.Controls.Add(Me.en2a)
        Me.Panel2a2.Location = New System.Drawing.Point(657, 199)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(143, 50)
        Me.Panel2a2.TabIndex = 1927
        '
        'splits2a2
        '
        Me.splits2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.splits2a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits2a2.ForeColor = System.Drawing.Color.Blue
        Me.splits2a2.Location = New System.Drawing.Point(100, 1)
        Me.splits2a2.Name = "splits2a2"
        Me.splits2a2.Size = New System.Drawing.Size(42, 48)
        Me.splits2a2.TabIndex = 1706
        Me.splits2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'splits2a1
        '
        Me.splits2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.splits2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits2a1.ForeColor = System.Drawing.Color.Black
        Me.splits2a1.Location = New System.Drawing.Point(1, 1)
        Me.splits2a1.Name = "splits2a1"
        Me.splits2a1.Size = New System.Drawing.Size(48, 48)
        Me.splits2a1.TabIndex = 1705
        Me.splits2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en2a
        '
        Me.en2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en2a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2a.ForeColor = System.Drawing.Color.Magenta
        Me.en2a.Location = New System.Drawing.Point(43, 1)
        Me.en2a.Name = "en2a"
        Me.en2a.Size = New System.Drawing.Size(67, 48)
        Me.en2a.TabIndex = 1633
        Me.en2a.Text = "en"
        Me.en2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.splits2a0)
        Me.Panel2a1.Location = New System.Drawing.Point(348, 200)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a1.TabIndex = 1926
        '
        'splits2a0
        '
        Me.splits2a0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.splits2a0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splits2a0.ForeColor = System.Drawing.Color.Red
        Me.splits2a0.Location = New System.Drawing.Point(1, 1)
        Me.splits2a0.Name = "splits2a0"
        Me.splits2a0.Size = New System.Drawing.Size(48, 48)
        Me.splits2a0.TabIndex = 1674
        Me.splits2a0.Text = "?"
        Me.splits2a0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a4
        '
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.som2a1)
        Me.Panel2a4.Location = New System.Drawing.Point(751, 273)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a4.TabIndex = 1925
        '
        'som2a1
        '
        Me.som2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2a1.ForeColor = System.Drawing.Color.Red
        Me.som2a1.Location = New System.Drawing.Point(1, 1)
        Me.som2a1.Name = "som2a1"
        Me.som2a1.Size = New System.Drawing.Size(48, 48)
        Me.som2a1.TabIndex = 1655
        Me.som2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b2
        '
        Me.Panel2b2.BackColor = System.Drawing.Color.Black
        Me.Panel2b2.Controls.Add(Me.term2b3)
        Me.Panel2b2.Controls.Add(Me.plus2b2)
        Me.Panel2b2.Controls.Add(Me.termE2b1)
        Me.Panel2b2.Controls.Add(Me.termT2b1)
        Me.Panel2b2.Location = New System.Drawing.Point(675, 199)
        Me.Panel2b2.Name = "Panel2b2"
        Me.Panel2b2.Size = New System.Drawing.Size(121, 50)
        Me.Panel2b2.TabIndex = 1924
        '
        'term2b3
        '
        Me.term2b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2b3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2b3.ForeColor = System.Drawing.Color.Black
        Me.term2b3.Location = New System.Drawing.Point(86, 1)
        Me.term2b3.Name = "term2b3"
        Me.term2b3.Size = New System.Drawing.Size(34, 48)
        Me.term2b3.TabIndex = 1925
        Me.term2b3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2b2
        '
        Me.plus2b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2b2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2b2.ForeColor = System.Drawing.Color.Magenta
        Me.plus2b2.Location = New System.Drawing.Point(50, 1)
        Me.plus2b2.Name = "plus2b2"
        Me.plus2b2.Size = New System.Drawing.Size(36, 48)
        Me.plus2b2.TabIndex = 1924
        Me.plus2b2.Text = "+"
        Me.plus2b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termE2b1
        '
        Me.termE2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termE2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termE2b1.ForeColor = System.Drawing.Color.Blue
        Me.termE2b1.Location = New System.Drawing.Point(24, 1)
        Me.termE2b1.Name = "termE2b1"
        Me.termE2b1.Size = New System.Drawing.Size(26, 48)
        Me.termE2b1.TabIndex = 1923
        Me.termE2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termT2b1
        '
        Me.termT2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termT2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termT2b1.ForeColor = System.Drawing.Color.Blue
        Me.termT2b1.Location = New System.Drawing.Point(1, 1)
        Me.termT2b1.Name = "termT2b1"
        Me.termT2b1.Size = New System.Drawing.Size(26, 48)
        Me.termT2b1.TabIndex = 1922
        Me.termT2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b3
        '
        Me.Panel2b3.BackColor = System.Drawing.Color.Black
        Me.Panel2b3.Controls.Add(Me.term2b4)
        Me.Panel2b3.Controls.Add(Me.termE2b2)
        Me.Panel2b3.Controls.Add(Me.termT2b2)
        Me.Panel2b3.Controls.Add(Me.plus2a3)
        Me.Panel2b3.Location = New System.Drawing.Point(349, 422)
        Me.Panel2b3.Name = "Panel2b3"
        Me.Panel2b3.Size = New System.Drawing.Size(143, 50)
        Me.Panel2b3.TabIndex = 1923
        '
        'term2b4
        '
        Me.term2b4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2b4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2b4.ForeColor = System.Drawing.Color.Black
        Me.term2b4.Location = New System.Drawing.Point(86, 1)
        Me.term2b4.Name = "term2b4"
        Me.term2b4.Size = New System.Drawing.Size(56, 48)
        Me.term2b4.TabIndex = 1933
        Me.term2b4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termE2b2
        '
        Me.termE2b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termE2b2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termE2b2.ForeColor = System.Drawing.Color.Blue
        Me.termE2b2.Location = New System.Drawing.Point(30, 1)
        Me.termE2b2.Name = "termE2b2"
        Me.termE2b2.Size = New System.Drawing.Size(30, 48)
        Me.termE2b2.TabIndex = 1932
        Me.termE2b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termT2b2
        '
        Me.termT2b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.termT2b2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termT2b2.ForeColor = System.Drawing.Color.Blue
        Me.termT2b2.Location = New System.Drawing.Point(1, 1)
        Me.termT2b2.Name = "termT2b2"
        Me.termT2b2.Size = New System.Drawing.Size(30, 48)
        Me.termT2b2.TabIndex = 1931
        Me.termT2b2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'plus2a3
        '
        Me.plus2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2a3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2a3.ForeColor = System.Drawing.Color.Magenta
        Me.plus2a3.Location = New System.Drawing.Point(60, 1)
        Me.plus2a3.Name = "plus2a3"
        Me.plus2a3.Size = New System.Drawing.Size(30, 48)
        Me.plus2a3.TabIndex = 1928
        Me.plus2a3.Text = "+"
        Me.plus2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a5
        '
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.term2a4)
        Me.Panel2a5.Controls.Add(Me.term2a3)
        Me.Panel2a5.Controls.Add(Me.plus2a2)
        Me.Panel2a5.Location = New System.Drawing.Point(349, 349)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(144, 50)
        Me.Panel2a5.TabIndex = 1922
        '
        'term2a4
        '
        Me.term2a4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2a4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2a4.ForeColor = System.Drawing.Color.Blue
        Me.term2a4.Location = New System.Drawing.Point(85, 1)
        Me.term2a4.Name = "term2a4"
        Me.term2a4.Size = New System.Drawing.Size(58, 48)
        Me.term2a4.TabIndex = 1678
        Me.term2a4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term2a3
        '
        Me.term2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2a3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2a3.ForeColor = System.Drawing.Color.Black
        Me.term2a3.Location = New System.Drawing.Point(1, 1)
        Me.term2a3.Name = "term2a3"
        Me.term2a3.Size = New System.Drawing.Size(59, 48)
        Me.term2a3.TabIndex = 1677
        Me.term2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2a2
        '
        Me.plus2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2a2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2a2.ForeColor = System.Drawing.Color.Magenta
        Me.plus2a2.Location = New System.Drawing.Point(60, 1)
        Me.plus2a2.Name = "plus2a2"
        Me.plus2a2.Size = New System.Drawing.Size(30, 48)
        Me.plus2a2.TabIndex = 1676
        Me.plus2a2.Text = "+"
        Me.plus2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl45
        '
        Me.spl45.Image = CType(resources.GetObject("spl45.Image"), System.Drawing.Image)
        Me.spl45.Location = New System.Drawing.Point(13, 65)
        Me.spl45.Name = "spl45"
        Me.spl45.Size = New System.Drawing.Size(325, 130)
        Me.spl45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl45.TabIndex = 1921
        Me.spl45.TabStop = False
        Me.spl45.Visible = False
        '
        'spl34
        '
        Me.spl34.Image = CType(resources.GetObject("spl34.Image"), System.Drawing.Image)
        Me.spl34.Location = New System.Drawing.Point(13, 65)
        Me.spl34.Name = "spl34"
        Me.spl34.Size = New System.Drawing.Size(325, 130)
        Me.spl34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl34.TabIndex = 1920
        Me.spl34.TabStop = False
        Me.spl34.Visible = False
        '
        'spl27
        '
        Me.spl27.Image = CType(resources.GetObject("spl27.Image"), System.Drawing.Image)
        Me.spl27.Location = New System.Drawing.Point(13, 65)
        Me.spl27.Name = "spl27"
        Me.spl27.Size = New System.Drawing.Size(325, 130)
        Me.spl27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl27.TabIndex = 1919
        Me.spl27.TabStop = False
        Me.spl27.Visible = False
        '
        'spl72
        '
        Me.spl72.Image = CType(resources.GetObject("spl72.Image"), System.Drawing.Image)
        Me.spl72.Location = New System.Drawing.Point(13, 65)
        Me.spl72.Name = "spl72"
        Me.spl72.Size = New System.Drawing.Size(325, 130)
        Me.spl72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl72.TabIndex = 1918
        Me.spl72.TabStop = False
        Me.spl72.Visible = False
        '
        'spl53
        '
        Me.spl53.Image = CType(resources.GetObject("spl53.Image"), System.Drawing.Image)
        Me.spl53.Location = New System.Drawing.Point(13, 65)
        Me.spl53.Name = "spl53"
        Me.spl53.Size = New System.Drawing.Size(325, 130)
        Me.spl53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl53.TabIndex = 1917
        Me.spl53.TabStop = False
        Me.spl53.Visible = False
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(140, 273)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(181, 50)
        Me.stap2.TabIndex = 1916
        Me.stap2.Text = "E n     o o k :"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(140, 199)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(181, 50)
        Me.stap1.TabIndex = 1915
        Me.stap1.Text = "I k   w e e t  :"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap4
        '
        Me.stap4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap4.ForeColor = System.Drawing.Color.Blue
        Me.stap4.Location = New System.Drawing.Point(140, 421)
        Me.stap4.Name = "stap4"
        Me.stap4.Size = New System.Drawing.Size(181, 50)
        Me.stap4.TabIndex = 1914
        Me.stap4.Text = "E n     o o k :"
        Me.stap4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2a
        '
        Me.oef2a.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2a.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2a.ForeColor = System.Drawing.Color.White
        Me.oef2a.Location = New System.Drawing.Point(346, 94)
        Me.oef2a.Name = "oef2a"
        Me.oef2a.Size = New System.Drawing.Size(172, 56)
        Me.oef2a.TabIndex = 1913
        Me.oef2a.Text = "15 + 3"
        Me.oef2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap3
        '
        Me.stap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(140, 348)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(181, 50)
        Me.stap3.TabIndex = 1912
        Me.stap3.Text = "D     u     s   :"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a8
        '
        Me.Panel2a8.BackColor = System.Drawing.Color.Black
        Me.Panel2a8.Controls.Add(Me.somE2a2)
        Me.Panel2a8.Controls.Add(Me.somT2a2)
        Me.Panel2a8.Location = New System.Drawing.Point(751, 422)
        Me.Panel2a8.Name = "Panel2a8"
        Me.Panel2a8.Size = New System.Drawing.Size(50, 50)
        Me.Panel2a8.TabIndex = 7
        '
        'somE2a2
        '
        Me.somE2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE2a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE2a2.ForeColor = System.Drawing.Color.Blue
        Me.somE2a2.Location = New System.Drawing.Point(23, 1)
        Me.somE2a2.Name = "somE2a2"
        Me.somE2a2.Size = New System.Drawing.Size(26, 48)
        Me.somE2a2.TabIndex = 1697
        Me.somE2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT2a2
        '
        Me.somT2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT2a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT2a2.ForeColor = System.Drawing.Color.Red
        Me.somT2a2.Location = New System.Drawing.Point(1, 1)
        Me.somT2a2.Name = "somT2a2"
        Me.somT2a2.Size = New System.Drawing.Size(26, 48)
        Me.somT2a2.TabIndex = 1696
        Me.somT2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.term2a2)
        Me.Panel2a3.Controls.Add(Me.term2a1)
        Me.Panel2a3.Controls.Add(Me.plus2a1)
        Me.Panel2a3.Location = New System.Drawing.Point(349, 273)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(144, 50)
        Me.Panel2a3.TabIndex = 5
        '
        'term2a2
        '
        Me.term2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2a2.ForeColor = System.Drawing.Color.Blue
        Me.term2a2.Location = New System.Drawing.Point(85, 1)
        Me.term2a2.Name = "term2a2"
        Me.term2a2.Size = New System.Drawing.Size(58, 48)
        Me.term2a2.TabIndex = 1646
        Me.term2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term2a1
        '
        Me.term2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2a1.ForeColor = System.Drawing.Color.Black
        Me.term2a1.Location = New System.Drawing.Point(1, 1)
        Me.term2a1.Name = "term2a1"
        Me.term2a1.Size = New System.Drawing.Size(59, 48)
        Me.term2a1.TabIndex = 1645
        Me.term2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2a1
        '
        Me.plus2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2a1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2a1.ForeColor = System.Drawing.Color.Magenta
        Me.plus2a1.Location = New System.Drawing.Point(60, 1)
        Me.plus2a1.Name = "plus2a1"
        Me.plus2a1.Size = New System.Drawing.Size(30, 48)
        Me.plus2a1.TabIndex = 1644
        Me.plus2a1.Text = "+"
        Me.plus2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b1
        '
        Me.Panel2b1.BackColor = System.Drawing.Color.Black
        Me.Panel2b1.Controls.Add(Me.term2b2)
        Me.Panel2b1.Controls.Add(Me.term2b1)
        Me.Panel2b1.Controls.Add(Me.plus2b1)
        Me.Panel2b1.Location = New System.Drawing.Point(346, 200)
        Me.Panel2b1.Name = "Panel2b1"
        Me.Panel2b1.Size = New System.Drawing.Size(144, 50)
        Me.Panel2b1.TabIndex = 4
        '
        'term2b2
        '
        Me.term2b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2b2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2b2.ForeColor = System.Drawing.Color.Blue
        Me.term2b2.Location = New System.Drawing.Point(84, 1)
        Me.term2b2.Name = "term2b2"
        Me.term2b2.Size = New System.Drawing.Size(59, 48)
        Me.term2b2.TabIndex = 1939
        Me.term2b2.Text = "18"
        Me.term2b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term2b1
        '
        Me.term2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2b1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2b1.ForeColor = System.Drawing.Color.Black
        Me.term2b1.Location = New System.Drawing.Point(1, 1)
        Me.term2b1.Name = "term2b1"
        Me.term2b1.Size = New System.Drawing.Size(58, 48)
        Me.term2b1.TabIndex = 1706
        Me.term2b1.Text = "16"
        Me.term2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2b1
        '
        Me.plus2b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2b1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2b1.ForeColor = System.Drawing.Color.Magenta
        Me.plus2b1.Location = New System.Drawing.Point(58, 1)
        Me.plus2b1.Name = "plus2b1"
        Me.plus2b1.Size = New System.Drawing.Size(30, 48)
        Me.plus2b1.TabIndex = 1705
        Me.plus2b1.Text = "+"
        Me.plus2b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01.Controls.Add(Me.goed1x)
        Me.Panel01.Controls.Add(Me.panel1a1)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.fout1a)
        Me.Panel01.Controls.Add(Me.goed1a)
        Me.Panel01.Controls.Add(Me.goed2a)
        Me.Panel01.Controls.Add(Me.goed3a)
        Me.Panel01.Controls.Add(Me.plus1a1)
        Me.Panel01.Controls.Add(Me.stok2)
        Me.Panel01.Controls.Add(Me.stok1)
        Me.Panel01.Controls.Add(Me.Panel1b2)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.Panel1d)
        Me.Panel01.Controls.Add(Me.panel1c)
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(880, 479)
        Me.Panel01.TabIndex = 4348
        Me.Panel01.Visible = False
        '
        'goed1x
        '
        Me.goed1x.Image = CType(resources.GetObject("goed1x.Image"), System.Drawing.Image)
        Me.goed1x.Location = New System.Drawing.Point(757, 140)
        Me.goed1x.Name = "goed1x"
        Me.goed1x.Size = New System.Drawing.Size(64, 64)
        Me.goed1x.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1x.TabIndex = 4373
        Me.goed1x.TabStop = False
        Me.goed1x.Visible = False
        '
        'panel1a1
        '
        Me.panel1a1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panel1a1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1a1.Controls.Add(Me.Rood9)
        Me.panel1a1.Controls.Add(Me.Rood8)
        Me.panel1a1.Controls.Add(Me.Rood7)
        Me.panel1a1.Controls.Add(Me.Rood6)
        Me.panel1a1.Controls.Add(Me.Rood5)
        Me.panel1a1.Controls.Add(Me.Rood4)
        Me.panel1a1.Controls.Add(Me.Rood3)
        Me.panel1a1.Controls.Add(Me.Rood2)
        Me.panel1a1.Controls.Add(Me.Rood1)
        Me.panel1a1.Controls.Add(Me.Rood10)
        Me.panel1a1.Location = New System.Drawing.Point(5, 72)
        Me.panel1a1.Name = "panel1a1"
        Me.panel1a1.Size = New System.Drawing.Size(330, 130)
        Me.panel1a1.TabIndex = 4371
        '
        'Rood9
        '
        Me.Rood9.BackColor = System.Drawing.Color.Red
        Me.Rood9.Location = New System.Drawing.Point(270, 13)
        Me.Rood9.Name = "Rood9"
        Me.Rood9.Size = New System.Drawing.Size(45, 45)
        Me.Rood9.TabIndex = 1621
        '
        'Rood8
        '
        Me.Rood8.BackColor = System.Drawing.Color.Red
        Me.Rood8.Location = New System.Drawing.Point(193, 68)
        Me.Rood8.Name = "Rood8"
        Me.Rood8.Size = New System.Drawing.Size(45, 45)
        Me.Rood8.TabIndex = 1620
        '
        'Rood7
        '
        Me.Rood7.BackColor = System.Drawing.Color.Red
        Me.Rood7.Location = New System.Drawing.Point(193, 13)
        Me.Rood7.Name = "Rood7"
        Me.Rood7.Size = New System.Drawing.Size(45, 45)
        Me.Rood7.TabIndex = 1619
        '
        'Rood6
        '
        Me.Rood6.BackColor = System.Drawing.Color.Red
        Me.Rood6.Location = New System.Drawing.Point(138, 68)
        Me.Rood6.Name = "Rood6"
        Me.Rood6.Size = New System.Drawing.Size(45, 45)
        Me.Rood6.TabIndex = 1618
        '
        'Rood5
        '
        Me.Rood5.BackColor = System.Drawing.Color.Red
        Me.Rood5.Location = New System.Drawing.Point(138, 13)
        Me.Rood5.Name = "Rood5"
        Me.Rood5.Size = New System.Drawing.Size(45, 45)
        Me.Rood5.TabIndex = 1617
        '
        'Rood4
        '
        Me.Rood4.BackColor = System.Drawing.Color.Red
    End Sub

End Class
