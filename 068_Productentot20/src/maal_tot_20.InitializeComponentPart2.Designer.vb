Partial Class maal_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maal_tot_20))
        '
        'Panel1b2
        '
        Me.Panel1b2.Location = New System.Drawing.Point(531, 393)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(97, 48)
        Me.Panel1b2.TabIndex = 3723
        '
        'fac2
        '
        Me.fac2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2.ForeColor = System.Drawing.Color.Magenta
        Me.fac2.Location = New System.Drawing.Point(63, 4)
        Me.fac2.Name = "fac2"
        Me.fac2.Size = New System.Drawing.Size(30, 40)
        Me.fac2.TabIndex = 3701
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1
        '
        Me.fac1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1.ForeColor = System.Drawing.Color.Blue
        Me.fac1.Location = New System.Drawing.Point(3, 4)
        Me.fac1.Name = "fac1"
        Me.fac1.Size = New System.Drawing.Size(30, 40)
        Me.fac1.TabIndex = 3700
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1
        '
        Me.maal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1.ForeColor = System.Drawing.Color.Black
        Me.maal1.Location = New System.Drawing.Point(33, 4)
        Me.maal1.Name = "maal1"
        Me.maal1.Size = New System.Drawing.Size(30, 40)
        Me.maal1.TabIndex = 3699
        Me.maal1.Text = "x"
        Me.maal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b1
        '
        Me.Panel1b1.BackColor = System.Drawing.Color.Red
        Me.Panel1b1.Controls.Add(Me.plus5)
        Me.Panel1b1.Controls.Add(Me.term7)
        Me.Panel1b1.Controls.Add(Me.term6)
        Me.Panel1b1.Controls.Add(Me.plus6)
        Me.Panel1b1.Controls.Add(Me.term5)
        Me.Panel1b1.Controls.Add(Me.plus4)
        Me.Panel1b1.Controls.Add(Me.plus2)
        Me.Panel1b1.Controls.Add(Me.term4)
        Me.Panel1b1.Controls.Add(Me.term3)
        Me.Panel1b1.Controls.Add(Me.plus3)
        Me.Panel1b1.Controls.Add(Me.term2)
        Me.Panel1b1.Controls.Add(Me.term1)
        Me.Panel1b1.Controls.Add(Me.plus1)
        Me.Panel1b1.Controls.Add(Me.term8)
        Me.Panel1b1.Location = New System.Drawing.Point(8, 393)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(400, 48)
        Me.Panel1b1.TabIndex = 3722
        '
        'plus5
        '
        Me.plus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus5.ForeColor = System.Drawing.Color.Black
        Me.plus5.Location = New System.Drawing.Point(277, 4)
        Me.plus5.Name = "plus5"
        Me.plus5.Size = New System.Drawing.Size(30, 40)
        Me.plus5.TabIndex = 3826
        Me.plus5.Text = "+"
        Me.plus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term7
        '
        Me.term7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term7.ForeColor = System.Drawing.Color.Magenta
        Me.term7.Location = New System.Drawing.Point(365, 4)
        Me.term7.Name = "term7"
        Me.term7.Size = New System.Drawing.Size(30, 40)
        Me.term7.TabIndex = 3825
        Me.term7.Text = "?"
        Me.term7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term6
        '
        Me.term6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term6.ForeColor = System.Drawing.Color.Magenta
        Me.term6.Location = New System.Drawing.Point(305, 4)
        Me.term6.Name = "term6"
        Me.term6.Size = New System.Drawing.Size(30, 40)
        Me.term6.TabIndex = 3824
        Me.term6.Text = "?"
        Me.term6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus6
        '
        Me.plus6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus6.ForeColor = System.Drawing.Color.Black
        Me.plus6.Location = New System.Drawing.Point(335, 4)
        Me.plus6.Name = "plus6"
        Me.plus6.Size = New System.Drawing.Size(30, 40)
        Me.plus6.TabIndex = 3823
        Me.plus6.Text = "+"
        Me.plus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term5
        '
        Me.term5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term5.ForeColor = System.Drawing.Color.Magenta
        Me.term5.Location = New System.Drawing.Point(245, 4)
        Me.term5.Name = "term5"
        Me.term5.Size = New System.Drawing.Size(30, 40)
        Me.term5.TabIndex = 3822
        Me.term5.Text = "?"
        Me.term5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus4
        '
        Me.plus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus4.ForeColor = System.Drawing.Color.Black
        Me.plus4.Location = New System.Drawing.Point(215, 4)
        Me.plus4.Name = "plus4"
        Me.plus4.Size = New System.Drawing.Size(30, 40)
        Me.plus4.TabIndex = 3821
        Me.plus4.Text = "+"
        Me.plus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2
        '
        Me.plus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Black
        Me.plus2.Location = New System.Drawing.Point(95, 4)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(30, 40)
        Me.plus2.TabIndex = 3820
        Me.plus2.Text = "+"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term4
        '
        Me.term4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term4.ForeColor = System.Drawing.Color.Magenta
        Me.term4.Location = New System.Drawing.Point(185, 4)
        Me.term4.Name = "term4"
        Me.term4.Size = New System.Drawing.Size(30, 40)
        Me.term4.TabIndex = 3819
        Me.term4.Text = "?"
        Me.term4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term3
        '
        Me.term3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term3.ForeColor = System.Drawing.Color.Magenta
        Me.term3.Location = New System.Drawing.Point(125, 4)
        Me.term3.Name = "term3"
        Me.term3.Size = New System.Drawing.Size(30, 40)
        Me.term3.TabIndex = 3818
        Me.term3.Text = "?"
        Me.term3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus3
        '
        Me.plus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3.ForeColor = System.Drawing.Color.Black
        Me.plus3.Location = New System.Drawing.Point(155, 4)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(30, 40)
        Me.plus3.TabIndex = 3817
        Me.plus3.Text = "+"
        Me.plus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term2
        '
        Me.term2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2.ForeColor = System.Drawing.Color.Magenta
        Me.term2.Location = New System.Drawing.Point(65, 4)
        Me.term2.Name = "term2"
        Me.term2.Size = New System.Drawing.Size(30, 40)
        Me.term2.TabIndex = 3816
        Me.term2.Text = "?"
        Me.term2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term1
        '
        Me.term1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1.ForeColor = System.Drawing.Color.Magenta
        Me.term1.Location = New System.Drawing.Point(4, 4)
        Me.term1.Name = "term1"
        Me.term1.Size = New System.Drawing.Size(30, 40)
        Me.term1.TabIndex = 3815
        Me.term1.Text = "?"
        Me.term1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Black
        Me.plus1.Location = New System.Drawing.Point(35, 4)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(30, 40)
        Me.plus1.TabIndex = 3814
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'term8
        '
        Me.term8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term8.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term8.ForeColor = System.Drawing.Color.Black
        Me.term8.Location = New System.Drawing.Point(4, 4)
        Me.term8.Name = "term8"
        Me.term8.Size = New System.Drawing.Size(392, 40)
        Me.term8.TabIndex = 3796
        Me.term8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'r7
        '
        Me.r7.BackColor = System.Drawing.Color.Red
        Me.r7.ForeColor = System.Drawing.Color.Black
        Me.r7.Location = New System.Drawing.Point(803, 359)
        Me.r7.Name = "r7"
        Me.r7.Size = New System.Drawing.Size(4, 34)
        Me.r7.TabIndex = 3721
        '
        'r6
        '
        Me.r6.BackColor = System.Drawing.Color.Red
        Me.r6.ForeColor = System.Drawing.Color.Black
        Me.r6.Location = New System.Drawing.Point(579, 361)
        Me.r6.Name = "r6"
        Me.r6.Size = New System.Drawing.Size(4, 34)
        Me.r6.TabIndex = 3720
        '
        'r5
        '
        Me.r5.BackColor = System.Drawing.Color.Red
        Me.r5.ForeColor = System.Drawing.Color.Black
        Me.r5.Location = New System.Drawing.Point(207, 359)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(4, 34)
        Me.r5.TabIndex = 3719
        '
        'Panel1a7
        '
        Me.Panel1a7.BackColor = System.Drawing.Color.Blue
        Me.Panel1a7.Controls.Add(Me.Panel26)
        Me.Panel1a7.Location = New System.Drawing.Point(751, 32)
        Me.Panel1a7.Name = "Panel1a7"
        Me.Panel1a7.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a7.TabIndex = 3693
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.LightGreen
        Me.Panel26.Controls.Add(Me.clown35)
        Me.Panel26.Controls.Add(Me.clown34)
        Me.Panel26.Controls.Add(Me.clown33)
        Me.Panel26.Controls.Add(Me.clown32)
        Me.Panel26.Controls.Add(Me.clown31)
        Me.Panel26.Location = New System.Drawing.Point(2, 2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(76, 306)
        Me.Panel26.TabIndex = 3688
        '
        'clown35
        '
        Me.clown35.BackColor = System.Drawing.Color.LightGreen
        Me.clown35.Image = CType(resources.GetObject("clown35.Image"), System.Drawing.Image)
        Me.clown35.Location = New System.Drawing.Point(14, 248)
        Me.clown35.Name = "clown35"
        Me.clown35.Size = New System.Drawing.Size(45, 45)
        Me.clown35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown35.TabIndex = 3848
        Me.clown35.TabStop = False
        '
        'clown34
        '
        Me.clown34.BackColor = System.Drawing.Color.LightGreen
        Me.clown34.Image = CType(resources.GetObject("clown34.Image"), System.Drawing.Image)
        Me.clown34.Location = New System.Drawing.Point(14, 189)
        Me.clown34.Name = "clown34"
        Me.clown34.Size = New System.Drawing.Size(45, 45)
        Me.clown34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown34.TabIndex = 3847
        Me.clown34.TabStop = False
        '
        'clown33
        '
        Me.clown33.BackColor = System.Drawing.Color.LightGreen
        Me.clown33.Image = CType(resources.GetObject("clown33.Image"), System.Drawing.Image)
        Me.clown33.Location = New System.Drawing.Point(14, 130)
        Me.clown33.Name = "clown33"
        Me.clown33.Size = New System.Drawing.Size(45, 45)
        Me.clown33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown33.TabIndex = 3846
        Me.clown33.TabStop = False
        '
        'clown32
        '
        Me.clown32.BackColor = System.Drawing.Color.LightGreen
        Me.clown32.Image = CType(resources.GetObject("clown32.Image"), System.Drawing.Image)
        Me.clown32.Location = New System.Drawing.Point(14, 71)
        Me.clown32.Name = "clown32"
        Me.clown32.Size = New System.Drawing.Size(45, 45)
        Me.clown32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown32.TabIndex = 3845
        Me.clown32.TabStop = False
        '
        'clown31
        '
        Me.clown31.BackColor = System.Drawing.Color.LightGreen
        Me.clown31.Image = CType(resources.GetObject("clown31.Image"), System.Drawing.Image)
        Me.clown31.Location = New System.Drawing.Point(14, 12)
        Me.clown31.Name = "clown31"
        Me.clown31.Size = New System.Drawing.Size(45, 45)
        Me.clown31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown31.TabIndex = 3844
        Me.clown31.TabStop = False
        '
        'Panel1a6
        '
        Me.Panel1a6.BackColor = System.Drawing.Color.Blue
        Me.Panel1a6.Controls.Add(Me.Panel24)
        Me.Panel1a6.Location = New System.Drawing.Point(632, 32)
        Me.Panel1a6.Name = "Panel1a6"
        Me.Panel1a6.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a6.TabIndex = 3692
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.LightGreen
        Me.Panel24.Controls.Add(Me.clown30)
        Me.Panel24.Controls.Add(Me.clown29)
        Me.Panel24.Controls.Add(Me.clown28)
        Me.Panel24.Controls.Add(Me.clown27)
        Me.Panel24.Controls.Add(Me.clown26)
        Me.Panel24.Location = New System.Drawing.Point(2, 2)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(76, 306)
        Me.Panel24.TabIndex = 3688
        '
        'clown30
        '
        Me.clown30.BackColor = System.Drawing.Color.LightGreen
        Me.clown30.Image = CType(resources.GetObject("clown30.Image"), System.Drawing.Image)
        Me.clown30.Location = New System.Drawing.Point(14, 248)
        Me.clown30.Name = "clown30"
        Me.clown30.Size = New System.Drawing.Size(45, 45)
        Me.clown30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown30.TabIndex = 3843
        Me.clown30.TabStop = False
        '
        'clown29
        '
        Me.clown29.BackColor = System.Drawing.Color.LightGreen
        Me.clown29.Image = CType(resources.GetObject("clown29.Image"), System.Drawing.Image)
        Me.clown29.Location = New System.Drawing.Point(14, 189)
        Me.clown29.Name = "clown29"
        Me.clown29.Size = New System.Drawing.Size(45, 45)
        Me.clown29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown29.TabIndex = 3842
        Me.clown29.TabStop = False
        '
        'clown28
        '
        Me.clown28.BackColor = System.Drawing.Color.LightGreen
        Me.clown28.Image = CType(resources.GetObject("clown28.Image"), System.Drawing.Image)
        Me.clown28.Location = New System.Drawing.Point(14, 130)
        Me.clown28.Name = "clown28"
        Me.clown28.Size = New System.Drawing.Size(45, 45)
        Me.clown28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown28.TabIndex = 3841
        Me.clown28.TabStop = False
        '
        'clown27
        '
        Me.clown27.BackColor = System.Drawing.Color.LightGreen
        Me.clown27.Image = CType(resources.GetObject("clown27.Image"), System.Drawing.Image)
        Me.clown27.Location = New System.Drawing.Point(14, 71)
        Me.clown27.Name = "clown27"
        Me.clown27.Size = New System.Drawing.Size(45, 45)
        Me.clown27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown27.TabIndex = 3840
        Me.clown27.TabStop = False
        '
        'clown26
        '
        Me.clown26.BackColor = System.Drawing.Color.LightGreen
        Me.clown26.Image = CType(resources.GetObject("clown26.Image"), System.Drawing.Image)
        Me.clown26.Location = New System.Drawing.Point(14, 12)
        Me.clown26.Name = "clown26"
        Me.clown26.Size = New System.Drawing.Size(45, 45)
        Me.clown26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown26.TabIndex = 3839
        Me.clown26.TabStop = False
        '
        'Panel1a5
        '
        Me.Panel1a5.BackColor = System.Drawing.Color.Blue
        Me.Panel1a5.Controls.Add(Me.Panel22)
        Me.Panel1a5.Location = New System.Drawing.Point(512, 32)
        Me.Panel1a5.Name = "Panel1a5"
        Me.Panel1a5.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a5.TabIndex = 3691
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.LightGreen
        Me.Panel22.Controls.Add(Me.clown25)
        Me.Panel22.Controls.Add(Me.clown24)
        Me.Panel22.Controls.Add(Me.clown23)
        Me.Panel22.Controls.Add(Me.clown22)
        Me.Panel22.Controls.Add(Me.clown21)
        Me.Panel22.Location = New System.Drawing.Point(2, 2)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(76, 306)
        Me.Panel22.TabIndex = 3688
        '
        'clown25
        '
        Me.clown25.BackColor = System.Drawing.Color.LightGreen
        Me.clown25.Image = CType(resources.GetObject("clown25.Image"), System.Drawing.Image)
        Me.clown25.Location = New System.Drawing.Point(14, 248)
        Me.clown25.Name = "clown25"
        Me.clown25.Size = New System.Drawing.Size(45, 45)
        Me.clown25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown25.TabIndex = 3838
        Me.clown25.TabStop = False
        '
        'clown24
        '
        Me.clown24.BackColor = System.Drawing.Color.LightGreen
        Me.clown24.Image = CType(resources.GetObject("clown24.Image"), System.Drawing.Image)
        Me.clown24.Location = New System.Drawing.Point(14, 189)
        Me.clown24.Name = "clown24"
        Me.clown24.Size = New System.Drawing.Size(45, 45)
        Me.clown24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown24.TabIndex = 3837
        Me.clown24.TabStop = False
        '
        'clown23
        '
        Me.clown23.BackColor = System.Drawing.Color.LightGreen
        Me.clown23.Image = CType(resources.GetObject("clown23.Image"), System.Drawing.Image)
        Me.clown23.Location = New System.Drawing.Point(14, 130)
        Me.clown23.Name = "clown23"
        Me.clown23.Size = New System.Drawing.Size(45, 45)
        Me.clown23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown23.TabIndex = 3836
        Me.clown23.TabStop = False
        '
        'clown22
        '
        Me.clown22.BackColor = System.Drawing.Color.LightGreen
        Me.clown22.Image = CType(resources.GetObject("clown22.Image"), System.Drawing.Image)
        Me.clown22.Location = New System.Drawing.Point(14, 71)
        Me.clown22.Name = "clown22"
        Me.clown22.Size = New System.Drawing.Size(45, 45)
        Me.clown22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown22.TabIndex = 3835
        Me.clown22.TabStop = False
        '
        'clown21
        '
        Me.clown21.BackColor = System.Drawing.Color.LightGreen
        Me.clown21.Image = CType(resources.GetObject("clown21.Image"), System.Drawing.Image)
        Me.clown21.Location = New System.Drawing.Point(14, 12)
        Me.clown21.Name = "clown21"
        Me.clown21.Size = New System.Drawing.Size(45, 45)
        Me.clown21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown21.TabIndex = 3834
        Me.clown21.TabStop = False
        '
        'Panel1a4
        '
        Me.Panel1a4.BackColor = System.Drawing.Color.Blue
        Me.Panel1a4.Controls.Add(Me.Panel20)
        Me.Panel1a4.Location = New System.Drawing.Point(392, 32)
        Me.Panel1a4.Name = "Panel1a4"
        Me.Panel1a4.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a4.TabIndex = 3690
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.LightGreen
        Me.Panel20.Controls.Add(Me.clown20)
        Me.Panel20.Controls.Add(Me.clown19)
        Me.Panel20.Controls.Add(Me.clown18)
        Me.Panel20.Controls.Add(Me.clown17)
        Me.Panel20.Controls.Add(Me.clown16)
        Me.Panel20.Location = New System.Drawing.Point(2, 2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(76, 306)
        Me.Panel20.TabIndex = 3688
        '
        'clown20
        '
        Me.clown20.BackColor = System.Drawing.Color.LightGreen
        Me.clown20.Image = CType(resources.GetObject("clown20.Image"), System.Drawing.Image)
        Me.clown20.Location = New System.Drawing.Point(14, 248)
        Me.clown20.Name = "clown20"
        Me.clown20.Size = New System.Drawing.Size(45, 45)
        Me.clown20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown20.TabIndex = 3833
        Me.clown20.TabStop = False
        '
        'clown19
        '
        Me.clown19.BackColor = System.Drawing.Color.LightGreen
        Me.clown19.Image = CType(resources.GetObject("clown19.Image"), System.Drawing.Image)
        Me.clown19.Location = New System.Drawing.Point(14, 189)
        Me.clown19.Name = "clown19"
        Me.clown19.Size = New System.Drawing.Size(45, 45)
        Me.clown19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown19.TabIndex = 3832
        Me.clown19.TabStop = False
        '
        'clown18
        '
        Me.clown18.BackColor = System.Drawing.Color.LightGreen
        Me.clown18.Image = CType(resources.GetObject("clown18.Image"), System.Drawing.Image)
        Me.clown18.Location = New System.Drawing.Point(14, 130)
        Me.clown18.Name = "clown18"
        Me.clown18.Size = New System.Drawing.Size(45, 45)
        Me.clown18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown18.TabIndex = 3831
        Me.clown18.TabStop = False
        '
        'clown17
        '
        Me.clown17.BackColor = System.Drawing.Color.LightGreen
        Me.clown17.Image = CType(resources.GetObject("clown17.Image"), System.Drawing.Image)
        Me.clown17.Location = New System.Drawing.Point(14, 71)
        Me.clown17.Name = "clown17"
        Me.clown17.Size = New System.Drawing.Size(45, 45)
        Me.clown17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown17.TabIndex = 3830
        Me.clown17.TabStop = False
        '
        'clown16
        '
        Me.clown16.BackColor = System.Drawing.Color.LightGreen
        Me.clown16.Image = CType(resources.GetObject("clown16.Image"), System.Drawing.Image)
        Me.clown16.Location = New System.Drawing.Point(14, 12)
        Me.clown16.Name = "clown16"
        Me.clown16.Size = New System.Drawing.Size(45, 45)
        Me.clown16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown16.TabIndex = 3829
        Me.clown16.TabStop = False
        '
        'Panel1a3
        '
        Me.Panel1a3.BackColor = System.Drawing.Color.Blue
        Me.Panel1a3.Controls.Add(Me.Panel18)
        Me.Panel1a3.Location = New System.Drawing.Point(272, 32)
        Me.Panel1a3.Name = "Panel1a3"
        Me.Panel1a3.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a3.TabIndex = 3689
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.LightGreen
        Me.Panel18.Controls.Add(Me.clown15)
        Me.Panel18.Controls.Add(Me.clown14)
        Me.Panel18.Controls.Add(Me.clown13)
        Me.Panel18.Controls.Add(Me.clown12)
        Me.Panel18.Controls.Add(Me.clown11)
        Me.Panel18.Location = New System.Drawing.Point(2, 2)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(76, 306)
        Me.Panel18.TabIndex = 3688
        '
        'clown15
        '
        Me.clown15.BackColor = System.Drawing.Color.LightGreen
        Me.clown15.Image = CType(resources.GetObject("clown15.Image"), System.Drawing.Image)
        Me.clown15.Location = New System.Drawing.Point(14, 248)
        Me.clown15.Name = "clown15"
        Me.clown15.Size = New System.Drawing.Size(45, 45)
        Me.clown15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown15.TabIndex = 3828
        Me.clown15.TabStop = False
        '
        'clown14
        '
        Me.clown14.BackColor = System.Drawing.Color.LightGreen
        Me.clown14.Image = CType(resources.GetObject("clown14.Image"), System.Drawing.Image)
        Me.clown14.Location = New System.Drawing.Point(14, 189)
        Me.clown14.Name = "clown14"
        Me.clown14.Size = New System.Drawing.Size(45, 45)
        Me.clown14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown14.TabIndex = 3827
        Me.clown14.TabStop = False
        '
        'clown13
        '
        Me.clown13.BackColor = System.Drawing.Color.LightGreen
        Me.clown13.Image = CType(resources.GetObject("clown13.Image"), System.Drawing.Image)
        Me.clown13.Location = New System.Drawing.Point(14, 130)
        Me.clown13.Name = "clown13"
        Me.clown13.Size = New System.Drawing.Size(45, 45)
        Me.clown13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown13.TabIndex = 3826
        Me.clown13.TabStop = False
        '
        'clown12
        '
        Me.clown12.BackColor = System.Drawing.Color.LightGreen
        Me.clown12.Image = CType(resources.GetObject("clown12.Image"), System.Drawing.Image)
        Me.clown12.Location = New System.Drawing.Point(14, 71)
        Me.clown12.Name = "clown12"
        Me.clown12.Size = New System.Drawing.Size(45, 45)
        Me.clown12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown12.TabIndex = 3825
        Me.clown12.TabStop = False
        '
        'clown11
        '
        Me.clown11.BackColor = System.Drawing.Color.LightGreen
        Me.clown11.Image = CType(resources.GetObject("clown11.Image"), System.Drawing.Image)
        Me.clown11.Location = New System.Drawing.Point(14, 12)
        Me.clown11.Name = "clown11"
        Me.clown11.Size = New System.Drawing.Size(45, 45)
        Me.clown11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown11.TabIndex = 3824
        Me.clown11.TabStop = False
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Blue
        Me.Panel1a2.Controls.Add(Me.Panel16)
        Me.Panel1a2.Location = New System.Drawing.Point(152, 32)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a2.TabIndex = 3688
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.LightGreen
        Me.Panel16.Controls.Add(Me.clown10)
        Me.Panel16.Controls.Add(Me.clown9)
        Me.Panel16.Controls.Add(Me.clown8)
        Me.Panel16.Controls.Add(Me.clown7)
        Me.Panel16.Controls.Add(Me.clown6)
        Me.Panel16.Location = New System.Drawing.Point(2, 2)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(76, 306)
        Me.Panel16.TabIndex = 3688
        '
        'clown10
        '
        Me.clown10.BackColor = System.Drawing.Color.LightGreen
        Me.clown10.Image = CType(resources.GetObject("clown10.Image"), System.Drawing.Image)
        Me.clown10.Location = New System.Drawing.Point(14, 248)
        Me.clown10.Name = "clown10"
        Me.clown10.Size = New System.Drawing.Size(45, 45)
        Me.clown10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown10.TabIndex = 3823
        Me.clown10.TabStop = False
        '
        'clown9
        '
        Me.clown9.BackColor = System.Drawing.Color.LightGreen
        Me.clown9.Image = CType(resources.GetObject("clown9.Image"), System.Drawing.Image)
        Me.clown9.Location = New System.Drawing.Point(14, 189)
        Me.clown9.Name = "clown9"
        Me.clown9.Size = New System.Drawing.Size(45, 45)
        Me.clown9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown9.TabIndex = 3822
        Me.clown9.TabStop = False
        '
        'clown8
        '
        Me.clown8.BackColor = System.Drawing.Color.LightGreen
        Me.clown8.Image = CType(resources.GetObject("clown8.Image"), System.Drawing.Image)
        Me.clown8.Location = New System.Drawing.Point(14, 130)
        Me.clown8.Name = "clown8"
        Me.clown8.Size = New System.Drawing.Size(45, 45)
        Me.clown8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown8.TabIndex = 3821
        Me.clown8.TabStop = False
        '
        'clown7
        '
        Me.clown7.BackColor = System.Drawing.Color.LightGreen
        Me.clown7.Image = CType(resources.GetObject("clown7.Image"), System.Drawing.Image)
        Me.clown7.Location = New System.Drawing.Point(14, 71)
        Me.clown7.Name = "clown7"
        Me.clown7.Size = New System.Drawing.Size(45, 45)
        Me.clown7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown7.TabIndex = 3820
        Me.clown7.TabStop = False
        '
        'clown6
        '
        Me.clown6.BackColor = System.Drawing.Color.LightGreen
        Me.clown6.Image = CType(resources.GetObject("clown6.Image"), System.Drawing.Image)
        Me.clown6.Location = New System.Drawing.Point(14, 12)
        Me.clown6.Name = "clown6"
        Me.clown6.Size = New System.Drawing.Size(45, 45)
        Me.clown6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown6.TabIndex = 3819
        Me.clown6.TabStop = False
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Blue
        Me.Panel1a1.Controls.Add(Me.Panel14)
        Me.Panel1a1.Location = New System.Drawing.Point(32, 32)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(80, 310)
        Me.Panel1a1.TabIndex = 3687
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LightGreen
        Me.Panel14.Controls.Add(Me.clown5)
        Me.Panel14.Controls.Add(Me.clown4)
        Me.Panel14.Controls.Add(Me.clown3)
        Me.Panel14.Controls.Add(Me.clown2)
        Me.Panel14.Controls.Add(Me.clown1)
        Me.Panel14.Location = New System.Drawing.Point(2, 2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(76, 306)
        Me.Panel14.TabIndex = 3688
        '
        'clown5
        '
        Me.clown5.BackColor = System.Drawing.Color.LightGreen
        Me.clown5.Image = CType(resources.GetObject("clown5.Image"), System.Drawing.Image)
        Me.clown5.Location = New System.Drawing.Point(14, 248)
        Me.clown5.Name = "clown5"
        Me.clown5.Size = New System.Drawing.Size(45, 45)
        Me.clown5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown5.TabIndex = 3817
        Me.clown5.TabStop = False
        '
        'clown4
        '
        Me.clown4.BackColor = System.Drawing.Color.LightGreen
        Me.clown4.Image = CType(resources.GetObject("clown4.Image"), System.Drawing.Image)
        Me.clown4.Location = New System.Drawing.Point(14, 189)
        Me.clown4.Name = "clown4"
        Me.clown4.Size = New System.Drawing.Size(45, 45)
        Me.clown4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown4.TabIndex = 3816
        Me.clown4.TabStop = False
        '
        'clown3
        '
        Me.clown3.BackColor = System.Drawing.Color.LightGreen
        Me.clown3.Image = CType(resources.GetObject("clown3.Image"), System.Drawing.Image)
        Me.clown3.Location = New System.Drawing.Point(14, 130)
        Me.clown3.Name = "clown3"
        Me.clown3.Size = New System.Drawing.Size(45, 45)
        Me.clown3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown3.TabIndex = 3815
        Me.clown3.TabStop = False
        '
        'clown2
        '
        Me.clown2.BackColor = System.Drawing.Color.LightGreen
        Me.clown2.Image = CType(resources.GetObject("clown2.Image"), System.Drawing.Image)
        Me.clown2.Location = New System.Drawing.Point(14, 71)
        Me.clown2.Name = "clown2"
        Me.clown2.Size = New System.Drawing.Size(45, 45)
        Me.clown2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown2.TabIndex = 3814
        Me.clown2.TabStop = False
        '
        'clown1
        '
        Me.clown1.BackColor = System.Drawing.Color.LightGreen
        Me.clown1.Image = CType(resources.GetObject("clown1.Image"), System.Drawing.Image)
        Me.clown1.Location = New System.Drawing.Point(14, 12)
        Me.clown1.Name = "clown1"
        Me.clown1.Size = New System.Drawing.Size(45, 45)
        Me.clown1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown1.TabIndex = 3813
        Me.clown1.TabStop = False
        '
        'r3
        '
        Me.r3.BackColor = System.Drawing.Color.Red
        Me.r3.Location = New System.Drawing.Point(851, 15)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(4, 347)
        Me.r3.TabIndex = 3686
        '
        'r4
        '
        Me.r4.BackColor = System.Drawing.Color.Red
        Me.r4.ForeColor = System.Drawing.Color.Black
        Me.r4.Location = New System.Drawing.Point(11, 358)
        Me.r4.Name = "r4"
        Me.r4.Size = New System.Drawing.Size(844, 4)
        Me.r4.TabIndex = 3685
        '
        'r2
        '
        Me.r2.BackColor = System.Drawing.Color.Red
        Me.r2.ForeColor = System.Drawing.Color.Black
        Me.r2.Location = New System.Drawing.Point(11, 15)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(844, 4)
        Me.r2.TabIndex = 3684
        '
        'r1
        '
        Me.r1.BackColor = System.Drawing.Color.Red
        Me.r1.Location = New System.Drawing.Point(11, 15)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(4, 347)
        Me.r1.TabIndex = 3683
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.LightGreen
        Me.Panel02.Controls.Add(Me.Panel2b)
        Me.Panel02.Controls.Add(Me.Panel2a)
        Me.Panel02.Controls.Add(Me.vb1a)
        Me.Panel02.Controls.Add(Me.vb4a)
        Me.Panel02.Controls.Add(Me.vb3a)
        Me.Panel02.Controls.Add(Me.vb2a)
        Me.Panel02.Controls.Add(Me.v7)
        Me.Panel02.Controls.Add(Me.h5)
        Me.Panel02.Controls.Add(Me.blij35)
        Me.Panel02.Controls.Add(Me.blij34)
        Me.Panel02.Controls.Add(Me.blij33)
        Me.Panel02.Controls.Add(Me.blij32)
        Me.Panel02.Controls.Add(Me.blij31)
        Me.Panel02.Controls.Add(Me.blij30)
        Me.Panel02.Controls.Add(Me.blij29)
        Me.Panel02.Controls.Add(Me.blij28)
        Me.Panel02.Controls.Add(Me.blij27)
        Me.Panel02.Controls.Add(Me.blij26)
        Me.Panel02.Controls.Add(Me.blij25)
        Me.Panel02.Controls.Add(Me.blij24)
        Me.Panel02.Controls.Add(Me.h4)
        Me.Panel02.Controls.Add(Me.blij23)
        Me.Panel02.Controls.Add(Me.blij22)
        Me.Panel02.Controls.Add(Me.blij21)
        Me.Panel02.Controls.Add(Me.blij20)
        Me.Panel02.Controls.Add(Me.blij19)
        Me.Panel02.Controls.Add(Me.blij18)
        Me.Panel02.Controls.Add(Me.blij17)
        Me.Panel02.Controls.Add(Me.h3)
        Me.Panel02.Controls.Add(Me.blij16)
        Me.Panel02.Controls.Add(Me.blij15)
        Me.Panel02.Controls.Add(Me.blij14)
        Me.Panel02.Controls.Add(Me.blij13)
        Me.Panel02.Controls.Add(Me.blij12)
        Me.Panel02.Controls.Add(Me.blij11)
        Me.Panel02.Controls.Add(Me.blij10)
        Me.Panel02.Controls.Add(Me.h2)
        Me.Panel02.Controls.Add(Me.blij9)
        Me.Panel02.Controls.Add(Me.blij8)
        Me.Panel02.Controls.Add(Me.v5)
        Me.Panel02.Controls.Add(Me.v6)
        Me.Panel02.Controls.Add(Me.blij7)
        Me.Panel02.Controls.Add(Me.blij6)
        Me.Panel02.Controls.Add(Me.v4)
        Me.Panel02.Controls.Add(Me.blij5)
        Me.Panel02.Controls.Add(Me.v2)
        Me.Panel02.Controls.Add(Me.v3)
        Me.Panel02.Controls.Add(Me.blij4)
        Me.Panel02.Controls.Add(Me.blij3)
        Me.Panel02.Controls.Add(Me.h1)
        Me.Panel02.Controls.Add(Me.v1)
        Me.Panel02.Controls.Add(Me.blij2)
        Me.Panel02.Controls.Add(Me.blij1)
        Me.Panel02.Location = New System.Drawing.Point(3, 1)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(872, 459)
        Me.Panel02.TabIndex = 2
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2b.Controls.Add(Me.is2b)
        Me.Panel2b.Controls.Add(Me.is1b)
        Me.Panel2b.Controls.Add(Me.Panel2c3)
        Me.Panel2b.Controls.Add(Me.Panel2c2)
        Me.Panel2b.Controls.Add(Me.Panel2c1)
        Me.Panel2b.Location = New System.Drawing.Point(3, 309)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(872, 150)
        Me.Panel2b.TabIndex = 3945
        '
        'is2b
        '
        Me.is2b.BackColor = System.Drawing.Color.LightGreen
        Me.is2b.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2b.ForeColor = System.Drawing.Color.Black
        Me.is2b.Location = New System.Drawing.Point(560, 32)
        Me.is2b.Name = "is2b"
        Me.is2b.Size = New System.Drawing.Size(100, 60)
        Me.is2b.TabIndex = 3926
        Me.is2b.Text = "="
        Me.is2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1b
        '
        Me.is1b.BackColor = System.Drawing.Color.LightGreen
        Me.is1b.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Black
        Me.is1b.Location = New System.Drawing.Point(207, 32)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(100, 60)
        Me.is1b.TabIndex = 3925
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2c3
        '
        Me.Panel2c3.BackColor = System.Drawing.Color.Black
        Me.Panel2c3.Controls.Add(Me.prod1be)
        Me.Panel2c3.Controls.Add(Me.prod1bt)
        Me.Panel2c3.Location = New System.Drawing.Point(716, 35)
        Me.Panel2c3.Name = "Panel2c3"
        Me.Panel2c3.Size = New System.Drawing.Size(54, 54)
        Me.Panel2c3.TabIndex = 2
        '
        'prod1be
        '
        Me.prod1be.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1be.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1be.ForeColor = System.Drawing.Color.Magenta
        Me.prod1be.Location = New System.Drawing.Point(24, 2)
        Me.prod1be.Name = "prod1be"
        Me.prod1be.Size = New System.Drawing.Size(28, 50)
        Me.prod1be.TabIndex = 3927
        Me.prod1be.Text = "88"
        Me.prod1be.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1bt
        '
        Me.prod1bt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1bt.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1bt.ForeColor = System.Drawing.Color.Magenta
        Me.prod1bt.Location = New System.Drawing.Point(2, 2)
        Me.prod1bt.Name = "prod1bt"
        Me.prod1bt.Size = New System.Drawing.Size(28, 50)
        Me.prod1bt.TabIndex = 3926
        Me.prod1bt.Text = "88"
        Me.prod1bt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2c2
        '
        Me.Panel2c2.BackColor = System.Drawing.Color.Black
        Me.Panel2c2.Controls.Add(Me.fac4b)
        Me.Panel2c2.Controls.Add(Me.fac3b)
        Me.Panel2c2.Controls.Add(Me.maal2b)
        Me.Panel2c2.Location = New System.Drawing.Point(345, 35)
        Me.Panel2c2.Name = "Panel2c2"
        Me.Panel2c2.Size = New System.Drawing.Size(144, 54)
        Me.Panel2c2.TabIndex = 1
        '
        'fac4b
        '
        Me.fac4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac4b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4b.ForeColor = System.Drawing.Color.Blue
        Me.fac4b.Location = New System.Drawing.Point(102, 2)
        Me.fac4b.Name = "fac4b"
        Me.fac4b.Size = New System.Drawing.Size(40, 50)
        Me.fac4b.TabIndex = 3926
        Me.fac4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3b
        '
        Me.fac3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac3b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3b.ForeColor = System.Drawing.Color.Red
        Me.fac3b.Location = New System.Drawing.Point(2, 2)
        Me.fac3b.Name = "fac3b"
        Me.fac3b.Size = New System.Drawing.Size(40, 50)
        Me.fac3b.TabIndex = 3925
        Me.fac3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal2b
        '
        Me.maal2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal2b.ForeColor = System.Drawing.Color.Black
        Me.maal2b.Location = New System.Drawing.Point(42, 2)
        Me.maal2b.Name = "maal2b"
        Me.maal2b.Size = New System.Drawing.Size(60, 50)
        Me.maal2b.TabIndex = 3924
        Me.maal2b.Text = "x"
        Me.maal2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2c1
        '
        Me.Panel2c1.BackColor = System.Drawing.Color.Black
        Me.Panel2c1.Controls.Add(Me.fac2b)
        Me.Panel2c1.Controls.Add(Me.fac1b)
        Me.Panel2c1.Controls.Add(Me.maal1b)
        Me.Panel2c1.Location = New System.Drawing.Point(5, 35)
        Me.Panel2c1.Name = "Panel2c1"
        Me.Panel2c1.Size = New System.Drawing.Size(144, 54)
        Me.Panel2c1.TabIndex = 0
        '
        'fac2b
        '
        Me.fac2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2b.ForeColor = System.Drawing.Color.Red
        Me.fac2b.Location = New System.Drawing.Point(102, 2)
        Me.fac2b.Name = "fac2b"
        Me.fac2b.Size = New System.Drawing.Size(40, 50)
        Me.fac2b.TabIndex = 3924
        Me.fac2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1b
        '
        Me.fac1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1b.ForeColor = System.Drawing.Color.Blue
        Me.fac1b.Location = New System.Drawing.Point(2, 2)
        Me.fac1b.Name = "fac1b"
        Me.fac1b.Size = New System.Drawing.Size(40, 50)
        Me.fac1b.TabIndex = 3923
        Me.fac1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1b
        '
        Me.maal1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1b.ForeColor = System.Drawing.Color.Black
        Me.maal1b.Location = New System.Drawing.Point(42, 2)
        Me.maal1b.Name = "maal1b"
        Me.maal1b.Size = New System.Drawing.Size(60, 50)
        Me.maal1b.TabIndex = 3922
        Me.maal1b.Text = "x"
        Me.maal1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2a.Controls.Add(Me.fac2a)
        Me.Panel2a.Controls.Add(Me.fac1a)
        Me.Panel2a.Controls.Add(Me.stap3)
        Me.Panel2a.Controls.Add(Me.stap2)
        Me.Panel2a.Controls.Add(Me.stap1)
        Me.Panel2a.Controls.Add(Me.Panel2b1)
        Me.Panel2a.Location = New System.Drawing.Point(3, 308)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(872, 150)
        Me.Panel2a.TabIndex = 3944
        '
        'fac2a
        '
        Me.fac2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2a.ForeColor = System.Drawing.Color.Red
        Me.fac2a.Location = New System.Drawing.Point(626, 45)
        Me.fac2a.Name = "fac2a"
        Me.fac2a.Size = New System.Drawing.Size(30, 36)
        Me.fac2a.TabIndex = 3902
        Me.fac2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1a
        '
        Me.fac1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac1a.ForeColor = System.Drawing.Color.Blue
        Me.fac1a.Location = New System.Drawing.Point(626, 5)
        Me.fac1a.Name = "fac1a"
        Me.fac1a.Size = New System.Drawing.Size(30, 36)
        Me.fac1a.TabIndex = 3901
        Me.fac1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap3
        '
        Me.stap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(5, 86)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(620, 40)
        Me.stap3.TabIndex = 3900
        Me.stap3.Text = "Hoeveel gezichtjes  zie je in totaal ?"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(5, 45)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(620, 40)
        Me.stap2.TabIndex = 3899
        Me.stap2.Text = "Hoeveel gezichtjes  zie je in elke groep ?"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
