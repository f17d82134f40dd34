Partial Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TE_min_TE_mb))
        '
        'Oef36
        '
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(517, 270)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 30)
        Me.Oef36.TabIndex = 4616
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef35
        '
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(519, 215)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 30)
        Me.Oef35.TabIndex = 4615
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef34
        '
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(520, 180)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 30)
        Me.Oef34.TabIndex = 4614
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef33
        '
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(519, 145)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 30)
        Me.Oef33.TabIndex = 4613
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef32
        '
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(519, 110)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 30)
        Me.Oef32.TabIndex = 4612
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef26
        '
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(348, 270)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 30)
        Me.Oef26.TabIndex = 4611
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef25
        '
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(349, 215)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 30)
        Me.Oef25.TabIndex = 4610
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef24
        '
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(349, 180)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 30)
        Me.Oef24.TabIndex = 4609
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef23
        '
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(349, 145)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 30)
        Me.Oef23.TabIndex = 4608
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef22
        '
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(349, 110)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 30)
        Me.Oef22.TabIndex = 4607
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef16
        '
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(179, 270)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 30)
        Me.Oef16.TabIndex = 4606
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef15
        '
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(180, 215)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 30)
        Me.Oef15.TabIndex = 4605
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef14
        '
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(180, 180)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 30)
        Me.Oef14.TabIndex = 4604
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef13
        '
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(180, 145)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 30)
        Me.Oef13.TabIndex = 4603
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef12
        '
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(180, 110)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 30)
        Me.Oef12.TabIndex = 4602
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef6
        '
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(8, 270)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 30)
        Me.Oef6.TabIndex = 4601
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef5
        '
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(8, 215)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 30)
        Me.Oef5.TabIndex = 4600
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef4
        '
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(8, 180)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 30)
        Me.Oef4.TabIndex = 4599
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef3
        '
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(8, 145)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 30)
        Me.Oef3.TabIndex = 4598
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef2
        '
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(8, 110)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 30)
        Me.Oef2.TabIndex = 4597
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef31
        '
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(519, 75)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 30)
        Me.Oef31.TabIndex = 4596
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef21
        '
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(349, 75)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 30)
        Me.Oef21.TabIndex = 4595
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef11
        '
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(180, 75)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 30)
        Me.Oef11.TabIndex = 4594
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef1
        '
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(8, 75)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 30)
        Me.Oef1.TabIndex = 4593
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(367, 462)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(494, 115)
        Me.raad3a.TabIndex = 4553
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(8, 462)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(353, 117)
        Me.Panel10.TabIndex = 4552
        '
        'hulp4
        '
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(1, 1)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(115, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-  BEELD  86 - 39"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp3
        '
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(117, 77)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(234, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "  50 -   3    =    47"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp2
        '
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(117, 39)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(234, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "  56 -   6    =    50"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp1
        '
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(117, 1)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(234, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "  86 - 30    =    56"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad2d
        '
        Me.raad2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2d.ForeColor = System.Drawing.Color.Blue
        Me.raad2d.Location = New System.Drawing.Point(366, 507)
        Me.raad2d.Name = "raad2d"
        Me.raad2d.Size = New System.Drawing.Size(494, 70)
        Me.raad2d.TabIndex = 4551
        Me.raad2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2d.Visible = False
        '
        'raad1d
        '
        Me.raad1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1d.ForeColor = System.Drawing.Color.Red
        Me.raad1d.Location = New System.Drawing.Point(366, 507)
        Me.raad1d.Name = "raad1d"
        Me.raad1d.Size = New System.Drawing.Size(494, 70)
        Me.raad1d.TabIndex = 4550
        Me.raad1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1d.Visible = False
        '
        'info1
        '
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(366, 463)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(494, 115)
        Me.info1.TabIndex = 4549
        Me.info1.Text = "Vul in bij het vraagteken."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1d
        '
        Me.fout1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1d.Image = CType(resources.GetObject("fout1d.Image"), System.Drawing.Image)
        Me.fout1d.Location = New System.Drawing.Point(751, 134)
        Me.fout1d.Name = "fout1d"
        Me.fout1d.Size = New System.Drawing.Size(42, 42)
        Me.fout1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1d.TabIndex = 4379
        Me.fout1d.TabStop = False
        Me.fout1d.Visible = False
        '
        'goed1d
        '
        Me.goed1d.Image = CType(resources.GetObject("goed1d.Image"), System.Drawing.Image)
        Me.goed1d.Location = New System.Drawing.Point(738, 123)
        Me.goed1d.Name = "goed1d"
        Me.goed1d.Size = New System.Drawing.Size(64, 64)
        Me.goed1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1d.TabIndex = 2129
        Me.goed1d.TabStop = False
        Me.goed1d.Visible = False
        '
        'goed2d
        '
        Me.goed2d.Image = CType(resources.GetObject("goed2d.Image"), System.Drawing.Image)
        Me.goed2d.Location = New System.Drawing.Point(737, 123)
        Me.goed2d.Name = "goed2d"
        Me.goed2d.Size = New System.Drawing.Size(64, 64)
        Me.goed2d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2d.TabIndex = 2128
        Me.goed2d.TabStop = False
        Me.goed2d.Visible = False
        '
        'goed3d
        '
        Me.goed3d.Image = CType(resources.GetObject("goed3d.Image"), System.Drawing.Image)
        Me.goed3d.Location = New System.Drawing.Point(696, 88)
        Me.goed3d.Name = "goed3d"
        Me.goed3d.Size = New System.Drawing.Size(140, 140)
        Me.goed3d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3d.TabIndex = 2127
        Me.goed3d.TabStop = False
        Me.goed3d.Visible = False
        '
        'Panel3a
        '
        Me.Panel3a.Controls.Add(Me.een)
        Me.Panel3a.Controls.Add(Me.tien)
        Me.Panel3a.Controls.Add(Me.som1d)
        Me.Panel3a.Controls.Add(Me.som1c)
        Me.Panel3a.Location = New System.Drawing.Point(686, 287)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(159, 149)
        Me.Panel3a.TabIndex = 2126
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
        '
        'som1d
        '
        Me.som1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1d.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1d.ForeColor = System.Drawing.Color.Red
        Me.som1d.Location = New System.Drawing.Point(11, 54)
        Me.som1d.Name = "som1d"
        Me.som1d.Size = New System.Drawing.Size(136, 40)
        Me.som1d.TabIndex = 4547
        Me.som1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1d.Visible = False
        '
        'som1c
        '
        Me.som1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1c.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1c.ForeColor = System.Drawing.Color.Blue
        Me.som1c.Location = New System.Drawing.Point(11, 4)
        Me.som1c.Name = "som1c"
        Me.som1c.Size = New System.Drawing.Size(136, 40)
        Me.som1c.TabIndex = 4546
        Me.som1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.Black
        Me.Panel02.Controls.Add(Me.Panel4a)
        Me.Panel02.Controls.Add(Me.lb10)
        Me.Panel02.Controls.Add(Me.lb5)
        Me.Panel02.Controls.Add(Me.lb9)
        Me.Panel02.Controls.Add(Me.lb4)
        Me.Panel02.Controls.Add(Me.lb8)
        Me.Panel02.Controls.Add(Me.lb3)
        Me.Panel02.Controls.Add(Me.lb7)
        Me.Panel02.Controls.Add(Me.lb2)
        Me.Panel02.Controls.Add(Me.lb6)
        Me.Panel02.Controls.Add(Me.lb1)
        Me.Panel02.Controls.Add(Me.vak4i)
        Me.Panel02.Controls.Add(Me.vak3i)
        Me.Panel02.Controls.Add(Me.vak2i)
        Me.Panel02.Controls.Add(Me.vak1i)
        Me.Panel02.Controls.Add(Me.vak4h)
        Me.Panel02.Controls.Add(Me.vak3h)
        Me.Panel02.Controls.Add(Me.vak2h)
        Me.Panel02.Controls.Add(Me.vak1h)
        Me.Panel02.Controls.Add(Me.vak4g)
        Me.Panel02.Controls.Add(Me.vak3g)
        Me.Panel02.Controls.Add(Me.vak2g)
        Me.Panel02.Controls.Add(Me.vak1g)
        Me.Panel02.Controls.Add(Me.vak4f)
        Me.Panel02.Controls.Add(Me.vak3f)
        Me.Panel02.Controls.Add(Me.vak2f)
        Me.Panel02.Controls.Add(Me.vak1f)
        Me.Panel02.Controls.Add(Me.vak4e)
        Me.Panel02.Controls.Add(Me.vak3e)
        Me.Panel02.Controls.Add(Me.vak2e)
        Me.Panel02.Controls.Add(Me.vak1e)
        Me.Panel02.Controls.Add(Me.vak4d)
        Me.Panel02.Controls.Add(Me.vak3d)
        Me.Panel02.Controls.Add(Me.vak2d)
        Me.Panel02.Controls.Add(Me.vak1d)
        Me.Panel02.Controls.Add(Me.vak4c)
        Me.Panel02.Controls.Add(Me.vak3c)
        Me.Panel02.Controls.Add(Me.vak2c)
        Me.Panel02.Controls.Add(Me.vak1c)
        Me.Panel02.Controls.Add(Me.vak4b)
        Me.Panel02.Controls.Add(Me.vak3b)
        Me.Panel02.Controls.Add(Me.vak2b)
        Me.Panel02.Controls.Add(Me.vak1b)
        Me.Panel02.Controls.Add(Me.vak4a)
        Me.Panel02.Controls.Add(Me.vak3a)
        Me.Panel02.Controls.Add(Me.vak2a)
        Me.Panel02.Controls.Add(Me.vak1a)
        Me.Panel02.Controls.Add(Me.lb9a)
        Me.Panel02.Controls.Add(Me.lb8a)
        Me.Panel02.Controls.Add(Me.lb6a)
        Me.Panel02.Controls.Add(Me.lb5a)
        Me.Panel02.Controls.Add(Me.lb7a)
        Me.Panel02.Controls.Add(Me.lb4a)
        Me.Panel02.Controls.Add(Me.lb3a)
        Me.Panel02.Controls.Add(Me.lb2a)
        Me.Panel02.Controls.Add(Me.lb1a)
        Me.Panel02.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel02.Location = New System.Drawing.Point(13, 32)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(980, 480)
        Me.Panel02.TabIndex = 5173
        Me.Panel02.Visible = False
        '
        'Panel4a
        '
        Me.Panel4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4a.Controls.Add(Me.fout1)
        Me.Panel4a.Controls.Add(Me.goed2)
        Me.Panel4a.Controls.Add(Me.goed3)
        Me.Panel4a.Controls.Add(Me.goed1)
        Me.Panel4a.Location = New System.Drawing.Point(547, 3)
        Me.Panel4a.Name = "Panel4a"
        Me.Panel4a.Size = New System.Drawing.Size(111, 474)
        Me.Panel4a.TabIndex = 2481
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(31, 153)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4377
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed2
        '
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(19, 269)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4376
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed3
        '
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(14, 141)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(72, 62)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 4375
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'goed1
        '
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(21, 39)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(56, 56)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4374
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(818, 382)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(160, 96)
        Me.lb10.TabIndex = 2480
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(659, 382)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(160, 96)
        Me.lb5.TabIndex = 2479
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(818, 287)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(160, 96)
        Me.lb9.TabIndex = 2478
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(659, 287)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(160, 96)
        Me.lb4.TabIndex = 2477
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(818, 192)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(160, 96)
        Me.lb8.TabIndex = 2476
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(659, 192)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(160, 96)
        Me.lb3.TabIndex = 2475
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(818, 97)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(160, 96)
        Me.lb7.TabIndex = 2474
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(659, 97)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(160, 96)
        Me.lb2.TabIndex = 2473
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(818, 2)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(160, 96)
        Me.lb6.TabIndex = 2472
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(659, 2)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(160, 96)
        Me.lb1.TabIndex = 2471
        Me.lb1.Text = "+30          -3"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vak4i
        '
        Me.vak4i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4i.ForeColor = System.Drawing.Color.Red
        Me.vak4i.Location = New System.Drawing.Point(365, 437)
        Me.vak4i.Name = "vak4i"
        Me.vak4i.Size = New System.Drawing.Size(180, 40)
        Me.vak4i.TabIndex = 2470
        Me.vak4i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4i.Visible = False
        '
        'vak3i
        '
        Me.vak3i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3i.ForeColor = System.Drawing.Color.Black
        Me.vak3i.Location = New System.Drawing.Point(365, 398)
        Me.vak3i.Name = "vak3i"
        Me.vak3i.Size = New System.Drawing.Size(180, 39)
        Me.vak3i.TabIndex = 2469
        Me.vak3i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3i.Visible = False
        '
        'vak2i
        '
        Me.vak2i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2i.ForeColor = System.Drawing.Color.Black
        Me.vak2i.Location = New System.Drawing.Point(365, 359)
        Me.vak2i.Name = "vak2i"
        Me.vak2i.Size = New System.Drawing.Size(180, 39)
        Me.vak2i.TabIndex = 2468
        Me.vak2i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2i.Visible = False
        '
        'vak1i
        '
        Me.vak1i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1i.ForeColor = System.Drawing.Color.Black
        Me.vak1i.Location = New System.Drawing.Point(365, 320)
        Me.vak1i.Name = "vak1i"
        Me.vak1i.Size = New System.Drawing.Size(180, 39)
        Me.vak1i.TabIndex = 2467
        Me.vak1i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1i.Visible = False
        '
        'vak4h
        '
        Me.vak4h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4h.ForeColor = System.Drawing.Color.Red
        Me.vak4h.Location = New System.Drawing.Point(184, 436)
        Me.vak4h.Name = "vak4h"
        Me.vak4h.Size = New System.Drawing.Size(180, 40)
        Me.vak4h.TabIndex = 2466
        Me.vak4h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4h.Visible = False
        '
        'vak3h
        '
        Me.vak3h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3h.ForeColor = System.Drawing.Color.Black
        Me.vak3h.Location = New System.Drawing.Point(184, 397)
        Me.vak3h.Name = "vak3h"
        Me.vak3h.Size = New System.Drawing.Size(180, 39)
        Me.vak3h.TabIndex = 2465
        Me.vak3h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3h.Visible = False
        '
        'vak2h
        '
        Me.vak2h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2h.ForeColor = System.Drawing.Color.Black
        Me.vak2h.Location = New System.Drawing.Point(184, 358)
        Me.vak2h.Name = "vak2h"
        Me.vak2h.Size = New System.Drawing.Size(180, 39)
        Me.vak2h.TabIndex = 2464
        Me.vak2h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2h.Visible = False
        '
        'vak1h
        '
        Me.vak1h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1h.ForeColor = System.Drawing.Color.Black
        Me.vak1h.Location = New System.Drawing.Point(184, 319)
        Me.vak1h.Name = "vak1h"
        Me.vak1h.Size = New System.Drawing.Size(180, 39)
        Me.vak1h.TabIndex = 2463
        Me.vak1h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1h.Visible = False
        '
        'vak4g
        '
        Me.vak4g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4g.ForeColor = System.Drawing.Color.Red
        Me.vak4g.Location = New System.Drawing.Point(3, 436)
        Me.vak4g.Name = "vak4g"
        Me.vak4g.Size = New System.Drawing.Size(180, 40)
        Me.vak4g.TabIndex = 2462
        Me.vak4g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4g.Visible = False
        '
        'vak3g
        '
        Me.vak3g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3g.ForeColor = System.Drawing.Color.Black
        Me.vak3g.Location = New System.Drawing.Point(3, 397)
        Me.vak3g.Name = "vak3g"
        Me.vak3g.Size = New System.Drawing.Size(180, 39)
        Me.vak3g.TabIndex = 2461
        Me.vak3g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3g.Visible = False
        '
        'vak2g
        '
        Me.vak2g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2g.ForeColor = System.Drawing.Color.Black
        Me.vak2g.Location = New System.Drawing.Point(3, 358)
        Me.vak2g.Name = "vak2g"
        Me.vak2g.Size = New System.Drawing.Size(180, 39)
        Me.vak2g.TabIndex = 2460
        Me.vak2g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2g.Visible = False
        '
        'vak1g
        '
        Me.vak1g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1g.ForeColor = System.Drawing.Color.Black
        Me.vak1g.Location = New System.Drawing.Point(3, 319)
        Me.vak1g.Name = "vak1g"
        Me.vak1g.Size = New System.Drawing.Size(180, 39)
        Me.vak1g.TabIndex = 2459
        Me.vak1g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1g.Visible = False
        '
        'vak4f
        '
        Me.vak4f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4f.ForeColor = System.Drawing.Color.Red
        Me.vak4f.Location = New System.Drawing.Point(365, 279)
        Me.vak4f.Name = "vak4f"
        Me.vak4f.Size = New System.Drawing.Size(180, 40)
        Me.vak4f.TabIndex = 2458
        Me.vak4f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4f.Visible = False
        '
        'vak3f
        '
        Me.vak3f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3f.ForeColor = System.Drawing.Color.Black
        Me.vak3f.Location = New System.Drawing.Point(365, 240)
        Me.vak3f.Name = "vak3f"
        Me.vak3f.Size = New System.Drawing.Size(180, 39)
        Me.vak3f.TabIndex = 2457
        Me.vak3f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3f.Visible = False
        '
        'vak2f
        '
        Me.vak2f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2f.ForeColor = System.Drawing.Color.Black
        Me.vak2f.Location = New System.Drawing.Point(365, 201)
        Me.vak2f.Name = "vak2f"
        Me.vak2f.Size = New System.Drawing.Size(180, 39)
        Me.vak2f.TabIndex = 2456
        Me.vak2f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2f.Visible = False
        '
        'vak1f
        '
        Me.vak1f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1f.ForeColor = System.Drawing.Color.Black
        Me.vak1f.Location = New System.Drawing.Point(365, 162)
        Me.vak1f.Name = "vak1f"
        Me.vak1f.Size = New System.Drawing.Size(180, 39)
        Me.vak1f.TabIndex = 2455
        Me.vak1f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1f.Visible = False
        '
        'vak4e
        '
        Me.vak4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4e.ForeColor = System.Drawing.Color.Red
        Me.vak4e.Location = New System.Drawing.Point(184, 279)
        Me.vak4e.Name = "vak4e"
        Me.vak4e.Size = New System.Drawing.Size(180, 39)
        Me.vak4e.TabIndex = 2454
        Me.vak4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4e.Visible = False
        '
        'vak3e
        '
        Me.vak3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3e.ForeColor = System.Drawing.Color.Black
        Me.vak3e.Location = New System.Drawing.Point(184, 240)
        Me.vak3e.Name = "vak3e"
        Me.vak3e.Size = New System.Drawing.Size(180, 39)
        Me.vak3e.TabIndex = 2453
        Me.vak3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3e.Visible = False
        '
        'vak2e
        '
        Me.vak2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2e.ForeColor = System.Drawing.Color.Black
        Me.vak2e.Location = New System.Drawing.Point(184, 201)
        Me.vak2e.Name = "vak2e"
        Me.vak2e.Size = New System.Drawing.Size(180, 39)
        Me.vak2e.TabIndex = 2452
        Me.vak2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2e.Visible = False
        '
        'vak1e
        '
        Me.vak1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1e.ForeColor = System.Drawing.Color.Black
        Me.vak1e.Location = New System.Drawing.Point(184, 161)
        Me.vak1e.Name = "vak1e"
        Me.vak1e.Size = New System.Drawing.Size(180, 40)
        Me.vak1e.TabIndex = 2451
        Me.vak1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1e.Visible = False
        '
        'vak4d
        '
        Me.vak4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4d.ForeColor = System.Drawing.Color.Red
        Me.vak4d.Location = New System.Drawing.Point(3, 279)
        Me.vak4d.Name = "vak4d"
        Me.vak4d.Size = New System.Drawing.Size(180, 39)
        Me.vak4d.TabIndex = 2450
        Me.vak4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4d.Visible = False
        '
        'vak3d
        '
        Me.vak3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3d.ForeColor = System.Drawing.Color.Black
        Me.vak3d.Location = New System.Drawing.Point(3, 240)
        Me.vak3d.Name = "vak3d"
        Me.vak3d.Size = New System.Drawing.Size(180, 39)
        Me.vak3d.TabIndex = 2449
        Me.vak3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3d.Visible = False
        '
        'vak2d
        '
        Me.vak2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2d.ForeColor = System.Drawing.Color.Black
        Me.vak2d.Location = New System.Drawing.Point(3, 201)
        Me.vak2d.Name = "vak2d"
        Me.vak2d.Size = New System.Drawing.Size(180, 39)
        Me.vak2d.TabIndex = 2448
        Me.vak2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub

End Class
