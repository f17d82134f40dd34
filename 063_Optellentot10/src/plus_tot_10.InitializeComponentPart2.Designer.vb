Partial Class plus_tot_10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_10))
        Me.Panel0.Controls.Add(Me.Panel2)
        Me.Panel0.Controls.Add(Me.Panel1)
        Me.Panel0.Controls.Add(Me.Panel3)
        Me.Panel0.Controls.Add(Me.Panel5)
        Me.Panel0.Controls.Add(Me.Panel4)
        Me.Panel0.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel0.Location = New System.Drawing.Point(13, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(869, 532)
        Me.Panel0.TabIndex = 4348
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel2b)
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.Panel1a)
        Me.Panel2.Controls.Add(Me.clown1)
        Me.Panel2.Controls.Add(Me.clown2)
        Me.Panel2.Controls.Add(Me.clown3)
        Me.Panel2.Controls.Add(Me.clown4)
        Me.Panel2.Controls.Add(Me.clown5)
        Me.Panel2.Controls.Add(Me.lief6)
        Me.Panel2.Controls.Add(Me.lief1)
        Me.Panel2.Controls.Add(Me.lief2)
        Me.Panel2.Controls.Add(Me.lief3)
        Me.Panel2.Controls.Add(Me.lief4)
        Me.Panel2.Controls.Add(Me.lief5)
        Me.Panel2.Controls.Add(Me.gewoon6)
        Me.Panel2.Controls.Add(Me.gewoon1)
        Me.Panel2.Controls.Add(Me.gewoon2)
        Me.Panel2.Controls.Add(Me.gewoon3)
        Me.Panel2.Controls.Add(Me.gewoon4)
        Me.Panel2.Controls.Add(Me.gewoon5)
        Me.Panel2.Controls.Add(Me.droef6)
        Me.Panel2.Controls.Add(Me.gewoon7)
        Me.Panel2.Controls.Add(Me.droef1)
        Me.Panel2.Controls.Add(Me.droef2)
        Me.Panel2.Controls.Add(Me.droef3)
        Me.Panel2.Controls.Add(Me.droef4)
        Me.Panel2.Controls.Add(Me.droef5)
        Me.Panel2.Controls.Add(Me.droef7)
        Me.Panel2.Controls.Add(Me.gewoon8)
        Me.Panel2.Controls.Add(Me.blij1)
        Me.Panel2.Controls.Add(Me.blij2)
        Me.Panel2.Controls.Add(Me.blij3)
        Me.Panel2.Controls.Add(Me.blij4)
        Me.Panel2.Controls.Add(Me.blij5)
        Me.Panel2.Controls.Add(Me.blij6)
        Me.Panel2.Controls.Add(Me.blij7)
        Me.Panel2.Controls.Add(Me.droef8)
        Me.Panel2.Controls.Add(Me.gewoon9)
        Me.Panel2.Controls.Add(Me.gewoon10)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(863, 526)
        Me.Panel2.TabIndex = 4353
        Me.Panel2.Visible = False
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2b.Controls.Add(Me.droef11)
        Me.Panel2b.Controls.Add(Me.gewoon13)
        Me.Panel2b.Controls.Add(Me.lief9)
        Me.Panel2b.Controls.Add(Me.clown8)
        Me.Panel2b.Controls.Add(Me.samen)
        Me.Panel2b.Controls.Add(Me.blij10)
        Me.Panel2b.Controls.Add(Me.som)
        Me.Panel2b.Controls.Add(Me.gelijk)
        Me.Panel2b.Controls.Add(Me.get4)
        Me.Panel2b.Controls.Add(Me.plus)
        Me.Panel2b.Controls.Add(Me.get3)
        Me.Panel2b.Location = New System.Drawing.Point(0, 415)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(863, 110)
        Me.Panel2b.TabIndex = 1537
        Me.Panel2b.Visible = False
        '
        'droef11
        '
        Me.droef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.droef11.Image = CType(resources.GetObject("droef11.Image"), System.Drawing.Image)
        Me.droef11.Location = New System.Drawing.Point(740, 31)
        Me.droef11.Name = "droef11"
        Me.droef11.Size = New System.Drawing.Size(60, 60)
        Me.droef11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef11.TabIndex = 1809
        Me.droef11.TabStop = False
        Me.droef11.Visible = False
        '
        'gewoon13
        '
        Me.gewoon13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gewoon13.Image = CType(resources.GetObject("gewoon13.Image"), System.Drawing.Image)
        Me.gewoon13.Location = New System.Drawing.Point(740, 31)
        Me.gewoon13.Name = "gewoon13"
        Me.gewoon13.Size = New System.Drawing.Size(60, 60)
        Me.gewoon13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon13.TabIndex = 1808
        Me.gewoon13.TabStop = False
        Me.gewoon13.Visible = False
        '
        'lief9
        '
        Me.lief9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lief9.Image = CType(resources.GetObject("lief9.Image"), System.Drawing.Image)
        Me.lief9.Location = New System.Drawing.Point(740, 31)
        Me.lief9.Name = "lief9"
        Me.lief9.Size = New System.Drawing.Size(60, 60)
        Me.lief9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief9.TabIndex = 1807
        Me.lief9.TabStop = False
        Me.lief9.Visible = False
        '
        'clown8
        '
        Me.clown8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.clown8.Image = CType(resources.GetObject("clown8.Image"), System.Drawing.Image)
        Me.clown8.Location = New System.Drawing.Point(740, 31)
        Me.clown8.Name = "clown8"
        Me.clown8.Size = New System.Drawing.Size(60, 60)
        Me.clown8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown8.TabIndex = 1806
        Me.clown8.TabStop = False
        Me.clown8.Visible = False
        '
        'samen
        '
        Me.samen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.samen.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.samen.ForeColor = System.Drawing.Color.Blue
        Me.samen.Location = New System.Drawing.Point(26, 28)
        Me.samen.Name = "samen"
        Me.samen.Size = New System.Drawing.Size(250, 50)
        Me.samen.TabIndex = 1805
        Me.samen.Text = "sa-men zijn dat"
        Me.samen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'blij10
        '
        Me.blij10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.blij10.Image = CType(resources.GetObject("blij10.Image"), System.Drawing.Image)
        Me.blij10.Location = New System.Drawing.Point(740, 31)
        Me.blij10.Name = "blij10"
        Me.blij10.Size = New System.Drawing.Size(60, 60)
        Me.blij10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij10.TabIndex = 1804
        Me.blij10.TabStop = False
        Me.blij10.Visible = False
        '
        'som
        '
        Me.som.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som.ForeColor = System.Drawing.Color.Red
        Me.som.Location = New System.Drawing.Point(675, 31)
        Me.som.Name = "som"
        Me.som.Size = New System.Drawing.Size(60, 60)
        Me.som.TabIndex = 1803
        Me.som.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk
        '
        Me.gelijk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gelijk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.gelijk.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk.ForeColor = System.Drawing.Color.Black
        Me.gelijk.Location = New System.Drawing.Point(480, 31)
        Me.gelijk.Name = "gelijk"
        Me.gelijk.Size = New System.Drawing.Size(180, 60)
        Me.gelijk.TabIndex = 1802
        Me.gelijk.Text = "="
        Me.gelijk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'get4
        '
        Me.get4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get4.ForeColor = System.Drawing.Color.MediumOrchid
        Me.get4.Location = New System.Drawing.Point(402, 31)
        Me.get4.Name = "get4"
        Me.get4.Size = New System.Drawing.Size(60, 60)
        Me.get4.TabIndex = 1801
        Me.get4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus
        '
        Me.plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus.ForeColor = System.Drawing.Color.Black
        Me.plus.Location = New System.Drawing.Point(341, 31)
        Me.plus.Name = "plus"
        Me.plus.Size = New System.Drawing.Size(60, 60)
        Me.plus.TabIndex = 1800
        Me.plus.Text = "+"
        Me.plus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'get3
        '
        Me.get3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get3.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.get3.Location = New System.Drawing.Point(280, 31)
        Me.get3.Name = "get3"
        Me.get3.Size = New System.Drawing.Size(60, 60)
        Me.get3.TabIndex = 1799
        Me.get3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2a.Controls.Add(Me.meer)
        Me.Panel2a.Controls.Add(Me.droef10)
        Me.Panel2a.Controls.Add(Me.gewoon12)
        Me.Panel2a.Controls.Add(Me.lief8)
        Me.Panel2a.Controls.Add(Me.blij9)
        Me.Panel2a.Controls.Add(Me.clown7)
        Me.Panel2a.Controls.Add(Me.get2)
        Me.Panel2a.Controls.Add(Me.tel2)
        Me.Panel2a.Location = New System.Drawing.Point(0, 306)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(863, 110)
        Me.Panel2a.TabIndex = 1536
        Me.Panel2a.Visible = False
        '
        'meer
        '
        Me.meer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.meer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.meer.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meer.ForeColor = System.Drawing.Color.MediumOrchid
        Me.meer.Location = New System.Drawing.Point(320, 31)
        Me.meer.Name = "meer"
        Me.meer.Size = New System.Drawing.Size(100, 60)
        Me.meer.TabIndex = 1814
        Me.meer.Text = "meer"
        Me.meer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'droef10
        '
        Me.droef10.BackColor = System.Drawing.Color.MediumOrchid
        Me.droef10.Image = CType(resources.GetObject("droef10.Image"), System.Drawing.Image)
        Me.droef10.Location = New System.Drawing.Point(220, 31)
        Me.droef10.Name = "droef10"
        Me.droef10.Size = New System.Drawing.Size(60, 60)
        Me.droef10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef10.TabIndex = 1813
        Me.droef10.TabStop = False
        Me.droef10.Visible = False
        '
        'gewoon12
        '
        Me.gewoon12.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon12.Image = CType(resources.GetObject("gewoon12.Image"), System.Drawing.Image)
        Me.gewoon12.Location = New System.Drawing.Point(220, 31)
        Me.gewoon12.Name = "gewoon12"
        Me.gewoon12.Size = New System.Drawing.Size(60, 60)
        Me.gewoon12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon12.TabIndex = 1812
        Me.gewoon12.TabStop = False
        Me.gewoon12.Visible = False
        '
        'lief8
        '
        Me.lief8.BackColor = System.Drawing.Color.MediumOrchid
        Me.lief8.Image = CType(resources.GetObject("lief8.Image"), System.Drawing.Image)
        Me.lief8.Location = New System.Drawing.Point(220, 31)
        Me.lief8.Name = "lief8"
        Me.lief8.Size = New System.Drawing.Size(60, 60)
        Me.lief8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief8.TabIndex = 1811
        Me.lief8.TabStop = False
        Me.lief8.Visible = False
        '
        'blij9
        '
        Me.blij9.BackColor = System.Drawing.Color.MediumOrchid
        Me.blij9.Image = CType(resources.GetObject("blij9.Image"), System.Drawing.Image)
        Me.blij9.Location = New System.Drawing.Point(220, 31)
        Me.blij9.Name = "blij9"
        Me.blij9.Size = New System.Drawing.Size(60, 60)
        Me.blij9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij9.TabIndex = 1810
        Me.blij9.TabStop = False
        Me.blij9.Visible = False
        '
        'clown7
        '
        Me.clown7.BackColor = System.Drawing.Color.MediumOrchid
        Me.clown7.Image = CType(resources.GetObject("clown7.Image"), System.Drawing.Image)
        Me.clown7.Location = New System.Drawing.Point(220, 31)
        Me.clown7.Name = "clown7"
        Me.clown7.Size = New System.Drawing.Size(60, 60)
        Me.clown7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown7.TabIndex = 1809
        Me.clown7.TabStop = False
        Me.clown7.Visible = False
        '
        'get2
        '
        Me.get2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get2.ForeColor = System.Drawing.Color.MediumOrchid
        Me.get2.Location = New System.Drawing.Point(150, 31)
        Me.get2.Name = "get2"
        Me.get2.Size = New System.Drawing.Size(60, 60)
        Me.get2.TabIndex = 1808
        Me.get2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tel2
        '
        Me.tel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tel2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel2.ForeColor = System.Drawing.Color.Blue
        Me.tel2.Location = New System.Drawing.Point(26, 31)
        Me.tel2.Name = "tel2"
        Me.tel2.Size = New System.Drawing.Size(108, 60)
        Me.tel2.TabIndex = 1807
        Me.tel2.Text = "ik  zie"
        Me.tel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1a.Controls.Add(Me.clown6)
        Me.Panel1a.Controls.Add(Me.blij8)
        Me.Panel1a.Controls.Add(Me.lief7)
        Me.Panel1a.Controls.Add(Me.gewoon11)
        Me.Panel1a.Controls.Add(Me.tel1)
        Me.Panel1a.Controls.Add(Me.droef9)
        Me.Panel1a.Controls.Add(Me.get1)
        Me.Panel1a.Location = New System.Drawing.Point(0, 201)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(863, 110)
        Me.Panel1a.TabIndex = 1535
        '
        'clown6
        '
        Me.clown6.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.clown6.Image = CType(resources.GetObject("clown6.Image"), System.Drawing.Image)
        Me.clown6.Location = New System.Drawing.Point(220, 31)
        Me.clown6.Name = "clown6"
        Me.clown6.Size = New System.Drawing.Size(60, 60)
        Me.clown6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown6.TabIndex = 1810
        Me.clown6.TabStop = False
        Me.clown6.Visible = False
        '
        'blij8
        '
        Me.blij8.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.blij8.Image = CType(resources.GetObject("blij8.Image"), System.Drawing.Image)
        Me.blij8.Location = New System.Drawing.Point(220, 31)
        Me.blij8.Name = "blij8"
        Me.blij8.Size = New System.Drawing.Size(60, 60)
        Me.blij8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij8.TabIndex = 1809
        Me.blij8.TabStop = False
        Me.blij8.Visible = False
        '
        'lief7
        '
        Me.lief7.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.lief7.Image = CType(resources.GetObject("lief7.Image"), System.Drawing.Image)
        Me.lief7.Location = New System.Drawing.Point(220, 31)
        Me.lief7.Name = "lief7"
        Me.lief7.Size = New System.Drawing.Size(60, 60)
        Me.lief7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief7.TabIndex = 1808
        Me.lief7.TabStop = False
        Me.lief7.Visible = False
        '
        'gewoon11
        '
        Me.gewoon11.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.gewoon11.Image = CType(resources.GetObject("gewoon11.Image"), System.Drawing.Image)
        Me.gewoon11.Location = New System.Drawing.Point(220, 31)
        Me.gewoon11.Name = "gewoon11"
        Me.gewoon11.Size = New System.Drawing.Size(60, 60)
        Me.gewoon11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon11.TabIndex = 1807
        Me.gewoon11.TabStop = False
        Me.gewoon11.Visible = False
        '
        'tel1
        '
        Me.tel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tel1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tel1.ForeColor = System.Drawing.Color.Blue
        Me.tel1.Location = New System.Drawing.Point(26, 31)
        Me.tel1.Name = "tel1"
        Me.tel1.Size = New System.Drawing.Size(108, 60)
        Me.tel1.TabIndex = 1806
        Me.tel1.Text = "ik  zie"
        Me.tel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'droef9
        '
        Me.droef9.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef9.Image = CType(resources.GetObject("droef9.Image"), System.Drawing.Image)
        Me.droef9.Location = New System.Drawing.Point(220, 31)
        Me.droef9.Name = "droef9"
        Me.droef9.Size = New System.Drawing.Size(60, 60)
        Me.droef9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef9.TabIndex = 1787
        Me.droef9.TabStop = False
        Me.droef9.Visible = False
        '
        'get1
        '
        Me.get1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get1.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.get1.Location = New System.Drawing.Point(150, 31)
        Me.get1.Name = "get1"
        Me.get1.Size = New System.Drawing.Size(60, 60)
        Me.get1.TabIndex = 1786
        Me.get1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.get1.Visible = False
        '
        'clown1
        '
        Me.clown1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.clown1.Image = CType(resources.GetObject("clown1.Image"), System.Drawing.Image)
        Me.clown1.Location = New System.Drawing.Point(40, 116)
        Me.clown1.Name = "clown1"
        Me.clown1.Size = New System.Drawing.Size(60, 60)
        Me.clown1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown1.TabIndex = 1534
        Me.clown1.TabStop = False
        Me.clown1.Visible = False
        '
        'clown2
        '
        Me.clown2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.clown2.Image = CType(resources.GetObject("clown2.Image"), System.Drawing.Image)
        Me.clown2.Location = New System.Drawing.Point(106, 116)
        Me.clown2.Name = "clown2"
        Me.clown2.Size = New System.Drawing.Size(60, 60)
        Me.clown2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown2.TabIndex = 1533
        Me.clown2.TabStop = False
        Me.clown2.Visible = False
        '
        'clown3
        '
        Me.clown3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.clown3.Image = CType(resources.GetObject("clown3.Image"), System.Drawing.Image)
        Me.clown3.Location = New System.Drawing.Point(172, 116)
        Me.clown3.Name = "clown3"
        Me.clown3.Size = New System.Drawing.Size(60, 60)
        Me.clown3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown3.TabIndex = 1532
        Me.clown3.TabStop = False
        Me.clown3.Visible = False
        '
        'clown4
        '
        Me.clown4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.clown4.Image = CType(resources.GetObject("clown4.Image"), System.Drawing.Image)
        Me.clown4.Location = New System.Drawing.Point(238, 116)
        Me.clown4.Name = "clown4"
        Me.clown4.Size = New System.Drawing.Size(60, 60)
        Me.clown4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown4.TabIndex = 1531
        Me.clown4.TabStop = False
        Me.clown4.Visible = False
        '
        'clown5
        '
        Me.clown5.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.clown5.Image = CType(resources.GetObject("clown5.Image"), System.Drawing.Image)
        Me.clown5.Location = New System.Drawing.Point(304, 116)
        Me.clown5.Name = "clown5"
        Me.clown5.Size = New System.Drawing.Size(60, 60)
        Me.clown5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clown5.TabIndex = 1530
        Me.clown5.TabStop = False
        Me.clown5.Visible = False
        '
        'lief6
        '
        Me.lief6.BackColor = System.Drawing.Color.MediumOrchid
        Me.lief6.Image = CType(resources.GetObject("lief6.Image"), System.Drawing.Image)
        Me.lief6.Location = New System.Drawing.Point(488, 116)
        Me.lief6.Name = "lief6"
        Me.lief6.Size = New System.Drawing.Size(60, 60)
        Me.lief6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief6.TabIndex = 1529
        Me.lief6.TabStop = False
        Me.lief6.Visible = False
        '
        'lief1
        '
        Me.lief1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.lief1.Image = CType(resources.GetObject("lief1.Image"), System.Drawing.Image)
        Me.lief1.Location = New System.Drawing.Point(40, 116)
        Me.lief1.Name = "lief1"
        Me.lief1.Size = New System.Drawing.Size(60, 60)
        Me.lief1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief1.TabIndex = 1528
        Me.lief1.TabStop = False
        Me.lief1.Visible = False
        '
        'lief2
        '
        Me.lief2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.lief2.Image = CType(resources.GetObject("lief2.Image"), System.Drawing.Image)
        Me.lief2.Location = New System.Drawing.Point(106, 116)
        Me.lief2.Name = "lief2"
        Me.lief2.Size = New System.Drawing.Size(60, 60)
        Me.lief2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief2.TabIndex = 1527
        Me.lief2.TabStop = False
        Me.lief2.Visible = False
        '
        'lief3
        '
        Me.lief3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.lief3.Image = CType(resources.GetObject("lief3.Image"), System.Drawing.Image)
        Me.lief3.Location = New System.Drawing.Point(172, 116)
        Me.lief3.Name = "lief3"
        Me.lief3.Size = New System.Drawing.Size(60, 60)
        Me.lief3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief3.TabIndex = 1526
        Me.lief3.TabStop = False
        Me.lief3.Visible = False
        '
        'lief4
        '
        Me.lief4.BackColor = System.Drawing.Color.MediumOrchid
        Me.lief4.Image = CType(resources.GetObject("lief4.Image"), System.Drawing.Image)
        Me.lief4.Location = New System.Drawing.Point(238, 116)
        Me.lief4.Name = "lief4"
        Me.lief4.Size = New System.Drawing.Size(60, 60)
        Me.lief4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief4.TabIndex = 1525
        Me.lief4.TabStop = False
        Me.lief4.Visible = False
        '
        'lief5
        '
        Me.lief5.BackColor = System.Drawing.Color.MediumOrchid
        Me.lief5.Image = CType(resources.GetObject("lief5.Image"), System.Drawing.Image)
        Me.lief5.Location = New System.Drawing.Point(304, 116)
        Me.lief5.Name = "lief5"
        Me.lief5.Size = New System.Drawing.Size(60, 60)
        Me.lief5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief5.TabIndex = 1524
        Me.lief5.TabStop = False
        Me.lief5.Visible = False
        '
        'gewoon6
        '
        Me.gewoon6.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon6.Image = CType(resources.GetObject("gewoon6.Image"), System.Drawing.Image)
        Me.gewoon6.Location = New System.Drawing.Point(488, 116)
        Me.gewoon6.Name = "gewoon6"
        Me.gewoon6.Size = New System.Drawing.Size(60, 60)
        Me.gewoon6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon6.TabIndex = 1523
        Me.gewoon6.TabStop = False
        Me.gewoon6.Visible = False
        '
        'gewoon1
        '
        Me.gewoon1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.gewoon1.Image = CType(resources.GetObject("gewoon1.Image"), System.Drawing.Image)
        Me.gewoon1.Location = New System.Drawing.Point(41, 116)
        Me.gewoon1.Name = "gewoon1"
        Me.gewoon1.Size = New System.Drawing.Size(60, 60)
        Me.gewoon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon1.TabIndex = 1522
        Me.gewoon1.TabStop = False
        Me.gewoon1.Visible = False
        '
        'gewoon2
        '
        Me.gewoon2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.gewoon2.Image = CType(resources.GetObject("gewoon2.Image"), System.Drawing.Image)
        Me.gewoon2.Location = New System.Drawing.Point(106, 116)
        Me.gewoon2.Name = "gewoon2"
        Me.gewoon2.Size = New System.Drawing.Size(60, 60)
        Me.gewoon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon2.TabIndex = 1521
        Me.gewoon2.TabStop = False
        Me.gewoon2.Visible = False
        '
        'gewoon3
        '
        Me.gewoon3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.gewoon3.Image = CType(resources.GetObject("gewoon3.Image"), System.Drawing.Image)
        Me.gewoon3.Location = New System.Drawing.Point(172, 116)
        Me.gewoon3.Name = "gewoon3"
        Me.gewoon3.Size = New System.Drawing.Size(60, 60)
        Me.gewoon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon3.TabIndex = 1520
        Me.gewoon3.TabStop = False
        Me.gewoon3.Visible = False
        '
        'gewoon4
        '
        Me.gewoon4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.gewoon4.Image = CType(resources.GetObject("gewoon4.Image"), System.Drawing.Image)
        Me.gewoon4.Location = New System.Drawing.Point(238, 116)
        Me.gewoon4.Name = "gewoon4"
        Me.gewoon4.Size = New System.Drawing.Size(60, 60)
        Me.gewoon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon4.TabIndex = 1519
        Me.gewoon4.TabStop = False
        Me.gewoon4.Visible = False
        '
        'gewoon5
        '
        Me.gewoon5.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon5.Image = CType(resources.GetObject("gewoon5.Image"), System.Drawing.Image)
        Me.gewoon5.Location = New System.Drawing.Point(304, 116)
        Me.gewoon5.Name = "gewoon5"
        Me.gewoon5.Size = New System.Drawing.Size(60, 60)
        Me.gewoon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon5.TabIndex = 1518
        Me.gewoon5.TabStop = False
        Me.gewoon5.Visible = False
        '
        'droef6
        '
        Me.droef6.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef6.Image = CType(resources.GetObject("droef6.Image"), System.Drawing.Image)
        Me.droef6.Location = New System.Drawing.Point(488, 116)
        Me.droef6.Name = "droef6"
        Me.droef6.Size = New System.Drawing.Size(60, 60)
        Me.droef6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef6.TabIndex = 1517
        Me.droef6.TabStop = False
        Me.droef6.Visible = False
        '
        'gewoon7
        '
        Me.gewoon7.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon7.Image = CType(resources.GetObject("gewoon7.Image"), System.Drawing.Image)
        Me.gewoon7.Location = New System.Drawing.Point(555, 116)
        Me.gewoon7.Name = "gewoon7"
        Me.gewoon7.Size = New System.Drawing.Size(60, 60)
        Me.gewoon7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon7.TabIndex = 1516
        Me.gewoon7.TabStop = False
        Me.gewoon7.Visible = False
        '
        'droef1
        '
        Me.droef1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef1.Image = CType(resources.GetObject("droef1.Image"), System.Drawing.Image)
        Me.droef1.Location = New System.Drawing.Point(40, 116)
        Me.droef1.Name = "droef1"
        Me.droef1.Size = New System.Drawing.Size(60, 60)
        Me.droef1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef1.TabIndex = 1515
        Me.droef1.TabStop = False
        Me.droef1.Visible = False
        '
        'droef2
        '
        Me.droef2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef2.Image = CType(resources.GetObject("droef2.Image"), System.Drawing.Image)
        Me.droef2.Location = New System.Drawing.Point(106, 116)
        Me.droef2.Name = "droef2"
        Me.droef2.Size = New System.Drawing.Size(60, 60)
        Me.droef2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef2.TabIndex = 1514
        Me.droef2.TabStop = False
        Me.droef2.Visible = False
        '
        'droef3
        '
        Me.droef3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef3.Image = CType(resources.GetObject("droef3.Image"), System.Drawing.Image)
        Me.droef3.Location = New System.Drawing.Point(172, 116)
        Me.droef3.Name = "droef3"
        Me.droef3.Size = New System.Drawing.Size(60, 60)
        Me.droef3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef3.TabIndex = 1513
        Me.droef3.TabStop = False
        Me.droef3.Visible = False
        '
        'droef4
        '
        Me.droef4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef4.Image = CType(resources.GetObject("droef4.Image"), System.Drawing.Image)
        Me.droef4.Location = New System.Drawing.Point(238, 116)
        Me.droef4.Name = "droef4"
        Me.droef4.Size = New System.Drawing.Size(60, 60)
        Me.droef4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef4.TabIndex = 1512
        Me.droef4.TabStop = False
        Me.droef4.Visible = False
        '
        'droef5
        '
        Me.droef5.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.droef5.Image = CType(resources.GetObject("droef5.Image"), System.Drawing.Image)
        Me.droef5.Location = New System.Drawing.Point(304, 116)
        Me.droef5.Name = "droef5"
        Me.droef5.Size = New System.Drawing.Size(60, 60)
        Me.droef5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef5.TabIndex = 1511
        Me.droef5.TabStop = False
        Me.droef5.Visible = False
        '
        'droef7
        '
        Me.droef7.BackColor = System.Drawing.Color.MediumOrchid
        Me.droef7.Image = CType(resources.GetObject("droef7.Image"), System.Drawing.Image)
        Me.droef7.Location = New System.Drawing.Point(555, 116)
        Me.droef7.Name = "droef7"
        Me.droef7.Size = New System.Drawing.Size(60, 60)
        Me.droef7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef7.TabIndex = 1510
        Me.droef7.TabStop = False
        Me.droef7.Visible = False
        '
        'gewoon8
        '
        Me.gewoon8.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon8.Image = CType(resources.GetObject("gewoon8.Image"), System.Drawing.Image)
        Me.gewoon8.Location = New System.Drawing.Point(622, 116)
        Me.gewoon8.Name = "gewoon8"
        Me.gewoon8.Size = New System.Drawing.Size(60, 60)
        Me.gewoon8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon8.TabIndex = 1509
        Me.gewoon8.TabStop = False
        Me.gewoon8.Visible = False
        '
        'blij1
        '
        Me.blij1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.blij1.Image = CType(resources.GetObject("blij1.Image"), System.Drawing.Image)
        Me.blij1.Location = New System.Drawing.Point(40, 116)
        Me.blij1.Name = "blij1"
        Me.blij1.Size = New System.Drawing.Size(60, 60)
        Me.blij1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij1.TabIndex = 1508
        Me.blij1.TabStop = False
        Me.blij1.Visible = False
        '
        'blij2
        '
        Me.blij2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.blij2.Image = CType(resources.GetObject("blij2.Image"), System.Drawing.Image)
        Me.blij2.Location = New System.Drawing.Point(106, 116)
        Me.blij2.Name = "blij2"
        Me.blij2.Size = New System.Drawing.Size(60, 60)
        Me.blij2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij2.TabIndex = 1507
        Me.blij2.TabStop = False
        Me.blij2.Visible = False
        '
        'blij3
        '
        Me.blij3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.blij3.Image = CType(resources.GetObject("blij3.Image"), System.Drawing.Image)
        Me.blij3.Location = New System.Drawing.Point(172, 116)
        Me.blij3.Name = "blij3"
        Me.blij3.Size = New System.Drawing.Size(60, 60)
        Me.blij3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij3.TabIndex = 1506
        Me.blij3.TabStop = False
        Me.blij3.Visible = False
        '
        'blij4
        '
        Me.blij4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.blij4.Image = CType(resources.GetObject("blij4.Image"), System.Drawing.Image)
        Me.blij4.Location = New System.Drawing.Point(238, 116)
        Me.blij4.Name = "blij4"
        Me.blij4.Size = New System.Drawing.Size(60, 60)
        Me.blij4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij4.TabIndex = 1505
        Me.blij4.TabStop = False
        Me.blij4.Visible = False
        '
        'blij5
        '
        Me.blij5.BackColor = System.Drawing.Color.MediumOrchid
        Me.blij5.Image = CType(resources.GetObject("blij5.Image"), System.Drawing.Image)
        Me.blij5.Location = New System.Drawing.Point(304, 116)
        Me.blij5.Name = "blij5"
        Me.blij5.Size = New System.Drawing.Size(60, 60)
        Me.blij5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij5.TabIndex = 1504
        Me.blij5.TabStop = False
        Me.blij5.Visible = False
        '
        'blij6
        '
        Me.blij6.BackColor = System.Drawing.Color.MediumOrchid
        Me.blij6.Image = CType(resources.GetObject("blij6.Image"), System.Drawing.Image)
        Me.blij6.Location = New System.Drawing.Point(488, 116)
        Me.blij6.Name = "blij6"
        Me.blij6.Size = New System.Drawing.Size(60, 60)
        Me.blij6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij6.TabIndex = 1503
        Me.blij6.TabStop = False
        Me.blij6.Visible = False
        '
        'blij7
        '
        Me.blij7.BackColor = System.Drawing.Color.MediumOrchid
        Me.blij7.Image = CType(resources.GetObject("blij7.Image"), System.Drawing.Image)
        Me.blij7.Location = New System.Drawing.Point(555, 116)
        Me.blij7.Name = "blij7"
        Me.blij7.Size = New System.Drawing.Size(60, 60)
        Me.blij7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij7.TabIndex = 1502
        Me.blij7.TabStop = False
        Me.blij7.Visible = False
        '
        'droef8
        '
        Me.droef8.BackColor = System.Drawing.Color.MediumOrchid
        Me.droef8.Image = CType(resources.GetObject("droef8.Image"), System.Drawing.Image)
        Me.droef8.Location = New System.Drawing.Point(622, 116)
        Me.droef8.Name = "droef8"
        Me.droef8.Size = New System.Drawing.Size(60, 60)
        Me.droef8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.droef8.TabIndex = 1501
        Me.droef8.TabStop = False
        Me.droef8.Visible = False
        '
        'gewoon9
        '
        Me.gewoon9.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon9.Image = CType(resources.GetObject("gewoon9.Image"), System.Drawing.Image)
        Me.gewoon9.Location = New System.Drawing.Point(689, 116)
        Me.gewoon9.Name = "gewoon9"
        Me.gewoon9.Size = New System.Drawing.Size(60, 60)
        Me.gewoon9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon9.TabIndex = 1500
        Me.gewoon9.TabStop = False
        Me.gewoon9.Visible = False
        '
        'gewoon10
        '
        Me.gewoon10.BackColor = System.Drawing.Color.MediumOrchid
        Me.gewoon10.Image = CType(resources.GetObject("gewoon10.Image"), System.Drawing.Image)
        Me.gewoon10.Location = New System.Drawing.Point(755, 116)
        Me.gewoon10.Name = "gewoon10"
        Me.gewoon10.Size = New System.Drawing.Size(60, 60)
        Me.gewoon10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gewoon10.TabIndex = 1499
        Me.gewoon10.TabStop = False
        Me.gewoon10.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.is2)
        Me.Panel1.Controls.Add(Me.is1)
        Me.Panel1.Controls.Add(Me.r8)
        Me.Panel1.Controls.Add(Me.r7)
        Me.Panel1.Controls.Add(Me.rechts)
        Me.Panel1.Controls.Add(Me.links)
        Me.Panel1.Controls.Add(Me.som2b)
        Me.Panel1.Controls.Add(Me.som1b)
        Me.Panel1.Controls.Add(Me.termen2a)
        Me.Panel1.Controls.Add(Me.picclown2)
        Me.Panel1.Controls.Add(Me.picclown1)
        Me.Panel1.Controls.Add(Me.picmeisje1)
        Me.Panel1.Controls.Add(Me.picmeisje2)
        Me.Panel1.Controls.Add(Me.picclown3)
        Me.Panel1.Controls.Add(Me.picclown6)
        Me.Panel1.Controls.Add(Me.picclown7)
        Me.Panel1.Controls.Add(Me.pichaan1)
        Me.Panel1.Controls.Add(Me.pichaan2)
        Me.Panel1.Controls.Add(Me.picmeisje3)
        Me.Panel1.Controls.Add(Me.picmeisje4)
        Me.Panel1.Controls.Add(Me.picmeisje5)
        Me.Panel1.Controls.Add(Me.picclown4)
        Me.Panel1.Controls.Add(Me.picclown8)
        Me.Panel1.Controls.Add(Me.piceend1)
        Me.Panel1.Controls.Add(Me.piceend2)
        Me.Panel1.Controls.Add(Me.pichaan3)
        Me.Panel1.Controls.Add(Me.pichaan4)
        Me.Panel1.Controls.Add(Me.pichaan5)
        Me.Panel1.Controls.Add(Me.pichaan6)
        Me.Panel1.Controls.Add(Me.pichaan7)
        Me.Panel1.Controls.Add(Me.picclown5)
        Me.Panel1.Controls.Add(Me.pickat1)
        Me.Panel1.Controls.Add(Me.pickat2)
        Me.Panel1.Controls.Add(Me.piceend3)
        Me.Panel1.Controls.Add(Me.piceend4)
        Me.Panel1.Controls.Add(Me.piceend5)
        Me.Panel1.Controls.Add(Me.piceend6)
        Me.Panel1.Controls.Add(Me.piceend8)
        Me.Panel1.Controls.Add(Me.piceend9)
        Me.Panel1.Controls.Add(Me.piceend10)
        Me.Panel1.Controls.Add(Me.pichaan8)
        Me.Panel1.Controls.Add(Me.pichaan9)
        Me.Panel1.Controls.Add(Me.picuil1)
        Me.Panel1.Controls.Add(Me.picuil2)
        Me.Panel1.Controls.Add(Me.picuil3)
        Me.Panel1.Controls.Add(Me.picuil4)
        Me.Panel1.Controls.Add(Me.picuil5)
        Me.Panel1.Controls.Add(Me.picuil6)
        Me.Panel1.Controls.Add(Me.picuil7)
        Me.Panel1.Controls.Add(Me.picuil8)
        Me.Panel1.Controls.Add(Me.pickat3)
        Me.Panel1.Controls.Add(Me.pickat4)
        Me.Panel1.Controls.Add(Me.pickat5)
        Me.Panel1.Controls.Add(Me.pickat6)
        Me.Panel1.Controls.Add(Me.piceend7)
        Me.Panel1.Controls.Add(Me.r6)
        Me.Panel1.Controls.Add(Me.r5)
        Me.Panel1.Controls.Add(Me.p5)
        Me.Panel1.Controls.Add(Me.b5)
        Me.Panel1.Controls.Add(Me.p3)
        Me.Panel1.Controls.Add(Me.p1)
        Me.Panel1.Controls.Add(Me.p4)
        Me.Panel1.Controls.Add(Me.b3)
        Me.Panel1.Controls.Add(Me.b1)
        Me.Panel1.Controls.Add(Me.p2)
        Me.Panel1.Controls.Add(Me.b2)
        Me.Panel1.Controls.Add(Me.b4)
        Me.Panel1.Controls.Add(Me.r3)
        Me.Panel1.Controls.Add(Me.r4)
        Me.Panel1.Controls.Add(Me.r2)
        Me.Panel1.Controls.Add(Me.r1)
        Me.Panel1.Controls.Add(Me.termen1a)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(863, 526)
        Me.Panel1.TabIndex = 4352
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Black
        Me.is2.Location = New System.Drawing.Point(415, 440)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(163, 60)
        Me.is2.TabIndex = 1453
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is2.Visible = False
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Black
        Me.is1.Location = New System.Drawing.Point(415, 350)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(163, 60)
        Me.is1.TabIndex = 1452
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.Visible = False
        '
        'r8
        '
        Me.r8.BackColor = System.Drawing.Color.Red
        Me.r8.ForeColor = System.Drawing.Color.Black
        Me.r8.Location = New System.Drawing.Point(624, 407)
        Me.r8.Name = "r8"
        Me.r8.Size = New System.Drawing.Size(5, 35)
        Me.r8.TabIndex = 1451
        Me.r8.Visible = False
        '
        'r7
        '
        Me.r7.BackColor = System.Drawing.Color.Red
        Me.r7.ForeColor = System.Drawing.Color.Black
        Me.r7.Location = New System.Drawing.Point(282, 409)
        Me.r7.Name = "r7"
        Me.r7.Size = New System.Drawing.Size(5, 35)
        Me.r7.TabIndex = 1450
        Me.r7.Visible = False
        '
        'rechts
        '
        Me.rechts.BackColor = System.Drawing.Color.Fuchsia
        Me.rechts.Controls.Add(Me.hokpget)
        Me.rechts.Location = New System.Drawing.Point(767, 156)
        Me.rechts.Name = "rechts"
        Me.rechts.Size = New System.Drawing.Size(80, 60)
        Me.rechts.TabIndex = 1449
        Me.rechts.Visible = False
        '
        'hokpget
        '
        Me.hokpget.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokpget.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokpget.ForeColor = System.Drawing.Color.Magenta
        Me.hokpget.Location = New System.Drawing.Point(4, 4)
        Me.hokpget.Name = "hokpget"
        Me.hokpget.Size = New System.Drawing.Size(72, 52)
        Me.hokpget.TabIndex = 726
        Me.hokpget.Text = "10"
        Me.hokpget.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'links
        '
        Me.links.BackColor = System.Drawing.Color.Blue
        Me.links.Controls.Add(Me.hokbget)
        Me.links.Location = New System.Drawing.Point(16, 165)
        Me.links.Name = "links"
        Me.links.Size = New System.Drawing.Size(80, 60)
        Me.links.TabIndex = 1448
        Me.links.Visible = False
        '
        'hokbget
        '
        Me.hokbget.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokbget.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokbget.ForeColor = System.Drawing.Color.Blue
        Me.hokbget.Location = New System.Drawing.Point(4, 4)
        Me.hokbget.Name = "hokbget"
        Me.hokbget.Size = New System.Drawing.Size(72, 52)
        Me.hokbget.TabIndex = 720
        Me.hokbget.Text = "8"
        Me.hokbget.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som2b
        '
        Me.som2b.BackColor = System.Drawing.Color.Red
        Me.som2b.Controls.Add(Me.som2)
        Me.som2b.Location = New System.Drawing.Point(586, 440)
        Me.som2b.Name = "som2b"
        Me.som2b.Size = New System.Drawing.Size(80, 60)
        Me.som2b.TabIndex = 1447
        Me.som2b.Visible = False
        '
        'som2
        '
        Me.som2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2.ForeColor = System.Drawing.Color.Red
        Me.som2.Location = New System.Drawing.Point(4, 4)
        Me.som2.Name = "som2"
        Me.som2.Size = New System.Drawing.Size(72, 52)
        Me.som2.TabIndex = 765
        Me.som2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'som1b
        '
        Me.som1b.BackColor = System.Drawing.Color.Red
        Me.som1b.Controls.Add(Me.som1)
        Me.som1b.Location = New System.Drawing.Point(586, 350)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(80, 60)
        Me.som1b.TabIndex = 1446
        Me.som1b.Visible = False
        '
        'som1
        '
        Me.som1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1.ForeColor = System.Drawing.Color.Red
        Me.som1.Location = New System.Drawing.Point(4, 4)
        Me.som1.Name = "som1"
        Me.som1.Size = New System.Drawing.Size(72, 52)
        Me.som1.TabIndex = 743
        Me.som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'termen2a
        '
        Me.termen2a.BackColor = System.Drawing.Color.Red
        Me.termen2a.Controls.Add(Me.hokrget4)
        Me.termen2a.Controls.Add(Me.hokrget3)
        Me.termen2a.Controls.Add(Me.hokrplus2)
        Me.termen2a.Location = New System.Drawing.Point(166, 440)
        Me.termen2a.Name = "termen2a"
        Me.termen2a.Size = New System.Drawing.Size(240, 60)
        Me.termen2a.TabIndex = 1445
        Me.termen2a.Visible = False
        '
        'hokrget4
        '
        Me.hokrget4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokrget4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokrget4.ForeColor = System.Drawing.Color.Blue
        Me.hokrget4.Location = New System.Drawing.Point(164, 4)
        Me.hokrget4.Name = "hokrget4"
        Me.hokrget4.Size = New System.Drawing.Size(72, 52)
        Me.hokrget4.TabIndex = 766
        Me.hokrget4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hokrget3
        '
        Me.hokrget3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokrget3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokrget3.ForeColor = System.Drawing.Color.Magenta
        Me.hokrget3.Location = New System.Drawing.Point(4, 4)
        Me.hokrget3.Name = "hokrget3"
        Me.hokrget3.Size = New System.Drawing.Size(72, 52)
        Me.hokrget3.TabIndex = 765
        Me.hokrget3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hokrplus2
        '
        Me.hokrplus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hokrplus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hokrplus2.ForeColor = System.Drawing.Color.Black
        Me.hokrplus2.Location = New System.Drawing.Point(76, 4)
        Me.hokrplus2.Name = "hokrplus2"
        Me.hokrplus2.Size = New System.Drawing.Size(88, 52)
        Me.hokrplus2.TabIndex = 764
        Me.hokrplus2.Text = "+"
        Me.hokrplus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picclown2
        '
        Me.picclown2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picclown2.Image = CType(resources.GetObject("picclown2.Image"), System.Drawing.Image)
        Me.picclown2.Location = New System.Drawing.Point(233, 115)
    End Sub

End Class
