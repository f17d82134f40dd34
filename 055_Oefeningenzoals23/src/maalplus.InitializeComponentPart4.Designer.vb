Partial Class maalplus
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maalplus))
        '
        'fac3b
        '
        Me.fac3b.Location = New System.Drawing.Point(51, 1)
        Me.fac3b.Name = "fac3b"
        Me.fac3b.Size = New System.Drawing.Size(24, 28)
        Me.fac3b.TabIndex = 2753
        Me.fac3b.Text = "9"
        Me.fac3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3a
        '
        Me.fac3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac3a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3a.ForeColor = System.Drawing.Color.Red
        Me.fac3a.Location = New System.Drawing.Point(1, 1)
        Me.fac3a.Name = "fac3a"
        Me.fac3a.Size = New System.Drawing.Size(24, 28)
        Me.fac3a.TabIndex = 2752
        Me.fac3a.Text = "8"
        Me.fac3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.term1)
        Me.Panel3.Controls.Add(Me.en1)
        Me.Panel3.Controls.Add(Me.keer1)
        Me.Panel3.Controls.Add(Me.fac1b)
        Me.Panel3.Controls.Add(Me.fac1a)
        Me.Panel3.Location = New System.Drawing.Point(130, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(126, 30)
        Me.Panel3.TabIndex = 2865
        '
        'term1
        '
        Me.term1.BackColor = System.Drawing.Color.LemonChiffon
        Me.term1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1.ForeColor = System.Drawing.Color.Red
        Me.term1.Location = New System.Drawing.Point(101, 1)
        Me.term1.Name = "term1"
        Me.term1.Size = New System.Drawing.Size(24, 28)
        Me.term1.TabIndex = 2728
        Me.term1.Text = "3"
        Me.term1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'en1
        '
        Me.en1.BackColor = System.Drawing.Color.LemonChiffon
        Me.en1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Magenta
        Me.en1.Location = New System.Drawing.Point(75, 1)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(26, 28)
        Me.en1.TabIndex = 2727
        Me.en1.Text = "+"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'keer1
        '
        Me.keer1.BackColor = System.Drawing.Color.LemonChiffon
        Me.keer1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer1.ForeColor = System.Drawing.Color.Magenta
        Me.keer1.Location = New System.Drawing.Point(25, 1)
        Me.keer1.Name = "keer1"
        Me.keer1.Size = New System.Drawing.Size(26, 28)
        Me.keer1.TabIndex = 2726
        Me.keer1.Text = "x"
        Me.keer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1b
        '
        Me.fac1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1b.ForeColor = System.Drawing.Color.Blue
        Me.fac1b.Location = New System.Drawing.Point(51, 1)
        Me.fac1b.Name = "fac1b"
        Me.fac1b.Size = New System.Drawing.Size(24, 28)
        Me.fac1b.TabIndex = 2725
        Me.fac1b.Text = "9"
        Me.fac1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1a
        '
        Me.fac1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1a.ForeColor = System.Drawing.Color.Red
        Me.fac1a.Location = New System.Drawing.Point(1, 1)
        Me.fac1a.Name = "fac1a"
        Me.fac1a.Size = New System.Drawing.Size(24, 28)
        Me.fac1a.TabIndex = 2724
        Me.fac1a.Text = "8"
        Me.fac1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.term1x)
        Me.Panel6.Controls.Add(Me.plus1x)
        Me.Panel6.Controls.Add(Me.plus0)
        Me.Panel6.Controls.Add(Me.fac1x)
        Me.Panel6.Controls.Add(Me.maal0)
        Me.Panel6.Controls.Add(Me.fac0b)
        Me.Panel6.Controls.Add(Me.is0)
        Me.Panel6.Controls.Add(Me.som0)
        Me.Panel6.Location = New System.Drawing.Point(317, 393)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(240, 42)
        Me.Panel6.TabIndex = 2864
        '
        'term1x
        '
        Me.term1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term1x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1x.ForeColor = System.Drawing.Color.Red
        Me.term1x.Location = New System.Drawing.Point(213, 1)
        Me.term1x.Name = "term1x"
        Me.term1x.Size = New System.Drawing.Size(26, 40)
        Me.term1x.TabIndex = 2595
        Me.term1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1x
        '
        Me.plus1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1x.ForeColor = System.Drawing.Color.Magenta
        Me.plus1x.Location = New System.Drawing.Point(182, 1)
        Me.plus1x.Name = "plus1x"
        Me.plus1x.Size = New System.Drawing.Size(30, 40)
        Me.plus1x.TabIndex = 2594
        Me.plus1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus0
        '
        Me.plus0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus0.ForeColor = System.Drawing.Color.Magenta
        Me.plus0.Location = New System.Drawing.Point(183, 1)
        Me.plus0.Name = "plus0"
        Me.plus0.Size = New System.Drawing.Size(30, 40)
        Me.plus0.TabIndex = 2591
        Me.plus0.Text = "+"
        Me.plus0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1x
        '
        Me.fac1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1x.ForeColor = System.Drawing.Color.Red
        Me.fac1x.Location = New System.Drawing.Point(97, 1)
        Me.fac1x.Name = "fac1x"
        Me.fac1x.Size = New System.Drawing.Size(26, 40)
        Me.fac1x.TabIndex = 2592
        Me.fac1x.Text = "?"
        Me.fac1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal0
        '
        Me.maal0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal0.ForeColor = System.Drawing.Color.Magenta
        Me.maal0.Location = New System.Drawing.Point(123, 1)
        Me.maal0.Name = "maal0"
        Me.maal0.Size = New System.Drawing.Size(30, 40)
        Me.maal0.TabIndex = 2589
        Me.maal0.Text = "x"
        Me.maal0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac0b
        '
        Me.fac0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac0b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac0b.ForeColor = System.Drawing.Color.Blue
        Me.fac0b.Location = New System.Drawing.Point(153, 1)
        Me.fac0b.Name = "fac0b"
        Me.fac0b.Size = New System.Drawing.Size(30, 40)
        Me.fac0b.TabIndex = 2588
        Me.fac0b.Text = "9"
        Me.fac0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is0
        '
        Me.is0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is0.ForeColor = System.Drawing.Color.Magenta
        Me.is0.Location = New System.Drawing.Point(51, 1)
        Me.is0.Name = "is0"
        Me.is0.Size = New System.Drawing.Size(46, 40)
        Me.is0.TabIndex = 2587
        Me.is0.Text = "="
        Me.is0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som0
        '
        Me.som0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som0.ForeColor = System.Drawing.Color.Black
        Me.som0.Location = New System.Drawing.Point(1, 1)
        Me.som0.Name = "som0"
        Me.som0.Size = New System.Drawing.Size(50, 40)
        Me.som0.TabIndex = 2586
        Me.som0.Text = "75"
        Me.som0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picG1
        '
        Me.picG1.Image = CType(resources.GetObject("picG1.Image"), System.Drawing.Image)
        Me.picG1.Location = New System.Drawing.Point(270, 399)
        Me.picG1.Name = "picG1"
        Me.picG1.Size = New System.Drawing.Size(36, 36)
        Me.picG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picG1.TabIndex = 2863
        Me.picG1.TabStop = False
        Me.picG1.Visible = False
        '
        'picG2
        '
        Me.picG2.Image = CType(resources.GetObject("picG2.Image"), System.Drawing.Image)
        Me.picG2.Location = New System.Drawing.Point(571, 399)
        Me.picG2.Name = "picG2"
        Me.picG2.Size = New System.Drawing.Size(36, 36)
        Me.picG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picG2.TabIndex = 2862
        Me.picG2.TabStop = False
        Me.picG2.Visible = False
        '
        'raad3a
        '
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(416, 463)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(435, 101)
        Me.raad3a.TabIndex = 2861
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        '
        'raad2a
        '
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(416, 463)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(435, 101)
        Me.raad2a.TabIndex = 2860
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        '
        'raad1a
        '
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(416, 463)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(435, 101)
        Me.raad1a.TabIndex = 2859
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        '
        'raad0a
        '
        Me.raad0a.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad0a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.raad0a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0a.ForeColor = System.Drawing.Color.Navy
        Me.raad0a.Location = New System.Drawing.Point(416, 463)
        Me.raad0a.Name = "raad0a"
        Me.raad0a.Size = New System.Drawing.Size(435, 101)
        Me.raad0a.TabIndex = 2858
        Me.raad0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.fout1)
        Me.Panel5.Controls.Add(Me.vb0a)
        Me.Panel5.Controls.Add(Me.vb2a)
        Me.Panel5.Controls.Add(Me.vb3a)
        Me.Panel5.Controls.Add(Me.vb1a)
        Me.Panel5.Location = New System.Drawing.Point(30, 465)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(385, 101)
        Me.Panel5.TabIndex = 2857
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.Navy
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(70, 32)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2866
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'vb0a
        '
        Me.vb0a.BackColor = System.Drawing.Color.Navy
        Me.vb0a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb0a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb0a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb0a.Location = New System.Drawing.Point(2, 2)
        Me.vb0a.Name = "vb0a"
        Me.vb0a.Size = New System.Drawing.Size(184, 98)
        Me.vb0a.TabIndex = 2738
        Me.vb0a.Text = "   VOORBEELD :                                                         76  =  ? x " & _
            "9 + ?"
        Me.vb0a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb2a
        '
        Me.vb2a.BackColor = System.Drawing.Color.Navy
        Me.vb2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb2a.ForeColor = System.Drawing.Color.White
        Me.vb2a.Location = New System.Drawing.Point(186, 34)
        Me.vb2a.Name = "vb2a"
        Me.vb2a.Size = New System.Drawing.Size(198, 32)
        Me.vb2a.TabIndex = 2737
        Me.vb2a.Text = "72 + 4    =    76"
        Me.vb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb3a
        '
        Me.vb3a.BackColor = System.Drawing.Color.Navy
        Me.vb3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb3a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb3a.Location = New System.Drawing.Point(186, 66)
        Me.vb3a.Name = "vb3a"
        Me.vb3a.Size = New System.Drawing.Size(198, 34)
        Me.vb3a.TabIndex = 2736
        Me.vb3a.Text = "76  =  8 x 9 + 4"
        Me.vb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb1a
        '
        Me.vb1a.BackColor = System.Drawing.Color.Navy
        Me.vb1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1a.ForeColor = System.Drawing.Color.White
        Me.vb1a.Location = New System.Drawing.Point(186, 2)
        Me.vb1a.Name = "vb1a"
        Me.vb1a.Size = New System.Drawing.Size(198, 32)
        Me.vb1a.TabIndex = 2735
        Me.vb1a.Text = "  8 x 9    =    72"
        Me.vb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is16
        '
        Me.is16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is16.ForeColor = System.Drawing.Color.Magenta
        Me.is16.Location = New System.Drawing.Point(657, 164)
        Me.is16.Name = "is16"
        Me.is16.Size = New System.Drawing.Size(60, 28)
        Me.is16.TabIndex = 2853
        Me.is16.Text = "="
        Me.is16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som16
        '
        Me.som16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som16.ForeColor = System.Drawing.Color.Black
        Me.som16.Location = New System.Drawing.Point(617, 163)
        Me.som16.Name = "som16"
        Me.som16.Size = New System.Drawing.Size(40, 30)
        Me.som16.TabIndex = 2850
        Me.som16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is6
        '
        Me.is6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is6.ForeColor = System.Drawing.Color.Magenta
        Me.is6.Location = New System.Drawing.Point(71, 290)
        Me.is6.Name = "is6"
        Me.is6.Size = New System.Drawing.Size(60, 28)
        Me.is6.TabIndex = 2846
        Me.is6.Text = "="
        Me.is6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som6
        '
        Me.som6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som6.ForeColor = System.Drawing.Color.Black
        Me.som6.Location = New System.Drawing.Point(30, 289)
        Me.som6.Name = "som6"
        Me.som6.Size = New System.Drawing.Size(40, 30)
        Me.som6.TabIndex = 2843
        Me.som6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is17
        '
        Me.is17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is17.ForeColor = System.Drawing.Color.Magenta
        Me.is17.Location = New System.Drawing.Point(657, 206)
        Me.is17.Name = "is17"
        Me.is17.Size = New System.Drawing.Size(60, 28)
        Me.is17.TabIndex = 2839
        Me.is17.Text = "="
        Me.is17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som17
        '
        Me.som17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som17.ForeColor = System.Drawing.Color.Black
        Me.som17.Location = New System.Drawing.Point(617, 205)
        Me.som17.Name = "som17"
        Me.som17.Size = New System.Drawing.Size(40, 30)
        Me.som17.TabIndex = 2836
        Me.som17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is7
        '
        Me.is7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is7.ForeColor = System.Drawing.Color.Magenta
        Me.is7.Location = New System.Drawing.Point(71, 331)
        Me.is7.Name = "is7"
        Me.is7.Size = New System.Drawing.Size(60, 28)
        Me.is7.TabIndex = 2832
        Me.is7.Text = "="
        Me.is7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som7
        '
        Me.som7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som7.ForeColor = System.Drawing.Color.Black
        Me.som7.Location = New System.Drawing.Point(30, 330)
        Me.som7.Name = "som7"
        Me.som7.Size = New System.Drawing.Size(40, 30)
        Me.som7.TabIndex = 2829
        Me.som7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is18
        '
        Me.is18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is18.ForeColor = System.Drawing.Color.Magenta
        Me.is18.Location = New System.Drawing.Point(657, 248)
        Me.is18.Name = "is18"
        Me.is18.Size = New System.Drawing.Size(60, 28)
        Me.is18.TabIndex = 2825
        Me.is18.Text = "="
        Me.is18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som18
        '
        Me.som18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som18.ForeColor = System.Drawing.Color.Black
        Me.som18.Location = New System.Drawing.Point(617, 247)
        Me.som18.Name = "som18"
        Me.som18.Size = New System.Drawing.Size(40, 30)
        Me.som18.TabIndex = 2822
        Me.som18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is8
        '
        Me.is8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is8.ForeColor = System.Drawing.Color.Magenta
        Me.is8.Location = New System.Drawing.Point(366, 81)
        Me.is8.Name = "is8"
        Me.is8.Size = New System.Drawing.Size(60, 28)
        Me.is8.TabIndex = 2818
        Me.is8.Text = "="
        Me.is8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som8
        '
        Me.som8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som8.ForeColor = System.Drawing.Color.Black
        Me.som8.Location = New System.Drawing.Point(326, 80)
        Me.som8.Name = "som8"
        Me.som8.Size = New System.Drawing.Size(40, 30)
        Me.som8.TabIndex = 2815
        Me.som8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is19
        '
        Me.is19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is19.ForeColor = System.Drawing.Color.Magenta
        Me.is19.Location = New System.Drawing.Point(657, 290)
        Me.is19.Name = "is19"
        Me.is19.Size = New System.Drawing.Size(60, 28)
        Me.is19.TabIndex = 2811
        Me.is19.Text = "="
        Me.is19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som19
        '
        Me.som19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som19.ForeColor = System.Drawing.Color.Black
        Me.som19.Location = New System.Drawing.Point(617, 289)
        Me.som19.Name = "som19"
        Me.som19.Size = New System.Drawing.Size(40, 30)
        Me.som19.TabIndex = 2808
        Me.som19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is9
        '
        Me.is9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is9.ForeColor = System.Drawing.Color.Magenta
        Me.is9.Location = New System.Drawing.Point(366, 122)
        Me.is9.Name = "is9"
        Me.is9.Size = New System.Drawing.Size(60, 28)
        Me.is9.TabIndex = 2804
        Me.is9.Text = "="
        Me.is9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som9
        '
        Me.som9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som9.ForeColor = System.Drawing.Color.Black
        Me.som9.Location = New System.Drawing.Point(326, 122)
        Me.som9.Name = "som9"
        Me.som9.Size = New System.Drawing.Size(40, 30)
        Me.som9.TabIndex = 2801
        Me.som9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is20
        '
        Me.is20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is20.ForeColor = System.Drawing.Color.Magenta
        Me.is20.Location = New System.Drawing.Point(657, 331)
        Me.is20.Name = "is20"
        Me.is20.Size = New System.Drawing.Size(60, 28)
        Me.is20.TabIndex = 2797
        Me.is20.Text = "="
        Me.is20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som20
        '
        Me.som20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som20.ForeColor = System.Drawing.Color.Black
        Me.som20.Location = New System.Drawing.Point(617, 330)
        Me.som20.Name = "som20"
        Me.som20.Size = New System.Drawing.Size(40, 30)
        Me.som20.TabIndex = 2794
        Me.som20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is10
        '
        Me.is10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is10.ForeColor = System.Drawing.Color.Magenta
        Me.is10.Location = New System.Drawing.Point(366, 164)
        Me.is10.Name = "is10"
        Me.is10.Size = New System.Drawing.Size(60, 28)
        Me.is10.TabIndex = 2790
        Me.is10.Text = "="
        Me.is10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som10
        '
        Me.som10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som10.ForeColor = System.Drawing.Color.Black
        Me.som10.Location = New System.Drawing.Point(326, 164)
        Me.som10.Name = "som10"
        Me.som10.Size = New System.Drawing.Size(40, 30)
        Me.som10.TabIndex = 2787
        Me.som10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is15
        '
        Me.is15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is15.ForeColor = System.Drawing.Color.Magenta
        Me.is15.Location = New System.Drawing.Point(657, 122)
        Me.is15.Name = "is15"
        Me.is15.Size = New System.Drawing.Size(60, 28)
        Me.is15.TabIndex = 2783
        Me.is15.Text = "="
        Me.is15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som15
        '
        Me.som15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som15.ForeColor = System.Drawing.Color.Black
        Me.som15.Location = New System.Drawing.Point(617, 121)
        Me.som15.Name = "som15"
        Me.som15.Size = New System.Drawing.Size(40, 30)
        Me.som15.TabIndex = 2780
        Me.som15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is5
        '
        Me.is5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is5.ForeColor = System.Drawing.Color.Magenta
        Me.is5.Location = New System.Drawing.Point(71, 248)
        Me.is5.Name = "is5"
        Me.is5.Size = New System.Drawing.Size(60, 28)
        Me.is5.TabIndex = 2776
        Me.is5.Text = "="
        Me.is5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som5
        '
        Me.som5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som5.ForeColor = System.Drawing.Color.Black
        Me.som5.Location = New System.Drawing.Point(30, 247)
        Me.som5.Name = "som5"
        Me.som5.Size = New System.Drawing.Size(40, 30)
        Me.som5.TabIndex = 2773
        Me.som5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is14
        '
        Me.is14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is14.ForeColor = System.Drawing.Color.Magenta
        Me.is14.Location = New System.Drawing.Point(657, 81)
        Me.is14.Name = "is14"
        Me.is14.Size = New System.Drawing.Size(60, 28)
        Me.is14.TabIndex = 2769
        Me.is14.Text = "="
        Me.is14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som14
        '
        Me.som14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som14.ForeColor = System.Drawing.Color.Black
        Me.som14.Location = New System.Drawing.Point(617, 80)
        Me.som14.Name = "som14"
        Me.som14.Size = New System.Drawing.Size(40, 30)
        Me.som14.TabIndex = 2766
        Me.som14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is4
        '
        Me.is4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is4.ForeColor = System.Drawing.Color.Magenta
        Me.is4.Location = New System.Drawing.Point(71, 206)
        Me.is4.Name = "is4"
        Me.is4.Size = New System.Drawing.Size(60, 28)
        Me.is4.TabIndex = 2762
        Me.is4.Text = "="
        Me.is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som4
        '
        Me.som4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som4.ForeColor = System.Drawing.Color.Black
        Me.som4.Location = New System.Drawing.Point(30, 205)
        Me.som4.Name = "som4"
        Me.som4.Size = New System.Drawing.Size(40, 30)
        Me.som4.TabIndex = 2759
        Me.som4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is13
        '
        Me.is13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is13.ForeColor = System.Drawing.Color.Magenta
        Me.is13.Location = New System.Drawing.Point(366, 330)
        Me.is13.Name = "is13"
        Me.is13.Size = New System.Drawing.Size(60, 28)
        Me.is13.TabIndex = 2755
        Me.is13.Text = "="
        Me.is13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som13
        '
        Me.som13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som13.ForeColor = System.Drawing.Color.Black
        Me.som13.Location = New System.Drawing.Point(326, 330)
        Me.som13.Name = "som13"
        Me.som13.Size = New System.Drawing.Size(40, 30)
        Me.som13.TabIndex = 2752
        Me.som13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is3
        '
        Me.is3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3.ForeColor = System.Drawing.Color.Magenta
        Me.is3.Location = New System.Drawing.Point(71, 164)
        Me.is3.Name = "is3"
        Me.is3.Size = New System.Drawing.Size(60, 28)
        Me.is3.TabIndex = 2748
        Me.is3.Text = "="
        Me.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som3
        '
        Me.som3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som3.ForeColor = System.Drawing.Color.Black
        Me.som3.Location = New System.Drawing.Point(30, 163)
        Me.som3.Name = "som3"
        Me.som3.Size = New System.Drawing.Size(40, 30)
        Me.som3.TabIndex = 2745
        Me.som3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is12
        '
        Me.is12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is12.ForeColor = System.Drawing.Color.Magenta
        Me.is12.Location = New System.Drawing.Point(366, 289)
        Me.is12.Name = "is12"
        Me.is12.Size = New System.Drawing.Size(60, 28)
        Me.is12.TabIndex = 2741
        Me.is12.Text = "="
        Me.is12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som12
        '
        Me.som12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som12.ForeColor = System.Drawing.Color.Black
        Me.som12.Location = New System.Drawing.Point(326, 289)
        Me.som12.Name = "som12"
        Me.som12.Size = New System.Drawing.Size(40, 30)
        Me.som12.TabIndex = 2738
        Me.som12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Magenta
        Me.is2.Location = New System.Drawing.Point(71, 122)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(60, 28)
        Me.is2.TabIndex = 2734
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som2
        '
        Me.som2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2.ForeColor = System.Drawing.Color.Black
        Me.som2.Location = New System.Drawing.Point(30, 121)
        Me.som2.Name = "som2"
        Me.som2.Size = New System.Drawing.Size(40, 30)
        Me.som2.TabIndex = 2731
        Me.som2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is11
        '
        Me.is11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is11.ForeColor = System.Drawing.Color.Magenta
        Me.is11.Location = New System.Drawing.Point(366, 248)
        Me.is11.Name = "is11"
        Me.is11.Size = New System.Drawing.Size(60, 28)
        Me.is11.TabIndex = 2727
        Me.is11.Text = "="
        Me.is11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som11
        '
        Me.som11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som11.ForeColor = System.Drawing.Color.Black
        Me.som11.Location = New System.Drawing.Point(326, 247)
        Me.som11.Name = "som11"
        Me.som11.Size = New System.Drawing.Size(40, 30)
        Me.som11.TabIndex = 2724
        Me.som11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Magenta
        Me.is1.Location = New System.Drawing.Point(71, 81)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(60, 28)
        Me.is1.TabIndex = 2720
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som1
        '
        Me.som1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.som1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1.ForeColor = System.Drawing.Color.Black
        Me.som1.Location = New System.Drawing.Point(30, 80)
        Me.som1.Name = "som1"
        Me.som1.Size = New System.Drawing.Size(40, 30)
        Me.som1.TabIndex = 2717
        Me.som1.Text = "75"
        Me.som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.evaluatiepanel.TabIndex = 5153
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
        Me.lbEv1.Location = New System.Drawing.Point(587, 3)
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
        Me.webpanel.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5154
        Me.webpanel.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(1, 29)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 3039
        Me.AxWindowsMediaPlayer1.Visible = False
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
        Me.tbCyrono.Text = "http://software.example/"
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
        Me.naampanel.Controls.Add(Me.Label4)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5155
        '
        'tijd
        '
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(84, 678)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        '
        'tempo
        '
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(58, 678)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 676)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 5126
        Me.Label4.Text = "+"
        Me.Label4.Visible = False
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
        Me.Panelx.Controls.Add(Me.Label5)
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
    End Sub

End Class
