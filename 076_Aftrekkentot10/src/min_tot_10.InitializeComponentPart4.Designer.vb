Partial Class min_tot_10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_10))
        Me.lbIs1.TabIndex = 2113
        Me.lbIs1.Text = "="
        Me.lbIs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs1.Visible = False
        '
        'lbMin2
        '
        Me.lbMin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbMin2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMin2.ForeColor = System.Drawing.Color.Blue
        Me.lbMin2.Location = New System.Drawing.Point(310, -1)
        Me.lbMin2.Name = "lbMin2"
        Me.lbMin2.Size = New System.Drawing.Size(48, 48)
        Me.lbMin2.TabIndex = 2112
        Me.lbMin2.Text = "-"
        Me.lbMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbMin2.Visible = False
        '
        'lbIs2
        '
        Me.lbIs2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs2.ForeColor = System.Drawing.Color.Blue
        Me.lbIs2.Location = New System.Drawing.Point(536, 63)
        Me.lbIs2.Name = "lbIs2"
        Me.lbIs2.Size = New System.Drawing.Size(48, 48)
        Me.lbIs2.TabIndex = 2111
        Me.lbIs2.Text = "="
        Me.lbIs2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs2.Visible = False
        '
        'lbMin3
        '
        Me.lbMin3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbMin3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMin3.ForeColor = System.Drawing.Color.Blue
        Me.lbMin3.Location = New System.Drawing.Point(310, 55)
        Me.lbMin3.Name = "lbMin3"
        Me.lbMin3.Size = New System.Drawing.Size(48, 48)
        Me.lbMin3.TabIndex = 2110
        Me.lbMin3.Text = "-"
        Me.lbMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbMin3.Visible = False
        '
        'lbVerschil2
        '
        Me.lbVerschil2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbVerschil2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbVerschil2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVerschil2.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbVerschil2.Location = New System.Drawing.Point(662, 70)
        Me.lbVerschil2.Name = "lbVerschil2"
        Me.lbVerschil2.Size = New System.Drawing.Size(75, 48)
        Me.lbVerschil2.TabIndex = 2109
        Me.lbVerschil2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbVerschil2.Visible = False
        '
        'lbAftrektal2
        '
        Me.lbAftrektal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbAftrektal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbAftrektal2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAftrektal2.ForeColor = System.Drawing.Color.Red
        Me.lbAftrektal2.Location = New System.Drawing.Point(177, 70)
        Me.lbAftrektal2.Name = "lbAftrektal2"
        Me.lbAftrektal2.Size = New System.Drawing.Size(75, 48)
        Me.lbAftrektal2.TabIndex = 2108
        Me.lbAftrektal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbAftrektal2.Visible = False
        '
        'lbAftrekker2
        '
        Me.lbAftrekker2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbAftrekker2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbAftrekker2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAftrekker2.ForeColor = System.Drawing.Color.Black
        Me.lbAftrekker2.Location = New System.Drawing.Point(409, 70)
        Me.lbAftrekker2.Name = "lbAftrekker2"
        Me.lbAftrekker2.Size = New System.Drawing.Size(51, 48)
        Me.lbAftrekker2.TabIndex = 2107
        Me.lbAftrekker2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbAftrekker2.Visible = False
        '
        'lbVerschil1
        '
        Me.lbVerschil1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbVerschil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbVerschil1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVerschil1.ForeColor = System.Drawing.Color.Black
        Me.lbVerschil1.Location = New System.Drawing.Point(662, 10)
        Me.lbVerschil1.Name = "lbVerschil1"
        Me.lbVerschil1.Size = New System.Drawing.Size(75, 48)
        Me.lbVerschil1.TabIndex = 2106
        Me.lbVerschil1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbVerschil1.Visible = False
        '
        'lbAftrekker1
        '
        Me.lbAftrekker1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbAftrekker1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbAftrekker1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAftrekker1.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbAftrekker1.Location = New System.Drawing.Point(409, 10)
        Me.lbAftrekker1.Name = "lbAftrekker1"
        Me.lbAftrekker1.Size = New System.Drawing.Size(51, 48)
        Me.lbAftrekker1.TabIndex = 2105
        Me.lbAftrekker1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbAftrekker1.Visible = False
        '
        'lbAftrektal1
        '
        Me.lbAftrektal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbAftrektal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbAftrektal1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAftrektal1.ForeColor = System.Drawing.Color.Red
        Me.lbAftrektal1.Location = New System.Drawing.Point(177, 10)
        Me.lbAftrektal1.Name = "lbAftrektal1"
        Me.lbAftrektal1.Size = New System.Drawing.Size(75, 48)
        Me.lbAftrektal1.TabIndex = 2104
        Me.lbAftrektal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbAftrektal1.Visible = False
        '
        'lbPlus2
        '
        Me.lbPlus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbPlus2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus2.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus2.Location = New System.Drawing.Point(310, 6)
        Me.lbPlus2.Name = "lbPlus2"
        Me.lbPlus2.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus2.TabIndex = 1601
        Me.lbPlus2.Text = "+"
        Me.lbPlus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus2.Visible = False
        '
        'ook
        '
        Me.ook.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ook.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook.ForeColor = System.Drawing.Color.Red
        Me.ook.Location = New System.Drawing.Point(29, 67)
        Me.ook.Name = "ook"
        Me.ook.Size = New System.Drawing.Size(105, 48)
        Me.ook.TabIndex = 1600
        Me.ook.Text = "ook"
        Me.ook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ook.Visible = False
        '
        'lbPlus3
        '
        Me.lbPlus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbPlus3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus3.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus3.Location = New System.Drawing.Point(310, 61)
        Me.lbPlus3.Name = "lbPlus3"
        Me.lbPlus3.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus3.TabIndex = 1598
        Me.lbPlus3.Text = "+"
        Me.lbPlus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus3.Visible = False
        '
        'Panel05
        '
        Me.Panel05.BackColor = System.Drawing.Color.LightGreen
        Me.Panel05.Controls.Add(Me.Label3)
        Me.Panel05.Controls.Add(Me.Label2)
        Me.Panel05.Controls.Add(Me.spl3_2)
        Me.Panel05.Controls.Add(Me.spl5_5)
        Me.Panel05.Controls.Add(Me.spl2_6)
        Me.Panel05.Controls.Add(Me.spl2_5)
        Me.Panel05.Controls.Add(Me.spl7_3)
        Me.Panel05.Controls.Add(Me.spl2_4)
        Me.Panel05.Controls.Add(Me.gelijk2)
        Me.Panel05.Controls.Add(Me.gelijk1)
        Me.Panel05.Controls.Add(Me.oef)
        Me.Panel05.Controls.Add(Me.lbStap3)
        Me.Panel05.Controls.Add(Me.lbStap2)
        Me.Panel05.Controls.Add(Me.lbStap1)
        Me.Panel05.Controls.Add(Me.Panel4e)
        Me.Panel05.Controls.Add(Me.Panel4d)
        Me.Panel05.Controls.Add(Me.Panel4c)
        Me.Panel05.Controls.Add(Me.Panel4b)
        Me.Panel05.Controls.Add(Me.Panel4a)
        Me.Panel05.Location = New System.Drawing.Point(3, 3)
        Me.Panel05.Name = "Panel05"
        Me.Panel05.Size = New System.Drawing.Size(859, 522)
        Me.Panel05.TabIndex = 4356
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(290, 196)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(3, 72)
        Me.Label3.TabIndex = 2158
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(253, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 3)
        Me.Label2.TabIndex = 2157
        '
        'spl3_2
        '
        Me.spl3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl3_2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl3_2.Image = CType(resources.GetObject("spl3_2.Image"), System.Drawing.Image)
        Me.spl3_2.Location = New System.Drawing.Point(515, 150)
        Me.spl3_2.Name = "spl3_2"
        Me.spl3_2.Size = New System.Drawing.Size(280, 105)
        Me.spl3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl3_2.TabIndex = 2156
        Me.spl3_2.TabStop = False
        Me.spl3_2.Visible = False
        '
        'spl5_5
        '
        Me.spl5_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl5_5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl5_5.Image = CType(resources.GetObject("spl5_5.Image"), System.Drawing.Image)
        Me.spl5_5.Location = New System.Drawing.Point(515, 150)
        Me.spl5_5.Name = "spl5_5"
        Me.spl5_5.Size = New System.Drawing.Size(280, 105)
        Me.spl5_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl5_5.TabIndex = 2155
        Me.spl5_5.TabStop = False
        Me.spl5_5.Visible = False
        '
        'spl2_6
        '
        Me.spl2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl2_6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2_6.Image = CType(resources.GetObject("spl2_6.Image"), System.Drawing.Image)
        Me.spl2_6.Location = New System.Drawing.Point(515, 150)
        Me.spl2_6.Name = "spl2_6"
        Me.spl2_6.Size = New System.Drawing.Size(280, 105)
        Me.spl2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl2_6.TabIndex = 2154
        Me.spl2_6.TabStop = False
        Me.spl2_6.Visible = False
        '
        'spl2_5
        '
        Me.spl2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl2_5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2_5.Image = CType(resources.GetObject("spl2_5.Image"), System.Drawing.Image)
        Me.spl2_5.Location = New System.Drawing.Point(515, 150)
        Me.spl2_5.Name = "spl2_5"
        Me.spl2_5.Size = New System.Drawing.Size(280, 105)
        Me.spl2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl2_5.TabIndex = 2153
        Me.spl2_5.TabStop = False
        Me.spl2_5.Visible = False
        '
        'spl7_3
        '
        Me.spl7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl7_3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl7_3.Image = CType(resources.GetObject("spl7_3.Image"), System.Drawing.Image)
        Me.spl7_3.Location = New System.Drawing.Point(515, 150)
        Me.spl7_3.Name = "spl7_3"
        Me.spl7_3.Size = New System.Drawing.Size(280, 105)
        Me.spl7_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl7_3.TabIndex = 2152
        Me.spl7_3.TabStop = False
        Me.spl7_3.Visible = False
        '
        'spl2_4
        '
        Me.spl2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spl2_4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2_4.Image = CType(resources.GetObject("spl2_4.Image"), System.Drawing.Image)
        Me.spl2_4.Location = New System.Drawing.Point(515, 150)
        Me.spl2_4.Name = "spl2_4"
        Me.spl2_4.Size = New System.Drawing.Size(280, 105)
        Me.spl2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl2_4.TabIndex = 2151
        Me.spl2_4.TabStop = False
        Me.spl2_4.Visible = False
        '
        'gelijk2
        '
        Me.gelijk2.BackColor = System.Drawing.Color.Transparent
        Me.gelijk2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk2.ForeColor = System.Drawing.Color.Magenta
        Me.gelijk2.Location = New System.Drawing.Point(425, 416)
        Me.gelijk2.Name = "gelijk2"
        Me.gelijk2.Size = New System.Drawing.Size(48, 48)
        Me.gelijk2.TabIndex = 1632
        Me.gelijk2.Text = "="
        Me.gelijk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk1
        '
        Me.gelijk1.BackColor = System.Drawing.Color.Transparent
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.Magenta
        Me.gelijk1.Location = New System.Drawing.Point(425, 352)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 1631
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.SystemColors.Highlight
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(359, 80)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(150, 56)
        Me.oef.TabIndex = 1630
        Me.oef.Text = "10 - 4"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap3
        '
        Me.lbStap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap3.ForeColor = System.Drawing.Color.Blue
        Me.lbStap3.Location = New System.Drawing.Point(40, 420)
        Me.lbStap3.Name = "lbStap3"
        Me.lbStap3.Size = New System.Drawing.Size(120, 45)
        Me.lbStap3.TabIndex = 1629
        Me.lbStap3.Text = "en ook :"
        Me.lbStap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap2
        '
        Me.lbStap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap2.ForeColor = System.Drawing.Color.Blue
        Me.lbStap2.Location = New System.Drawing.Point(40, 330)
        Me.lbStap2.Name = "lbStap2"
        Me.lbStap2.Size = New System.Drawing.Size(120, 45)
        Me.lbStap2.TabIndex = 1628
        Me.lbStap2.Text = "en dus :"
        Me.lbStap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap1
        '
        Me.lbStap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap1.ForeColor = System.Drawing.Color.Blue
        Me.lbStap1.Location = New System.Drawing.Point(40, 150)
        Me.lbStap1.Name = "lbStap1"
        Me.lbStap1.Size = New System.Drawing.Size(120, 45)
        Me.lbStap1.TabIndex = 1627
        Me.lbStap1.Text = "ik weet :"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4e
        '
        Me.Panel4e.BackColor = System.Drawing.Color.Black
        Me.Panel4e.Controls.Add(Me.soom2)
        Me.Panel4e.Location = New System.Drawing.Point(557, 418)
        Me.Panel4e.Name = "Panel4e"
        Me.Panel4e.Size = New System.Drawing.Size(70, 50)
        Me.Panel4e.TabIndex = 7
        '
        'soom2
        '
        Me.soom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.soom2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soom2.ForeColor = System.Drawing.Color.Blue
        Me.soom2.Location = New System.Drawing.Point(1, 1)
        Me.soom2.Name = "soom2"
        Me.soom2.Size = New System.Drawing.Size(68, 48)
        Me.soom2.TabIndex = 1637
        Me.soom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4d
        '
        Me.Panel4d.BackColor = System.Drawing.Color.Black
        Me.Panel4d.Controls.Add(Me.soom1)
        Me.Panel4d.Location = New System.Drawing.Point(557, 327)
        Me.Panel4d.Name = "Panel4d"
        Me.Panel4d.Size = New System.Drawing.Size(70, 50)
        Me.Panel4d.TabIndex = 6
        '
        'soom1
        '
        Me.soom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.soom1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soom1.ForeColor = System.Drawing.Color.Black
        Me.soom1.Location = New System.Drawing.Point(1, 1)
        Me.soom1.Name = "soom1"
        Me.soom1.Size = New System.Drawing.Size(68, 48)
        Me.soom1.TabIndex = 1636
        Me.soom1.Text = "10"
        Me.soom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4c
        '
        Me.Panel4c.BackColor = System.Drawing.Color.Black
        Me.Panel4c.Controls.Add(Me.lMin2)
        Me.Panel4c.Controls.Add(Me.term3)
        Me.Panel4c.Controls.Add(Me.term4)
        Me.Panel4c.Location = New System.Drawing.Point(190, 418)
        Me.Panel4c.Name = "Panel4c"
        Me.Panel4c.Size = New System.Drawing.Size(155, 50)
        Me.Panel4c.TabIndex = 5
        '
        'lMin2
        '
        Me.lMin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lMin2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMin2.ForeColor = System.Drawing.Color.Magenta
        Me.lMin2.Location = New System.Drawing.Point(61, 1)
        Me.lMin2.Name = "lMin2"
        Me.lMin2.Size = New System.Drawing.Size(48, 48)
        Me.lMin2.TabIndex = 2147
        Me.lMin2.Text = "-"
        Me.lMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lMin2.Visible = False
        '
        'term3
        '
        Me.term3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term3.ForeColor = System.Drawing.Color.Red
        Me.term3.Location = New System.Drawing.Point(1, 1)
        Me.term3.Name = "term3"
        Me.term3.Size = New System.Drawing.Size(64, 48)
        Me.term3.TabIndex = 2145
        Me.term3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term3.Visible = False
        '
        'term4
        '
        Me.term4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term4.ForeColor = System.Drawing.Color.Black
        Me.term4.Location = New System.Drawing.Point(105, 1)
        Me.term4.Name = "term4"
        Me.term4.Size = New System.Drawing.Size(48, 48)
        Me.term4.TabIndex = 2146
        Me.term4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term4.Visible = False
        '
        'Panel4b
        '
        Me.Panel4b.BackColor = System.Drawing.Color.Black
        Me.Panel4b.Controls.Add(Me.lMin1)
        Me.Panel4b.Controls.Add(Me.lTerm2)
        Me.Panel4b.Controls.Add(Me.lTerm1)
        Me.Panel4b.Location = New System.Drawing.Point(190, 327)
        Me.Panel4b.Name = "Panel4b"
        Me.Panel4b.Size = New System.Drawing.Size(155, 50)
        Me.Panel4b.TabIndex = 4
        '
        'lMin1
        '
        Me.lMin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lMin1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMin1.ForeColor = System.Drawing.Color.Magenta
        Me.lMin1.Location = New System.Drawing.Point(61, 1)
        Me.lMin1.Name = "lMin1"
        Me.lMin1.Size = New System.Drawing.Size(48, 48)
        Me.lMin1.TabIndex = 2115
        Me.lMin1.Text = "-"
        Me.lMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lMin1.Visible = False
        '
        'lTerm2
        '
        Me.lTerm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTerm2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTerm2.ForeColor = System.Drawing.Color.Blue
        Me.lTerm2.Location = New System.Drawing.Point(106, 1)
        Me.lTerm2.Name = "lTerm2"
        Me.lTerm2.Size = New System.Drawing.Size(48, 48)
        Me.lTerm2.TabIndex = 2114
        Me.lTerm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lTerm2.Visible = False
        '
        'lTerm1
        '
        Me.lTerm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lTerm1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTerm1.ForeColor = System.Drawing.Color.Red
        Me.lTerm1.Location = New System.Drawing.Point(1, 1)
        Me.lTerm1.Name = "lTerm1"
        Me.lTerm1.Size = New System.Drawing.Size(64, 48)
        Me.lTerm1.TabIndex = 2113
        Me.lTerm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lTerm1.Visible = False
        '
        'Panel4a
        '
        Me.Panel4a.BackColor = System.Drawing.Color.Black
        Me.Panel4a.Controls.Add(Me.spl4)
        Me.Panel4a.Controls.Add(Me.spl2)
        Me.Panel4a.Controls.Add(Me.kop)
        Me.Panel4a.Controls.Add(Me.spl3)
        Me.Panel4a.Controls.Add(Me.spl1)
        Me.Panel4a.Location = New System.Drawing.Point(250, 150)
        Me.Panel4a.Name = "Panel4a"
        Me.Panel4a.Size = New System.Drawing.Size(87, 123)
        Me.Panel4a.TabIndex = 3
        '
        'spl4
        '
        Me.spl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl4.ForeColor = System.Drawing.Color.Red
        Me.spl4.Location = New System.Drawing.Point(43, 89)
        Me.spl4.Name = "spl4"
        Me.spl4.Size = New System.Drawing.Size(43, 33)
        Me.spl4.TabIndex = 1672
        Me.spl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl2
        '
        Me.spl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2.ForeColor = System.Drawing.Color.Blue
        Me.spl2.Location = New System.Drawing.Point(43, 45)
        Me.spl2.Name = "spl2"
        Me.spl2.Size = New System.Drawing.Size(43, 44)
        Me.spl2.TabIndex = 1671
        Me.spl2.Text = "4"
        Me.spl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kop
        '
        Me.kop.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kop.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kop.ForeColor = System.Drawing.Color.Magenta
        Me.kop.Location = New System.Drawing.Point(1, 1)
        Me.kop.Name = "kop"
        Me.kop.Size = New System.Drawing.Size(85, 45)
        Me.kop.TabIndex = 1670
        Me.kop.Text = "?"
        Me.kop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl3
        '
        Me.spl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl3.ForeColor = System.Drawing.Color.Blue
        Me.spl3.Location = New System.Drawing.Point(1, 89)
        Me.spl3.Name = "spl3"
        Me.spl3.Size = New System.Drawing.Size(42, 33)
        Me.spl3.TabIndex = 1669
        Me.spl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl1
        '
        Me.spl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl1.ForeColor = System.Drawing.Color.Red
        Me.spl1.Location = New System.Drawing.Point(1, 46)
        Me.spl1.Name = "spl1"
        Me.spl1.Size = New System.Drawing.Size(42, 44)
        Me.spl1.TabIndex = 1668
        Me.spl1.Text = "5"
        Me.spl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel06
        '
        Me.Panel06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel06.Controls.Add(Me.Label1)
        Me.Panel06.Controls.Add(Me.E23)
        Me.Panel06.Controls.Add(Me.E13)
        Me.Panel06.Controls.Add(Me.E16)
        Me.Panel06.Controls.Add(Me.Oef16)
        Me.Panel06.Controls.Add(Me.E40)
        Me.Panel06.Controls.Add(Me.Oef40)
        Me.Panel06.Controls.Add(Me.E39)
        Me.Panel06.Controls.Add(Me.Oef39)
        Me.Panel06.Controls.Add(Me.E38)
        Me.Panel06.Controls.Add(Me.Oef38)
        Me.Panel06.Controls.Add(Me.E37)
        Me.Panel06.Controls.Add(Me.Oef37)
        Me.Panel06.Controls.Add(Me.E36)
        Me.Panel06.Controls.Add(Me.Oef36)
        Me.Panel06.Controls.Add(Me.E30)
        Me.Panel06.Controls.Add(Me.Oef30)
        Me.Panel06.Controls.Add(Me.E29)
        Me.Panel06.Controls.Add(Me.Oef29)
        Me.Panel06.Controls.Add(Me.E28)
        Me.Panel06.Controls.Add(Me.Oef28)
        Me.Panel06.Controls.Add(Me.E27)
        Me.Panel06.Controls.Add(Me.Oef27)
        Me.Panel06.Controls.Add(Me.E26)
        Me.Panel06.Controls.Add(Me.Oef26)
        Me.Panel06.Controls.Add(Me.E20)
        Me.Panel06.Controls.Add(Me.Oef20)
        Me.Panel06.Controls.Add(Me.E19)
        Me.Panel06.Controls.Add(Me.Oef19)
        Me.Panel06.Controls.Add(Me.E18)
        Me.Panel06.Controls.Add(Me.Oef18)
        Me.Panel06.Controls.Add(Me.E17)
        Me.Panel06.Controls.Add(Me.Oef17)
        Me.Panel06.Controls.Add(Me.E10)
        Me.Panel06.Controls.Add(Me.Oef10)
        Me.Panel06.Controls.Add(Me.E9)
        Me.Panel06.Controls.Add(Me.Oef9)
        Me.Panel06.Controls.Add(Me.E8)
        Me.Panel06.Controls.Add(Me.Oef8)
        Me.Panel06.Controls.Add(Me.E7)
        Me.Panel06.Controls.Add(Me.Oef7)
        Me.Panel06.Controls.Add(Me.E6)
        Me.Panel06.Controls.Add(Me.Oef6)
        Me.Panel06.Controls.Add(Me.E14)
        Me.Panel06.Controls.Add(Me.Oef14)
        Me.Panel06.Controls.Add(Me.E35)
        Me.Panel06.Controls.Add(Me.Oef35)
        Me.Panel06.Controls.Add(Me.E34)
        Me.Panel06.Controls.Add(Me.Oef34)
        Me.Panel06.Controls.Add(Me.E33)
        Me.Panel06.Controls.Add(Me.Oef33)
        Me.Panel06.Controls.Add(Me.E32)
        Me.Panel06.Controls.Add(Me.Oef32)
        Me.Panel06.Controls.Add(Me.E31)
        Me.Panel06.Controls.Add(Me.Oef31)
        Me.Panel06.Controls.Add(Me.E25)
        Me.Panel06.Controls.Add(Me.Oef25)
        Me.Panel06.Controls.Add(Me.E24)
        Me.Panel06.Controls.Add(Me.Oef24)
        Me.Panel06.Controls.Add(Me.Oef23)
        Me.Panel06.Controls.Add(Me.E22)
        Me.Panel06.Controls.Add(Me.Oef22)
        Me.Panel06.Controls.Add(Me.E21)
        Me.Panel06.Controls.Add(Me.Oef21)
        Me.Panel06.Controls.Add(Me.E15)
        Me.Panel06.Controls.Add(Me.Oef15)
        Me.Panel06.Controls.Add(Me.Oef13)
        Me.Panel06.Controls.Add(Me.E12)
        Me.Panel06.Controls.Add(Me.Oef12)
        Me.Panel06.Controls.Add(Me.E11)
        Me.Panel06.Controls.Add(Me.Oef11)
        Me.Panel06.Controls.Add(Me.E5)
        Me.Panel06.Controls.Add(Me.Oef5)
        Me.Panel06.Controls.Add(Me.E4)
        Me.Panel06.Controls.Add(Me.Oef4)
        Me.Panel06.Controls.Add(Me.E3)
        Me.Panel06.Controls.Add(Me.Oef3)
        Me.Panel06.Controls.Add(Me.E2)
        Me.Panel06.Controls.Add(Me.Oef2)
        Me.Panel06.Controls.Add(Me.E1)
        Me.Panel06.Controls.Add(Me.Oef1)
        Me.Panel06.Controls.Add(Me.goed0)
        Me.Panel06.Controls.Add(Me.somy)
        Me.Panel06.Controls.Add(Me.somx)
        Me.Panel06.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel06.Location = New System.Drawing.Point(3, 3)
        Me.Panel06.Name = "Panel06"
        Me.Panel06.Size = New System.Drawing.Size(859, 522)
        Me.Panel06.TabIndex = 4355
        Me.Panel06.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(368, 460)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 50)
        Me.Label1.TabIndex = 2317
        Me.Label1.Text = "="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E23
        '
        Me.E23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E23.ForeColor = System.Drawing.Color.Blue
        Me.E23.Location = New System.Drawing.Point(583, 146)
        Me.E23.Name = "E23"
        Me.E23.Size = New System.Drawing.Size(40, 32)
        Me.E23.TabIndex = 2316
        Me.E23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E13
        '
        Me.E13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E13.ForeColor = System.Drawing.Color.Blue
        Me.E13.Location = New System.Drawing.Point(356, 146)
        Me.E13.Name = "E13"
        Me.E13.Size = New System.Drawing.Size(40, 32)
        Me.E13.TabIndex = 2315
        Me.E13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E16
        '
        Me.E16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E16.ForeColor = System.Drawing.Color.Blue
        Me.E16.Location = New System.Drawing.Point(356, 272)
        Me.E16.Name = "E16"
        Me.E16.Size = New System.Drawing.Size(40, 32)
        Me.E16.TabIndex = 2314
        Me.E16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef16
        '
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(235, 272)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 32)
        Me.Oef16.TabIndex = 2313
        Me.Oef16.Text = "10 - 5   ="
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E40
        '
        Me.E40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E40.ForeColor = System.Drawing.Color.Blue
        Me.E40.Location = New System.Drawing.Point(804, 419)
        Me.E40.Name = "E40"
        Me.E40.Size = New System.Drawing.Size(40, 32)
        Me.E40.TabIndex = 2312
        Me.E40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef40
        '
        Me.Oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef40.ForeColor = System.Drawing.Color.Black
        Me.Oef40.Location = New System.Drawing.Point(685, 419)
        Me.Oef40.Name = "Oef40"
        Me.Oef40.Size = New System.Drawing.Size(120, 32)
        Me.Oef40.TabIndex = 2311
        Me.Oef40.Text = "  3 - 2   ="
        Me.Oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E39
        '
        Me.E39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E39.ForeColor = System.Drawing.Color.Blue
        Me.E39.Location = New System.Drawing.Point(804, 383)
        Me.E39.Name = "E39"
        Me.E39.Size = New System.Drawing.Size(40, 32)
        Me.E39.TabIndex = 2310
        Me.E39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef39
        '
        Me.Oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef39.ForeColor = System.Drawing.Color.Black
        Me.Oef39.Location = New System.Drawing.Point(685, 383)
        Me.Oef39.Name = "Oef39"
        Me.Oef39.Size = New System.Drawing.Size(120, 32)
        Me.Oef39.TabIndex = 2309
        Me.Oef39.Text = "  5 - 1   ="
        Me.Oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E38
        '
        Me.E38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E38.ForeColor = System.Drawing.Color.Blue
        Me.E38.Location = New System.Drawing.Point(804, 346)
        Me.E38.Name = "E38"
        Me.E38.Size = New System.Drawing.Size(40, 32)
        Me.E38.TabIndex = 2308
        Me.E38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef38
        '
        Me.Oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef38.ForeColor = System.Drawing.Color.Black
        Me.Oef38.Location = New System.Drawing.Point(685, 346)
        Me.Oef38.Name = "Oef38"
        Me.Oef38.Size = New System.Drawing.Size(120, 32)
        Me.Oef38.TabIndex = 2307
        Me.Oef38.Text = "  7 - 7   ="
        Me.Oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E37
        '
        Me.E37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E37.ForeColor = System.Drawing.Color.Blue
        Me.E37.Location = New System.Drawing.Point(804, 309)
        Me.E37.Name = "E37"
        Me.E37.Size = New System.Drawing.Size(40, 32)
        Me.E37.TabIndex = 2306
        Me.E37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef37
        '
        Me.Oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef37.ForeColor = System.Drawing.Color.Black
        Me.Oef37.Location = New System.Drawing.Point(685, 309)
        Me.Oef37.Name = "Oef37"
        Me.Oef37.Size = New System.Drawing.Size(120, 32)
        Me.Oef37.TabIndex = 2305
        Me.Oef37.Text = "  9 - 8   ="
        Me.Oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E36
        '
        Me.E36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E36.ForeColor = System.Drawing.Color.Blue
        Me.E36.Location = New System.Drawing.Point(804, 272)
        Me.E36.Name = "E36"
        Me.E36.Size = New System.Drawing.Size(40, 32)
        Me.E36.TabIndex = 2304
        Me.E36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef36
        '
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(685, 272)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 32)
        Me.Oef36.TabIndex = 2303
        Me.Oef36.Text = "10 - 7   ="
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E30
        '
        Me.E30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E30.ForeColor = System.Drawing.Color.Blue
        Me.E30.Location = New System.Drawing.Point(583, 419)
        Me.E30.Name = "E30"
        Me.E30.Size = New System.Drawing.Size(40, 32)
        Me.E30.TabIndex = 2302
        Me.E30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef30
        '
        Me.Oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef30.ForeColor = System.Drawing.Color.Black
        Me.Oef30.Location = New System.Drawing.Point(464, 419)
        Me.Oef30.Name = "Oef30"
        Me.Oef30.Size = New System.Drawing.Size(120, 32)
        Me.Oef30.TabIndex = 2301
        Me.Oef30.Text = "  7 - 2   ="
        Me.Oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E29
        '
        Me.E29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E29.ForeColor = System.Drawing.Color.Blue
        Me.E29.Location = New System.Drawing.Point(583, 383)
        Me.E29.Name = "E29"
        Me.E29.Size = New System.Drawing.Size(40, 32)
        Me.E29.TabIndex = 2300
        Me.E29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef29
        '
        Me.Oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef29.ForeColor = System.Drawing.Color.Black
        Me.Oef29.Location = New System.Drawing.Point(464, 383)
        Me.Oef29.Name = "Oef29"
        Me.Oef29.Size = New System.Drawing.Size(120, 32)
        Me.Oef29.TabIndex = 2299
        Me.Oef29.Text = "  7 - 5   ="
        Me.Oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E28
        '
        Me.E28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E28.ForeColor = System.Drawing.Color.Blue
        Me.E28.Location = New System.Drawing.Point(583, 346)
        Me.E28.Name = "E28"
        Me.E28.Size = New System.Drawing.Size(40, 32)
        Me.E28.TabIndex = 2298
        Me.E28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef28
        '
        Me.Oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef28.ForeColor = System.Drawing.Color.Black
        Me.Oef28.Location = New System.Drawing.Point(464, 346)
        Me.Oef28.Name = "Oef28"
        Me.Oef28.Size = New System.Drawing.Size(120, 32)
        Me.Oef28.TabIndex = 2297
        Me.Oef28.Text = "  8 - 6   ="
        Me.Oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E27
        '
        Me.E27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E27.ForeColor = System.Drawing.Color.Blue
        Me.E27.Location = New System.Drawing.Point(583, 309)
        Me.E27.Name = "E27"
        Me.E27.Size = New System.Drawing.Size(40, 32)
        Me.E27.TabIndex = 2296
        Me.E27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef27
        '
        Me.Oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef27.ForeColor = System.Drawing.Color.Black
        Me.Oef27.Location = New System.Drawing.Point(464, 309)
        Me.Oef27.Name = "Oef27"
        Me.Oef27.Size = New System.Drawing.Size(120, 32)
        Me.Oef27.TabIndex = 2295
        Me.Oef27.Text = "  9 - 4   ="
        Me.Oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E26
        '
        Me.E26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E26.ForeColor = System.Drawing.Color.Blue
        Me.E26.Location = New System.Drawing.Point(583, 272)
        Me.E26.Name = "E26"
        Me.E26.Size = New System.Drawing.Size(40, 32)
        Me.E26.TabIndex = 2294
        Me.E26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef26
        '
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(464, 272)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 32)
        Me.Oef26.TabIndex = 2293
        Me.Oef26.Text = "10 - 3   ="
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E20
        '
        Me.E20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E20.ForeColor = System.Drawing.Color.Blue
        Me.E20.Location = New System.Drawing.Point(356, 419)
        Me.E20.Name = "E20"
        Me.E20.Size = New System.Drawing.Size(40, 32)
        Me.E20.TabIndex = 2292
        Me.E20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef20
        '
        Me.Oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef20.ForeColor = System.Drawing.Color.Black
        Me.Oef20.Location = New System.Drawing.Point(235, 419)
        Me.Oef20.Name = "Oef20"
        Me.Oef20.Size = New System.Drawing.Size(120, 32)
        Me.Oef20.TabIndex = 2291
        Me.Oef20.Text = "  6 - 3   ="
        Me.Oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E19
        '
        Me.E19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E19.ForeColor = System.Drawing.Color.Blue
        Me.E19.Location = New System.Drawing.Point(356, 383)
        Me.E19.Name = "E19"
        Me.E19.Size = New System.Drawing.Size(40, 32)
        Me.E19.TabIndex = 2290
        Me.E19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef19
        '
        Me.Oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef19.ForeColor = System.Drawing.Color.Black
        Me.Oef19.Location = New System.Drawing.Point(235, 383)
        Me.Oef19.Name = "Oef19"
        Me.Oef19.Size = New System.Drawing.Size(120, 32)
        Me.Oef19.TabIndex = 2289
        Me.Oef19.Text = "  7 - 4   ="
        Me.Oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E18
        '
        Me.E18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E18.ForeColor = System.Drawing.Color.Blue
        Me.E18.Location = New System.Drawing.Point(356, 346)
        Me.E18.Name = "E18"
        Me.E18.Size = New System.Drawing.Size(40, 32)
        Me.E18.TabIndex = 2288
        Me.E18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Oef18
        '
        Me.Oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef18.ForeColor = System.Drawing.Color.Black
        Me.Oef18.Location = New System.Drawing.Point(235, 346)
        Me.Oef18.Name = "Oef18"
        Me.Oef18.Size = New System.Drawing.Size(120, 32)
        Me.Oef18.TabIndex = 2287
        Me.Oef18.Text = "  9 - 7   ="
        Me.Oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E17
        '
        Me.E17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub
End Class
