Partial Class min_tot_10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_10))
        '
        'lief4
        '
        Me.lief4.Location = New System.Drawing.Point(285, 120)
        Me.lief4.Name = "lief4"
        Me.lief4.Size = New System.Drawing.Size(60, 60)
        Me.lief4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief4.TabIndex = 1776
        Me.lief4.TabStop = False
        Me.lief4.Visible = False
        '
        'lief2
        '
        Me.lief2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief2.Image = CType(resources.GetObject("lief2.Image"), System.Drawing.Image)
        Me.lief2.Location = New System.Drawing.Point(124, 120)
        Me.lief2.Name = "lief2"
        Me.lief2.Size = New System.Drawing.Size(60, 60)
        Me.lief2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief2.TabIndex = 1775
        Me.lief2.TabStop = False
        Me.lief2.Visible = False
        '
        'leren6
        '
        Me.leren6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leren6.Image = CType(resources.GetObject("leren6.Image"), System.Drawing.Image)
        Me.leren6.Location = New System.Drawing.Point(525, 120)
        Me.leren6.Name = "leren6"
        Me.leren6.Size = New System.Drawing.Size(60, 60)
        Me.leren6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.leren6.TabIndex = 1774
        Me.leren6.TabStop = False
        Me.leren6.Visible = False
        '
        'lief1
        '
        Me.lief1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief1.Image = CType(resources.GetObject("lief1.Image"), System.Drawing.Image)
        Me.lief1.Location = New System.Drawing.Point(49, 120)
        Me.lief1.Name = "lief1"
        Me.lief1.Size = New System.Drawing.Size(60, 60)
        Me.lief1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief1.TabIndex = 1773
        Me.lief1.TabStop = False
        Me.lief1.Visible = False
        '
        'kat6
        '
        Me.kat6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat6.Image = CType(resources.GetObject("kat6.Image"), System.Drawing.Image)
        Me.kat6.Location = New System.Drawing.Point(450, 122)
        Me.kat6.Name = "kat6"
        Me.kat6.Size = New System.Drawing.Size(60, 60)
        Me.kat6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat6.TabIndex = 1772
        Me.kat6.TabStop = False
        Me.kat6.Visible = False
        '
        'kleuter2
        '
        Me.kleuter2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter2.Image = CType(resources.GetObject("kleuter2.Image"), System.Drawing.Image)
        Me.kleuter2.Location = New System.Drawing.Point(124, 120)
        Me.kleuter2.Name = "kleuter2"
        Me.kleuter2.Size = New System.Drawing.Size(60, 60)
        Me.kleuter2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter2.TabIndex = 1771
        Me.kleuter2.TabStop = False
        Me.kleuter2.Visible = False
        '
        'kleuter3
        '
        Me.kleuter3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter3.Image = CType(resources.GetObject("kleuter3.Image"), System.Drawing.Image)
        Me.kleuter3.Location = New System.Drawing.Point(205, 120)
        Me.kleuter3.Name = "kleuter3"
        Me.kleuter3.Size = New System.Drawing.Size(60, 60)
        Me.kleuter3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter3.TabIndex = 1770
        Me.kleuter3.TabStop = False
        Me.kleuter3.Visible = False
        '
        'kleuter4
        '
        Me.kleuter4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter4.Image = CType(resources.GetObject("kleuter4.Image"), System.Drawing.Image)
        Me.kleuter4.Location = New System.Drawing.Point(285, 120)
        Me.kleuter4.Name = "kleuter4"
        Me.kleuter4.Size = New System.Drawing.Size(60, 60)
        Me.kleuter4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter4.TabIndex = 1769
        Me.kleuter4.TabStop = False
        Me.kleuter4.Visible = False
        '
        'lief6
        '
        Me.lief6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief6.Image = CType(resources.GetObject("lief6.Image"), System.Drawing.Image)
        Me.lief6.Location = New System.Drawing.Point(525, 120)
        Me.lief6.Name = "lief6"
        Me.lief6.Size = New System.Drawing.Size(60, 60)
        Me.lief6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief6.TabIndex = 1768
        Me.lief6.TabStop = False
        Me.lief6.Visible = False
        '
        'lief7
        '
        Me.lief7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief7.Image = CType(resources.GetObject("lief7.Image"), System.Drawing.Image)
        Me.lief7.Location = New System.Drawing.Point(599, 120)
        Me.lief7.Name = "lief7"
        Me.lief7.Size = New System.Drawing.Size(60, 60)
        Me.lief7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief7.TabIndex = 1767
        Me.lief7.TabStop = False
        Me.lief7.Visible = False
        '
        'kleuter1
        '
        Me.kleuter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter1.Image = CType(resources.GetObject("kleuter1.Image"), System.Drawing.Image)
        Me.kleuter1.Location = New System.Drawing.Point(49, 120)
        Me.kleuter1.Name = "kleuter1"
        Me.kleuter1.Size = New System.Drawing.Size(60, 60)
        Me.kleuter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter1.TabIndex = 1766
        Me.kleuter1.TabStop = False
        Me.kleuter1.Visible = False
        '
        'leren5
        '
        Me.leren5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leren5.Image = CType(resources.GetObject("leren5.Image"), System.Drawing.Image)
        Me.leren5.Location = New System.Drawing.Point(450, 120)
        Me.leren5.Name = "leren5"
        Me.leren5.Size = New System.Drawing.Size(60, 60)
        Me.leren5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.leren5.TabIndex = 1765
        Me.leren5.TabStop = False
        Me.leren5.Visible = False
        '
        'kat8
        '
        Me.kat8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat8.Image = CType(resources.GetObject("kat8.Image"), System.Drawing.Image)
        Me.kat8.Location = New System.Drawing.Point(599, 120)
        Me.kat8.Name = "kat8"
        Me.kat8.Size = New System.Drawing.Size(60, 60)
        Me.kat8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat8.TabIndex = 1764
        Me.kat8.TabStop = False
        Me.kat8.Visible = False
        '
        'blij2
        '
        Me.blij2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blij2.Image = CType(resources.GetObject("blij2.Image"), System.Drawing.Image)
        Me.blij2.Location = New System.Drawing.Point(124, 120)
        Me.blij2.Name = "blij2"
        Me.blij2.Size = New System.Drawing.Size(60, 60)
        Me.blij2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij2.TabIndex = 1763
        Me.blij2.TabStop = False
        Me.blij2.Visible = False
        '
        'blij3
        '
        Me.blij3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blij3.Image = CType(resources.GetObject("blij3.Image"), System.Drawing.Image)
        Me.blij3.Location = New System.Drawing.Point(205, 120)
        Me.blij3.Name = "blij3"
        Me.blij3.Size = New System.Drawing.Size(60, 60)
        Me.blij3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij3.TabIndex = 1762
        Me.blij3.TabStop = False
        Me.blij3.Visible = False
        '
        'blij4
        '
        Me.blij4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blij4.Image = CType(resources.GetObject("blij4.Image"), System.Drawing.Image)
        Me.blij4.Location = New System.Drawing.Point(285, 120)
        Me.blij4.Name = "blij4"
        Me.blij4.Size = New System.Drawing.Size(60, 60)
        Me.blij4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij4.TabIndex = 1761
        Me.blij4.TabStop = False
        Me.blij4.Visible = False
        '
        'kleuter8
        '
        Me.kleuter8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter8.Image = CType(resources.GetObject("kleuter8.Image"), System.Drawing.Image)
        Me.kleuter8.Location = New System.Drawing.Point(450, 120)
        Me.kleuter8.Name = "kleuter8"
        Me.kleuter8.Size = New System.Drawing.Size(60, 60)
        Me.kleuter8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter8.TabIndex = 1760
        Me.kleuter8.TabStop = False
        Me.kleuter8.Visible = False
        '
        'kleuter9
        '
        Me.kleuter9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter9.Image = CType(resources.GetObject("kleuter9.Image"), System.Drawing.Image)
        Me.kleuter9.Location = New System.Drawing.Point(525, 120)
        Me.kleuter9.Name = "kleuter9"
        Me.kleuter9.Size = New System.Drawing.Size(60, 60)
        Me.kleuter9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter9.TabIndex = 1759
        Me.kleuter9.TabStop = False
        Me.kleuter9.Visible = False
        '
        'kleuter10
        '
        Me.kleuter10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter10.Image = CType(resources.GetObject("kleuter10.Image"), System.Drawing.Image)
        Me.kleuter10.Location = New System.Drawing.Point(599, 120)
        Me.kleuter10.Name = "kleuter10"
        Me.kleuter10.Size = New System.Drawing.Size(60, 60)
        Me.kleuter10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter10.TabIndex = 1758
        Me.kleuter10.TabStop = False
        Me.kleuter10.Visible = False
        '
        'blij1
        '
        Me.blij1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blij1.Image = CType(resources.GetObject("blij1.Image"), System.Drawing.Image)
        Me.blij1.Location = New System.Drawing.Point(49, 120)
        Me.blij1.Name = "blij1"
        Me.blij1.Size = New System.Drawing.Size(60, 60)
        Me.blij1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij1.TabIndex = 1757
        Me.blij1.TabStop = False
        Me.blij1.Visible = False
        '
        'lief5
        '
        Me.lief5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief5.Image = CType(resources.GetObject("lief5.Image"), System.Drawing.Image)
        Me.lief5.Location = New System.Drawing.Point(450, 120)
        Me.lief5.Name = "lief5"
        Me.lief5.Size = New System.Drawing.Size(60, 60)
        Me.lief5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief5.TabIndex = 1756
        Me.lief5.TabStop = False
        Me.lief5.Visible = False
        '
        'kat4
        '
        Me.kat4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat4.Image = CType(resources.GetObject("kat4.Image"), System.Drawing.Image)
        Me.kat4.Location = New System.Drawing.Point(285, 120)
        Me.kat4.Name = "kat4"
        Me.kat4.Size = New System.Drawing.Size(60, 60)
        Me.kat4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat4.TabIndex = 1755
        Me.kat4.TabStop = False
        Me.kat4.Visible = False
        '
        'kat5
        '
        Me.kat5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat5.Image = CType(resources.GetObject("kat5.Image"), System.Drawing.Image)
        Me.kat5.Location = New System.Drawing.Point(49, 200)
        Me.kat5.Name = "kat5"
        Me.kat5.Size = New System.Drawing.Size(60, 60)
        Me.kat5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat5.TabIndex = 1754
        Me.kat5.TabStop = False
        Me.kat5.Visible = False
        '
        'wekker2
        '
        Me.wekker2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker2.Image = CType(resources.GetObject("wekker2.Image"), System.Drawing.Image)
        Me.wekker2.Location = New System.Drawing.Point(124, 119)
        Me.wekker2.Name = "wekker2"
        Me.wekker2.Size = New System.Drawing.Size(60, 60)
        Me.wekker2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker2.TabIndex = 1753
        Me.wekker2.TabStop = False
        Me.wekker2.Visible = False
        '
        'wekker3
        '
        Me.wekker3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker3.Image = CType(resources.GetObject("wekker3.Image"), System.Drawing.Image)
        Me.wekker3.Location = New System.Drawing.Point(205, 120)
        Me.wekker3.Name = "wekker3"
        Me.wekker3.Size = New System.Drawing.Size(60, 60)
        Me.wekker3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker3.TabIndex = 1752
        Me.wekker3.TabStop = False
        Me.wekker3.Visible = False
        '
        'wekker4
        '
        Me.wekker4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker4.Image = CType(resources.GetObject("wekker4.Image"), System.Drawing.Image)
        Me.wekker4.Location = New System.Drawing.Point(285, 120)
        Me.wekker4.Name = "wekker4"
        Me.wekker4.Size = New System.Drawing.Size(60, 60)
        Me.wekker4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker4.TabIndex = 1751
        Me.wekker4.TabStop = False
        Me.wekker4.Visible = False
        '
        'wekker5
        '
        Me.wekker5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker5.Image = CType(resources.GetObject("wekker5.Image"), System.Drawing.Image)
        Me.wekker5.Location = New System.Drawing.Point(450, 120)
        Me.wekker5.Name = "wekker5"
        Me.wekker5.Size = New System.Drawing.Size(60, 60)
        Me.wekker5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker5.TabIndex = 1750
        Me.wekker5.TabStop = False
        Me.wekker5.Visible = False
        '
        'wekker6
        '
        Me.wekker6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker6.Image = CType(resources.GetObject("wekker6.Image"), System.Drawing.Image)
        Me.wekker6.Location = New System.Drawing.Point(525, 120)
        Me.wekker6.Name = "wekker6"
        Me.wekker6.Size = New System.Drawing.Size(60, 60)
        Me.wekker6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker6.TabIndex = 1749
        Me.wekker6.TabStop = False
        Me.wekker6.Visible = False
        '
        'wekker7
        '
        Me.wekker7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker7.Image = CType(resources.GetObject("wekker7.Image"), System.Drawing.Image)
        Me.wekker7.Location = New System.Drawing.Point(599, 120)
        Me.wekker7.Name = "wekker7"
        Me.wekker7.Size = New System.Drawing.Size(60, 60)
        Me.wekker7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker7.TabIndex = 1748
        Me.wekker7.TabStop = False
        Me.wekker7.Visible = False
        '
        'wekker8
        '
        Me.wekker8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker8.Image = CType(resources.GetObject("wekker8.Image"), System.Drawing.Image)
        Me.wekker8.Location = New System.Drawing.Point(673, 120)
        Me.wekker8.Name = "wekker8"
        Me.wekker8.Size = New System.Drawing.Size(60, 60)
        Me.wekker8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker8.TabIndex = 1747
        Me.wekker8.TabStop = False
        Me.wekker8.Visible = False
        '
        'wekker1
        '
        Me.wekker1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.wekker1.Image = CType(resources.GetObject("wekker1.Image"), System.Drawing.Image)
        Me.wekker1.Location = New System.Drawing.Point(49, 120)
        Me.wekker1.Name = "wekker1"
        Me.wekker1.Size = New System.Drawing.Size(60, 60)
        Me.wekker1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wekker1.TabIndex = 1746
        Me.wekker1.TabStop = False
        Me.wekker1.Visible = False
        '
        'kleuter5
        '
        Me.kleuter5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter5.Image = CType(resources.GetObject("kleuter5.Image"), System.Drawing.Image)
        Me.kleuter5.Location = New System.Drawing.Point(49, 200)
        Me.kleuter5.Name = "kleuter5"
        Me.kleuter5.Size = New System.Drawing.Size(60, 60)
        Me.kleuter5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter5.TabIndex = 1745
        Me.kleuter5.TabStop = False
        Me.kleuter5.Visible = False
        '
        'kleuter6
        '
        Me.kleuter6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter6.Image = CType(resources.GetObject("kleuter6.Image"), System.Drawing.Image)
        Me.kleuter6.Location = New System.Drawing.Point(124, 200)
        Me.kleuter6.Name = "kleuter6"
        Me.kleuter6.Size = New System.Drawing.Size(60, 60)
        Me.kleuter6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter6.TabIndex = 1744
        Me.kleuter6.TabStop = False
        Me.kleuter6.Visible = False
        '
        'kleuter7
        '
        Me.kleuter7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kleuter7.Image = CType(resources.GetObject("kleuter7.Image"), System.Drawing.Image)
        Me.kleuter7.Location = New System.Drawing.Point(205, 200)
        Me.kleuter7.Name = "kleuter7"
        Me.kleuter7.Size = New System.Drawing.Size(60, 60)
        Me.kleuter7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kleuter7.TabIndex = 1743
        Me.kleuter7.TabStop = False
        Me.kleuter7.Visible = False
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Black
        Me.is2.Location = New System.Drawing.Point(576, 378)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(55, 45)
        Me.is2.TabIndex = 1740
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is2.Visible = False
        '
        'aftrekker1
        '
        Me.aftrekker1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker1.ForeColor = System.Drawing.Color.Magenta
        Me.aftrekker1.Location = New System.Drawing.Point(113, 380)
        Me.aftrekker1.Name = "aftrekker1"
        Me.aftrekker1.Size = New System.Drawing.Size(55, 40)
        Me.aftrekker1.TabIndex = 1735
        Me.aftrekker1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker1.Visible = False
        '
        'aftrektal1
        '
        Me.aftrektal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal1.ForeColor = System.Drawing.Color.Red
        Me.aftrektal1.Location = New System.Drawing.Point(18, 380)
        Me.aftrektal1.Name = "aftrektal1"
        Me.aftrektal1.Size = New System.Drawing.Size(62, 40)
        Me.aftrektal1.TabIndex = 1734
        Me.aftrektal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektal1.Visible = False
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Black
        Me.is1.Location = New System.Drawing.Point(175, 378)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(55, 45)
        Me.is1.TabIndex = 1733
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.Visible = False
        '
        'verschil1
        '
        Me.verschil1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1.ForeColor = System.Drawing.Color.Blue
        Me.verschil1.Location = New System.Drawing.Point(238, 380)
        Me.verschil1.Name = "verschil1"
        Me.verschil1.Size = New System.Drawing.Size(60, 40)
        Me.verschil1.TabIndex = 1732
        Me.verschil1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil1.Visible = False
        '
        'min1
        '
        Me.min1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1.ForeColor = System.Drawing.Color.Black
        Me.min1.Location = New System.Drawing.Point(73, 380)
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(45, 40)
        Me.min1.TabIndex = 1731
        Me.min1.Text = "-"
        Me.min1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min1.Visible = False
        '
        'r6
        '
        Me.r6.BackColor = System.Drawing.Color.Red
        Me.r6.ForeColor = System.Drawing.Color.Black
        Me.r6.Location = New System.Drawing.Point(358, 347)
        Me.r6.Name = "r6"
        Me.r6.Size = New System.Drawing.Size(3, 104)
        Me.r6.TabIndex = 1729
        Me.r6.Visible = False
        '
        'r5
        '
        Me.r5.BackColor = System.Drawing.Color.Red
        Me.r5.ForeColor = System.Drawing.Color.Black
        Me.r5.Location = New System.Drawing.Point(571, 347)
        Me.r5.Name = "r5"
        Me.r5.Size = New System.Drawing.Size(3, 104)
        Me.r5.TabIndex = 1725
        Me.r5.Visible = False
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Magenta
        Me.p3.ForeColor = System.Drawing.Color.Black
        Me.p3.Location = New System.Drawing.Point(781, 96)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(5, 235)
        Me.p3.TabIndex = 1722
        Me.p3.Visible = False
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Magenta
        Me.p1.ForeColor = System.Drawing.Color.Black
        Me.p1.Location = New System.Drawing.Point(427, 96)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(5, 235)
        Me.p1.TabIndex = 1721
        Me.p1.Visible = False
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Magenta
        Me.p4.ForeColor = System.Drawing.Color.Black
        Me.p4.Location = New System.Drawing.Point(431, 326)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(350, 5)
        Me.p4.TabIndex = 1720
        Me.p4.Visible = False
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Magenta
        Me.p2.ForeColor = System.Drawing.Color.Black
        Me.p2.Location = New System.Drawing.Point(431, 96)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(350, 5)
        Me.p2.TabIndex = 1719
        Me.p2.Visible = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.Blue
        Me.b3.ForeColor = System.Drawing.Color.Black
        Me.b3.Location = New System.Drawing.Point(370, 96)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(5, 235)
        Me.b3.TabIndex = 1718
        Me.b3.Visible = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.Blue
        Me.b1.ForeColor = System.Drawing.Color.Black
        Me.b1.Location = New System.Drawing.Point(23, 96)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(5, 235)
        Me.b1.TabIndex = 1717
        Me.b1.Visible = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.Blue
        Me.b2.ForeColor = System.Drawing.Color.Black
        Me.b2.Location = New System.Drawing.Point(21, 96)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(350, 5)
        Me.b2.TabIndex = 1716
        Me.b2.Visible = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.Blue
        Me.b4.ForeColor = System.Drawing.Color.Black
        Me.b4.Location = New System.Drawing.Point(23, 326)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(350, 5)
        Me.b4.TabIndex = 1715
        Me.b4.Visible = False
        '
        'r3
        '
        Me.r3.BackColor = System.Drawing.Color.Red
        Me.r3.Location = New System.Drawing.Point(805, 82)
        Me.r3.Name = "r3"
        Me.r3.Size = New System.Drawing.Size(3, 265)
        Me.r3.TabIndex = 1714
        Me.r3.Visible = False
        '
        'r4
        '
        Me.r4.BackColor = System.Drawing.Color.Red
        Me.r4.ForeColor = System.Drawing.Color.Black
        Me.r4.Location = New System.Drawing.Point(8, 347)
        Me.r4.Name = "r4"
        Me.r4.Size = New System.Drawing.Size(800, 3)
        Me.r4.TabIndex = 1713
        Me.r4.Visible = False
        '
        'r2
        '
        Me.r2.BackColor = System.Drawing.Color.Red
        Me.r2.ForeColor = System.Drawing.Color.Black
        Me.r2.Location = New System.Drawing.Point(8, 80)
        Me.r2.Name = "r2"
        Me.r2.Size = New System.Drawing.Size(800, 3)
        Me.r2.TabIndex = 1712
        Me.r2.Visible = False
        '
        'r1
        '
        Me.r1.BackColor = System.Drawing.Color.Red
        Me.r1.Location = New System.Drawing.Point(8, 82)
        Me.r1.Name = "r1"
        Me.r1.Size = New System.Drawing.Size(3, 265)
        Me.r1.TabIndex = 1711
        Me.r1.Visible = False
        '
        'som
        '
        Me.som.BackColor = System.Drawing.Color.Red
        Me.som.Controls.Add(Me.som1)
        Me.som.Location = New System.Drawing.Point(325, 450)
        Me.som.Name = "som"
        Me.som.Size = New System.Drawing.Size(69, 48)
        Me.som.TabIndex = 1447
        Me.som.Visible = False
        '
        'som1
        '
        Me.som1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1.ForeColor = System.Drawing.Color.Red
        Me.som1.Location = New System.Drawing.Point(3, 4)
        Me.som1.Name = "som1"
        Me.som1.Size = New System.Drawing.Size(63, 40)
        Me.som1.TabIndex = 1727
        Me.som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1.Visible = False
        '
        'verschil1a
        '
        Me.verschil1a.BackColor = System.Drawing.Color.Blue
        Me.verschil1a.Location = New System.Drawing.Point(234, 375)
        Me.verschil1a.Name = "verschil1a"
        Me.verschil1a.Size = New System.Drawing.Size(68, 50)
        Me.verschil1a.TabIndex = 1446
        Me.verschil1a.Visible = False
        '
        'termen1a
        '
        Me.termen1a.BackColor = System.Drawing.Color.Red
        Me.termen1a.Controls.Add(Me.term2)
        Me.termen1a.Controls.Add(Me.term1)
        Me.termen1a.Controls.Add(Me.plus1)
        Me.termen1a.Location = New System.Drawing.Point(496, 450)
        Me.termen1a.Name = "termen1a"
        Me.termen1a.Size = New System.Drawing.Size(156, 48)
        Me.termen1a.TabIndex = 1445
        Me.termen1a.Visible = False
        '
        'term2
        '
        Me.term2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2.ForeColor = System.Drawing.Color.Magenta
        Me.term2.Location = New System.Drawing.Point(98, 4)
        Me.term2.Name = "term2"
        Me.term2.Size = New System.Drawing.Size(55, 40)
        Me.term2.TabIndex = 1731
        Me.term2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term2.Visible = False
        '
        'term1
        '
        Me.term1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.term1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1.ForeColor = System.Drawing.Color.Blue
        Me.term1.Location = New System.Drawing.Point(3, 4)
        Me.term1.Name = "term1"
        Me.term1.Size = New System.Drawing.Size(55, 40)
        Me.term1.TabIndex = 1730
        Me.term1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term1.Visible = False
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Black
        Me.plus1.Location = New System.Drawing.Point(58, 4)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(45, 40)
        Me.plus1.TabIndex = 1729
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1.Visible = False
        '
        'aftrektal1a
        '
        Me.aftrektal1a.BackColor = System.Drawing.Color.Blue
        Me.aftrektal1a.Location = New System.Drawing.Point(13, 375)
        Me.aftrektal1a.Name = "aftrektal1a"
        Me.aftrektal1a.Size = New System.Drawing.Size(160, 50)
        Me.aftrektal1a.TabIndex = 2
        Me.aftrektal1a.Visible = False
        '
        'Panel02
        '
        Me.Panel02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel02.Controls.Add(Me.Panel2b)
        Me.Panel02.Controls.Add(Me.Panel2a)
        Me.Panel02.Controls.Add(Me.Panel02b)
        Me.Panel02.Controls.Add(Me.ernst2)
        Me.Panel02.Controls.Add(Me.ernst3)
        Me.Panel02.Controls.Add(Me.ernst4)
        Me.Panel02.Controls.Add(Me.ernst5)
        Me.Panel02.Controls.Add(Me.ernst1)
        Me.Panel02.Controls.Add(Me.zon1)
        Me.Panel02.Controls.Add(Me.zon2)
        Me.Panel02.Controls.Add(Me.zon3)
        Me.Panel02.Controls.Add(Me.zon4)
        Me.Panel02.Controls.Add(Me.zon5)
        Me.Panel02.Controls.Add(Me.ernst6)
        Me.Panel02.Controls.Add(Me.ernst7)
        Me.Panel02.Controls.Add(Me.ernst8)
        Me.Panel02.Controls.Add(Me.dans1)
        Me.Panel02.Controls.Add(Me.dans2)
        Me.Panel02.Controls.Add(Me.dans3)
        Me.Panel02.Controls.Add(Me.dans4)
        Me.Panel02.Controls.Add(Me.dans5)
        Me.Panel02.Controls.Add(Me.zon6)
        Me.Panel02.Controls.Add(Me.zon7)
        Me.Panel02.Controls.Add(Me.zon8)
        Me.Panel02.Controls.Add(Me.zon9)
        Me.Panel02.Controls.Add(Me.angst7)
        Me.Panel02.Controls.Add(Me.angst8)
        Me.Panel02.Controls.Add(Me.angst9)
        Me.Panel02.Controls.Add(Me.angst1)
        Me.Panel02.Controls.Add(Me.angst2)
        Me.Panel02.Controls.Add(Me.angst3)
        Me.Panel02.Controls.Add(Me.angst4)
        Me.Panel02.Controls.Add(Me.angst5)
        Me.Panel02.Controls.Add(Me.angst6)
        Me.Panel02.Controls.Add(Me.zon10)
        Me.Panel02.Controls.Add(Me.af2)
        Me.Panel02.Controls.Add(Me.af3)
        Me.Panel02.Controls.Add(Me.af4)
        Me.Panel02.Controls.Add(Me.af5)
        Me.Panel02.Controls.Add(Me.af6)
        Me.Panel02.Controls.Add(Me.af7)
        Me.Panel02.Controls.Add(Me.af8)
        Me.Panel02.Controls.Add(Me.af9)
        Me.Panel02.Controls.Add(Me.af10)
        Me.Panel02.Controls.Add(Me.af1)
        Me.Panel02.Location = New System.Drawing.Point(3, 3)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(859, 522)
        Me.Panel02.TabIndex = 4359
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2b.Controls.Add(Me.dans8)
        Me.Panel2b.Controls.Add(Me.zon13)
        Me.Panel2b.Controls.Add(Me.ernst11)
        Me.Panel2b.Controls.Add(Me.angst12)
        Me.Panel2b.Controls.Add(Me.verschil)
        Me.Panel2b.Controls.Add(Me.gelijk)
        Me.Panel2b.Controls.Add(Me.get4)
        Me.Panel2b.Controls.Add(Me.min)
        Me.Panel2b.Controls.Add(Me.get3)
        Me.Panel2b.Controls.Add(Me.stap3)
        Me.Panel2b.Location = New System.Drawing.Point(0, 408)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(859, 110)
        Me.Panel2b.TabIndex = 1973
        Me.Panel2b.Visible = False
        '
        'dans8
        '
        Me.dans8.BackColor = System.Drawing.SystemColors.Control
        Me.dans8.Image = CType(resources.GetObject("dans8.Image"), System.Drawing.Image)
        Me.dans8.Location = New System.Drawing.Point(620, 25)
        Me.dans8.Name = "dans8"
        Me.dans8.Size = New System.Drawing.Size(60, 60)
        Me.dans8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans8.TabIndex = 1917
        Me.dans8.TabStop = False
        Me.dans8.Visible = False
        '
        'zon13
        '
        Me.zon13.BackColor = System.Drawing.SystemColors.Control
        Me.zon13.Image = CType(resources.GetObject("zon13.Image"), System.Drawing.Image)
        Me.zon13.Location = New System.Drawing.Point(620, 25)
        Me.zon13.Name = "zon13"
        Me.zon13.Size = New System.Drawing.Size(60, 60)
        Me.zon13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon13.TabIndex = 1916
        Me.zon13.TabStop = False
        Me.zon13.Visible = False
        '
        'ernst11
        '
        Me.ernst11.BackColor = System.Drawing.SystemColors.Control
        Me.ernst11.Image = CType(resources.GetObject("ernst11.Image"), System.Drawing.Image)
        Me.ernst11.Location = New System.Drawing.Point(620, 25)
        Me.ernst11.Name = "ernst11"
        Me.ernst11.Size = New System.Drawing.Size(60, 60)
        Me.ernst11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst11.TabIndex = 1915
        Me.ernst11.TabStop = False
        Me.ernst11.Visible = False
        '
        'angst12
        '
        Me.angst12.BackColor = System.Drawing.SystemColors.Control
        Me.angst12.Image = CType(resources.GetObject("angst12.Image"), System.Drawing.Image)
        Me.angst12.Location = New System.Drawing.Point(620, 25)
        Me.angst12.Name = "angst12"
        Me.angst12.Size = New System.Drawing.Size(60, 60)
        Me.angst12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst12.TabIndex = 1914
        Me.angst12.TabStop = False
        Me.angst12.Visible = False
        '
        'verschil
        '
        Me.verschil.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verschil.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil.ForeColor = System.Drawing.Color.Red
        Me.verschil.Location = New System.Drawing.Point(551, 25)
        Me.verschil.Name = "verschil"
        Me.verschil.Size = New System.Drawing.Size(60, 60)
        Me.verschil.TabIndex = 1913
        Me.verschil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk
        '
        Me.gelijk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gelijk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.gelijk.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk.ForeColor = System.Drawing.Color.Black
        Me.gelijk.Location = New System.Drawing.Point(436, 40)
        Me.gelijk.Name = "gelijk"
        Me.gelijk.Size = New System.Drawing.Size(116, 30)
        Me.gelijk.TabIndex = 1912
        Me.gelijk.Text = "="
        Me.gelijk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'get4
        '
        Me.get4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get4.ForeColor = System.Drawing.Color.MediumOrchid
        Me.get4.Location = New System.Drawing.Point(375, 25)
        Me.get4.Name = "get4"
        Me.get4.Size = New System.Drawing.Size(60, 60)
        Me.get4.TabIndex = 1911
        Me.get4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min
        '
        Me.min.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.min.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.ForeColor = System.Drawing.Color.Black
        Me.min.Location = New System.Drawing.Point(315, 25)
        Me.min.Name = "min"
        Me.min.Size = New System.Drawing.Size(60, 60)
        Me.min.TabIndex = 1910
        Me.min.Text = "-"
        Me.min.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'get3
        '
        Me.get3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get3.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.get3.Location = New System.Drawing.Point(257, 25)
        Me.get3.Name = "get3"
        Me.get3.Size = New System.Drawing.Size(60, 60)
        Me.get3.TabIndex = 1909
        Me.get3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap3
        '
        Me.stap3.BackColor = System.Drawing.Color.Transparent
        Me.stap3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(20, 26)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(220, 60)
        Me.stap3.TabIndex = 1908
        Me.stap3.Text = " er zijn nu nog"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2a.Controls.Add(Me.dans7)
        Me.Panel2a.Controls.Add(Me.zon12)
        Me.Panel2a.Controls.Add(Me.ernst10)
        Me.Panel2a.Controls.Add(Me.angst11)
        Me.Panel2a.Controls.Add(Me.minder)
        Me.Panel2a.Controls.Add(Me.get2)
        Me.Panel2a.Controls.Add(Me.stap2)
        Me.Panel2a.Location = New System.Drawing.Point(0, 298)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(859, 110)
        Me.Panel2a.TabIndex = 1972
        Me.Panel2a.Visible = False
        '
        'dans7
        '
        Me.dans7.BackColor = System.Drawing.SystemColors.Control
        Me.dans7.Image = CType(resources.GetObject("dans7.Image"), System.Drawing.Image)
        Me.dans7.Location = New System.Drawing.Point(215, 22)
        Me.dans7.Name = "dans7"
        Me.dans7.Size = New System.Drawing.Size(60, 60)
        Me.dans7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans7.TabIndex = 1952
        Me.dans7.TabStop = False
        Me.dans7.Visible = False
        '
        'zon12
        '
        Me.zon12.BackColor = System.Drawing.SystemColors.Control
        Me.zon12.Image = CType(resources.GetObject("zon12.Image"), System.Drawing.Image)
        Me.zon12.Location = New System.Drawing.Point(215, 22)
        Me.zon12.Name = "zon12"
        Me.zon12.Size = New System.Drawing.Size(60, 60)
        Me.zon12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon12.TabIndex = 1951
        Me.zon12.TabStop = False
        Me.zon12.Visible = False
        '
        'ernst10
        '
        Me.ernst10.BackColor = System.Drawing.SystemColors.Control
        Me.ernst10.Image = CType(resources.GetObject("ernst10.Image"), System.Drawing.Image)
        Me.ernst10.Location = New System.Drawing.Point(215, 22)
        Me.ernst10.Name = "ernst10"
        Me.ernst10.Size = New System.Drawing.Size(60, 60)
        Me.ernst10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst10.TabIndex = 1950
        Me.ernst10.TabStop = False
        Me.ernst10.Visible = False
        '
        'angst11
        '
        Me.angst11.BackColor = System.Drawing.SystemColors.Control
        Me.angst11.Image = CType(resources.GetObject("angst11.Image"), System.Drawing.Image)
        Me.angst11.Location = New System.Drawing.Point(215, 22)
        Me.angst11.Name = "angst11"
        Me.angst11.Size = New System.Drawing.Size(60, 60)
        Me.angst11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst11.TabIndex = 1949
        Me.angst11.TabStop = False
        Me.angst11.Visible = False
        '
        'minder
        '
        Me.minder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.minder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.minder.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minder.ForeColor = System.Drawing.Color.MediumOrchid
        Me.minder.Location = New System.Drawing.Point(286, 22)
        Me.minder.Name = "minder"
        Me.minder.Size = New System.Drawing.Size(124, 60)
        Me.minder.TabIndex = 1948
        Me.minder.Text = "minder"
        Me.minder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'get2
        '
        Me.get2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get2.ForeColor = System.Drawing.Color.MediumOrchid
        Me.get2.Location = New System.Drawing.Point(147, 22)
        Me.get2.Name = "get2"
        Me.get2.Size = New System.Drawing.Size(60, 60)
        Me.get2.TabIndex = 1947
        Me.get2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap2
        '
        Me.stap2.BackColor = System.Drawing.Color.Transparent
        Me.stap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(20, 24)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(126, 45)
        Me.stap2.TabIndex = 1946
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel02b
        '
        Me.Panel02b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel02b.Controls.Add(Me.angst10)
        Me.Panel02b.Controls.Add(Me.dans6)
        Me.Panel02b.Controls.Add(Me.ernst9)
        Me.Panel02b.Controls.Add(Me.zon11)
        Me.Panel02b.Controls.Add(Me.get1)
        Me.Panel02b.Controls.Add(Me.stap1)
        Me.Panel02b.Location = New System.Drawing.Point(0, 188)
        Me.Panel02b.Name = "Panel02b"
        Me.Panel02b.Size = New System.Drawing.Size(859, 110)
        Me.Panel02b.TabIndex = 1971
        '
        'angst10
        '
        Me.angst10.BackColor = System.Drawing.SystemColors.Control
        Me.angst10.Image = CType(resources.GetObject("angst10.Image"), System.Drawing.Image)
        Me.angst10.Location = New System.Drawing.Point(215, 26)
        Me.angst10.Name = "angst10"
        Me.angst10.Size = New System.Drawing.Size(60, 60)
        Me.angst10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst10.TabIndex = 1948
        Me.angst10.TabStop = False
        Me.angst10.Visible = False
        '
        'dans6
        '
        Me.dans6.BackColor = System.Drawing.SystemColors.Control
        Me.dans6.Image = CType(resources.GetObject("dans6.Image"), System.Drawing.Image)
        Me.dans6.Location = New System.Drawing.Point(215, 26)
        Me.dans6.Name = "dans6"
        Me.dans6.Size = New System.Drawing.Size(60, 60)
        Me.dans6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans6.TabIndex = 1947
        Me.dans6.TabStop = False
        Me.dans6.Visible = False
        '
        'ernst9
        '
        Me.ernst9.BackColor = System.Drawing.SystemColors.Control
        Me.ernst9.Image = CType(resources.GetObject("ernst9.Image"), System.Drawing.Image)
        Me.ernst9.Location = New System.Drawing.Point(215, 26)
        Me.ernst9.Name = "ernst9"
        Me.ernst9.Size = New System.Drawing.Size(60, 60)
        Me.ernst9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst9.TabIndex = 1946
        Me.ernst9.TabStop = False
        Me.ernst9.Visible = False
        '
        'zon11
        '
        Me.zon11.BackColor = System.Drawing.SystemColors.Control
        Me.zon11.Image = CType(resources.GetObject("zon11.Image"), System.Drawing.Image)
        Me.zon11.Location = New System.Drawing.Point(215, 26)
        Me.zon11.Name = "zon11"
        Me.zon11.Size = New System.Drawing.Size(60, 60)
        Me.zon11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon11.TabIndex = 1945
        Me.zon11.TabStop = False
        Me.zon11.Visible = False
        '
        'get1
        '
        Me.get1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.get1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.get1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get1.ForeColor = System.Drawing.Color.MediumSeaGreen
        Me.get1.Location = New System.Drawing.Point(147, 26)
        Me.get1.Name = "get1"
        Me.get1.Size = New System.Drawing.Size(60, 60)
        Me.get1.TabIndex = 1944
        Me.get1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stap1
        '
        Me.stap1.BackColor = System.Drawing.Color.Transparent
        Me.stap1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(20, 26)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(121, 60)
        Me.stap1.TabIndex = 1943
        Me.stap1.Text = " er zijn"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ernst2
        '
        Me.ernst2.BackColor = System.Drawing.SystemColors.Control
        Me.ernst2.Image = CType(resources.GetObject("ernst2.Image"), System.Drawing.Image)
        Me.ernst2.Location = New System.Drawing.Point(105, 116)
        Me.ernst2.Name = "ernst2"
        Me.ernst2.Size = New System.Drawing.Size(60, 60)
        Me.ernst2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst2.TabIndex = 1970
        Me.ernst2.TabStop = False
        Me.ernst2.Visible = False
        '
        'ernst3
        '
        Me.ernst3.BackColor = System.Drawing.SystemColors.Control
        Me.ernst3.Image = CType(resources.GetObject("ernst3.Image"), System.Drawing.Image)
        Me.ernst3.Location = New System.Drawing.Point(170, 116)
        Me.ernst3.Name = "ernst3"
        Me.ernst3.Size = New System.Drawing.Size(60, 60)
        Me.ernst3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst3.TabIndex = 1969
        Me.ernst3.TabStop = False
        Me.ernst3.Visible = False
        '
        'ernst4
        '
        Me.ernst4.BackColor = System.Drawing.SystemColors.Control
        Me.ernst4.Image = CType(resources.GetObject("ernst4.Image"), System.Drawing.Image)
        Me.ernst4.Location = New System.Drawing.Point(235, 116)
        Me.ernst4.Name = "ernst4"
        Me.ernst4.Size = New System.Drawing.Size(60, 60)
        Me.ernst4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst4.TabIndex = 1968
        Me.ernst4.TabStop = False
        Me.ernst4.Visible = False
        '
        'ernst5
        '
        Me.ernst5.BackColor = System.Drawing.SystemColors.Control
        Me.ernst5.Image = CType(resources.GetObject("ernst5.Image"), System.Drawing.Image)
        Me.ernst5.Location = New System.Drawing.Point(300, 116)
        Me.ernst5.Name = "ernst5"
        Me.ernst5.Size = New System.Drawing.Size(60, 60)
        Me.ernst5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst5.TabIndex = 1967
        Me.ernst5.TabStop = False
        Me.ernst5.Visible = False
        '
        'ernst1
        '
        Me.ernst1.BackColor = System.Drawing.SystemColors.Control
        Me.ernst1.Image = CType(resources.GetObject("ernst1.Image"), System.Drawing.Image)
        Me.ernst1.Location = New System.Drawing.Point(40, 116)
        Me.ernst1.Name = "ernst1"
        Me.ernst1.Size = New System.Drawing.Size(60, 60)
        Me.ernst1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst1.TabIndex = 1966
        Me.ernst1.TabStop = False
        Me.ernst1.Visible = False
        '
        'zon1
        '
        Me.zon1.BackColor = System.Drawing.SystemColors.Control
        Me.zon1.Image = CType(resources.GetObject("zon1.Image"), System.Drawing.Image)
        Me.zon1.Location = New System.Drawing.Point(40, 116)
        Me.zon1.Name = "zon1"
        Me.zon1.Size = New System.Drawing.Size(60, 60)
        Me.zon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon1.TabIndex = 1965
        Me.zon1.TabStop = False
        Me.zon1.Visible = False
        '
        'zon2
        '
        Me.zon2.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
