Partial Class min_tot_10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_10))
        Me.zon2.Image = CType(resources.GetObject("zon2.Image"), System.Drawing.Image)
        Me.zon2.Location = New System.Drawing.Point(105, 116)
        Me.zon2.Name = "zon2"
        Me.zon2.Size = New System.Drawing.Size(60, 60)
        Me.zon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon2.TabIndex = 1964
        Me.zon2.TabStop = False
        Me.zon2.Visible = False
        '
        'zon3
        '
        Me.zon3.BackColor = System.Drawing.SystemColors.Control
        Me.zon3.Image = CType(resources.GetObject("zon3.Image"), System.Drawing.Image)
        Me.zon3.Location = New System.Drawing.Point(170, 116)
        Me.zon3.Name = "zon3"
        Me.zon3.Size = New System.Drawing.Size(60, 60)
        Me.zon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon3.TabIndex = 1963
        Me.zon3.TabStop = False
        Me.zon3.Visible = False
        '
        'zon4
        '
        Me.zon4.BackColor = System.Drawing.SystemColors.Control
        Me.zon4.Image = CType(resources.GetObject("zon4.Image"), System.Drawing.Image)
        Me.zon4.Location = New System.Drawing.Point(235, 116)
        Me.zon4.Name = "zon4"
        Me.zon4.Size = New System.Drawing.Size(60, 60)
        Me.zon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon4.TabIndex = 1962
        Me.zon4.TabStop = False
        Me.zon4.Visible = False
        '
        'zon5
        '
        Me.zon5.BackColor = System.Drawing.SystemColors.Control
        Me.zon5.Image = CType(resources.GetObject("zon5.Image"), System.Drawing.Image)
        Me.zon5.Location = New System.Drawing.Point(300, 116)
        Me.zon5.Name = "zon5"
        Me.zon5.Size = New System.Drawing.Size(60, 60)
        Me.zon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon5.TabIndex = 1961
        Me.zon5.TabStop = False
        Me.zon5.Visible = False
        '
        'ernst6
        '
        Me.ernst6.BackColor = System.Drawing.SystemColors.Control
        Me.ernst6.Image = CType(resources.GetObject("ernst6.Image"), System.Drawing.Image)
        Me.ernst6.Location = New System.Drawing.Point(488, 116)
        Me.ernst6.Name = "ernst6"
        Me.ernst6.Size = New System.Drawing.Size(60, 60)
        Me.ernst6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst6.TabIndex = 1960
        Me.ernst6.TabStop = False
        Me.ernst6.Visible = False
        '
        'ernst7
        '
        Me.ernst7.BackColor = System.Drawing.SystemColors.Control
        Me.ernst7.Image = CType(resources.GetObject("ernst7.Image"), System.Drawing.Image)
        Me.ernst7.Location = New System.Drawing.Point(553, 116)
        Me.ernst7.Name = "ernst7"
        Me.ernst7.Size = New System.Drawing.Size(60, 60)
        Me.ernst7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst7.TabIndex = 1959
        Me.ernst7.TabStop = False
        Me.ernst7.Visible = False
        '
        'ernst8
        '
        Me.ernst8.BackColor = System.Drawing.SystemColors.Control
        Me.ernst8.Image = CType(resources.GetObject("ernst8.Image"), System.Drawing.Image)
        Me.ernst8.Location = New System.Drawing.Point(618, 116)
        Me.ernst8.Name = "ernst8"
        Me.ernst8.Size = New System.Drawing.Size(60, 60)
        Me.ernst8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ernst8.TabIndex = 1958
        Me.ernst8.TabStop = False
        Me.ernst8.Visible = False
        '
        'dans1
        '
        Me.dans1.BackColor = System.Drawing.SystemColors.Control
        Me.dans1.Image = CType(resources.GetObject("dans1.Image"), System.Drawing.Image)
        Me.dans1.Location = New System.Drawing.Point(40, 116)
        Me.dans1.Name = "dans1"
        Me.dans1.Size = New System.Drawing.Size(60, 60)
        Me.dans1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans1.TabIndex = 1957
        Me.dans1.TabStop = False
        Me.dans1.Visible = False
        '
        'dans2
        '
        Me.dans2.BackColor = System.Drawing.SystemColors.Control
        Me.dans2.Image = CType(resources.GetObject("dans2.Image"), System.Drawing.Image)
        Me.dans2.Location = New System.Drawing.Point(105, 116)
        Me.dans2.Name = "dans2"
        Me.dans2.Size = New System.Drawing.Size(60, 60)
        Me.dans2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans2.TabIndex = 1956
        Me.dans2.TabStop = False
        Me.dans2.Visible = False
        '
        'dans3
        '
        Me.dans3.BackColor = System.Drawing.SystemColors.Control
        Me.dans3.Image = CType(resources.GetObject("dans3.Image"), System.Drawing.Image)
        Me.dans3.Location = New System.Drawing.Point(170, 116)
        Me.dans3.Name = "dans3"
        Me.dans3.Size = New System.Drawing.Size(60, 60)
        Me.dans3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans3.TabIndex = 1955
        Me.dans3.TabStop = False
        Me.dans3.Visible = False
        '
        'dans4
        '
        Me.dans4.BackColor = System.Drawing.SystemColors.Control
        Me.dans4.Image = CType(resources.GetObject("dans4.Image"), System.Drawing.Image)
        Me.dans4.Location = New System.Drawing.Point(235, 116)
        Me.dans4.Name = "dans4"
        Me.dans4.Size = New System.Drawing.Size(60, 60)
        Me.dans4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans4.TabIndex = 1954
        Me.dans4.TabStop = False
        Me.dans4.Visible = False
        '
        'dans5
        '
        Me.dans5.BackColor = System.Drawing.SystemColors.Control
        Me.dans5.Image = CType(resources.GetObject("dans5.Image"), System.Drawing.Image)
        Me.dans5.Location = New System.Drawing.Point(300, 116)
        Me.dans5.Name = "dans5"
        Me.dans5.Size = New System.Drawing.Size(60, 60)
        Me.dans5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.dans5.TabIndex = 1953
        Me.dans5.TabStop = False
        Me.dans5.Visible = False
        '
        'zon6
        '
        Me.zon6.BackColor = System.Drawing.SystemColors.Control
        Me.zon6.Image = CType(resources.GetObject("zon6.Image"), System.Drawing.Image)
        Me.zon6.Location = New System.Drawing.Point(488, 116)
        Me.zon6.Name = "zon6"
        Me.zon6.Size = New System.Drawing.Size(60, 60)
        Me.zon6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon6.TabIndex = 1952
        Me.zon6.TabStop = False
        Me.zon6.Visible = False
        '
        'zon7
        '
        Me.zon7.BackColor = System.Drawing.SystemColors.Control
        Me.zon7.Image = CType(resources.GetObject("zon7.Image"), System.Drawing.Image)
        Me.zon7.Location = New System.Drawing.Point(553, 116)
        Me.zon7.Name = "zon7"
        Me.zon7.Size = New System.Drawing.Size(60, 60)
        Me.zon7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon7.TabIndex = 1951
        Me.zon7.TabStop = False
        Me.zon7.Visible = False
        '
        'zon8
        '
        Me.zon8.BackColor = System.Drawing.SystemColors.Control
        Me.zon8.Image = CType(resources.GetObject("zon8.Image"), System.Drawing.Image)
        Me.zon8.Location = New System.Drawing.Point(618, 116)
        Me.zon8.Name = "zon8"
        Me.zon8.Size = New System.Drawing.Size(60, 60)
        Me.zon8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon8.TabIndex = 1950
        Me.zon8.TabStop = False
        Me.zon8.Visible = False
        '
        'zon9
        '
        Me.zon9.BackColor = System.Drawing.SystemColors.Control
        Me.zon9.Image = CType(resources.GetObject("zon9.Image"), System.Drawing.Image)
        Me.zon9.Location = New System.Drawing.Point(683, 116)
        Me.zon9.Name = "zon9"
        Me.zon9.Size = New System.Drawing.Size(60, 60)
        Me.zon9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon9.TabIndex = 1949
        Me.zon9.TabStop = False
        Me.zon9.Visible = False
        '
        'angst7
        '
        Me.angst7.BackColor = System.Drawing.SystemColors.Control
        Me.angst7.Image = CType(resources.GetObject("angst7.Image"), System.Drawing.Image)
        Me.angst7.Location = New System.Drawing.Point(553, 116)
        Me.angst7.Name = "angst7"
        Me.angst7.Size = New System.Drawing.Size(60, 60)
        Me.angst7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst7.TabIndex = 1948
        Me.angst7.TabStop = False
        Me.angst7.Visible = False
        '
        'angst8
        '
        Me.angst8.BackColor = System.Drawing.SystemColors.Control
        Me.angst8.Image = CType(resources.GetObject("angst8.Image"), System.Drawing.Image)
        Me.angst8.Location = New System.Drawing.Point(618, 116)
        Me.angst8.Name = "angst8"
        Me.angst8.Size = New System.Drawing.Size(60, 60)
        Me.angst8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst8.TabIndex = 1947
        Me.angst8.TabStop = False
        Me.angst8.Visible = False
        '
        'angst9
        '
        Me.angst9.BackColor = System.Drawing.SystemColors.Control
        Me.angst9.Image = CType(resources.GetObject("angst9.Image"), System.Drawing.Image)
        Me.angst9.Location = New System.Drawing.Point(683, 116)
        Me.angst9.Name = "angst9"
        Me.angst9.Size = New System.Drawing.Size(60, 60)
        Me.angst9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst9.TabIndex = 1946
        Me.angst9.TabStop = False
        Me.angst9.Visible = False
        '
        'angst1
        '
        Me.angst1.BackColor = System.Drawing.SystemColors.Control
        Me.angst1.Image = CType(resources.GetObject("angst1.Image"), System.Drawing.Image)
        Me.angst1.Location = New System.Drawing.Point(40, 116)
        Me.angst1.Name = "angst1"
        Me.angst1.Size = New System.Drawing.Size(60, 60)
        Me.angst1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst1.TabIndex = 1945
        Me.angst1.TabStop = False
        Me.angst1.Visible = False
        '
        'angst2
        '
        Me.angst2.BackColor = System.Drawing.SystemColors.Control
        Me.angst2.Image = CType(resources.GetObject("angst2.Image"), System.Drawing.Image)
        Me.angst2.Location = New System.Drawing.Point(105, 116)
        Me.angst2.Name = "angst2"
        Me.angst2.Size = New System.Drawing.Size(60, 60)
        Me.angst2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst2.TabIndex = 1944
        Me.angst2.TabStop = False
        Me.angst2.Visible = False
        '
        'angst3
        '
        Me.angst3.BackColor = System.Drawing.SystemColors.Control
        Me.angst3.Image = CType(resources.GetObject("angst3.Image"), System.Drawing.Image)
        Me.angst3.Location = New System.Drawing.Point(170, 116)
        Me.angst3.Name = "angst3"
        Me.angst3.Size = New System.Drawing.Size(60, 60)
        Me.angst3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst3.TabIndex = 1943
        Me.angst3.TabStop = False
        Me.angst3.Visible = False
        '
        'angst4
        '
        Me.angst4.BackColor = System.Drawing.SystemColors.Control
        Me.angst4.Image = CType(resources.GetObject("angst4.Image"), System.Drawing.Image)
        Me.angst4.Location = New System.Drawing.Point(235, 116)
        Me.angst4.Name = "angst4"
        Me.angst4.Size = New System.Drawing.Size(60, 60)
        Me.angst4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst4.TabIndex = 1942
        Me.angst4.TabStop = False
        Me.angst4.Visible = False
        '
        'angst5
        '
        Me.angst5.BackColor = System.Drawing.SystemColors.Control
        Me.angst5.Image = CType(resources.GetObject("angst5.Image"), System.Drawing.Image)
        Me.angst5.Location = New System.Drawing.Point(300, 116)
        Me.angst5.Name = "angst5"
        Me.angst5.Size = New System.Drawing.Size(60, 60)
        Me.angst5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst5.TabIndex = 1941
        Me.angst5.TabStop = False
        Me.angst5.Visible = False
        '
        'angst6
        '
        Me.angst6.BackColor = System.Drawing.SystemColors.Control
        Me.angst6.Image = CType(resources.GetObject("angst6.Image"), System.Drawing.Image)
        Me.angst6.Location = New System.Drawing.Point(488, 116)
        Me.angst6.Name = "angst6"
        Me.angst6.Size = New System.Drawing.Size(60, 60)
        Me.angst6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.angst6.TabIndex = 1940
        Me.angst6.TabStop = False
        Me.angst6.Visible = False
        '
        'zon10
        '
        Me.zon10.BackColor = System.Drawing.SystemColors.Control
        Me.zon10.Image = CType(resources.GetObject("zon10.Image"), System.Drawing.Image)
        Me.zon10.Location = New System.Drawing.Point(748, 116)
        Me.zon10.Name = "zon10"
        Me.zon10.Size = New System.Drawing.Size(60, 60)
        Me.zon10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon10.TabIndex = 1939
        Me.zon10.TabStop = False
        Me.zon10.Visible = False
        '
        'af2
        '
        Me.af2.BackColor = System.Drawing.Color.White
        Me.af2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af2.Location = New System.Drawing.Point(105, 116)
        Me.af2.Name = "af2"
        Me.af2.Size = New System.Drawing.Size(60, 60)
        Me.af2.TabIndex = 1938
        Me.af2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af2.Visible = False
        '
        'af3
        '
        Me.af3.BackColor = System.Drawing.Color.White
        Me.af3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af3.Location = New System.Drawing.Point(170, 116)
        Me.af3.Name = "af3"
        Me.af3.Size = New System.Drawing.Size(60, 60)
        Me.af3.TabIndex = 1937
        Me.af3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af3.Visible = False
        '
        'af4
        '
        Me.af4.BackColor = System.Drawing.Color.White
        Me.af4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af4.Location = New System.Drawing.Point(235, 116)
        Me.af4.Name = "af4"
        Me.af4.Size = New System.Drawing.Size(60, 60)
        Me.af4.TabIndex = 1936
        Me.af4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af4.Visible = False
        '
        'af5
        '
        Me.af5.BackColor = System.Drawing.Color.White
        Me.af5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af5.Location = New System.Drawing.Point(300, 116)
        Me.af5.Name = "af5"
        Me.af5.Size = New System.Drawing.Size(60, 60)
        Me.af5.TabIndex = 1935
        Me.af5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af5.Visible = False
        '
        'af6
        '
        Me.af6.BackColor = System.Drawing.Color.White
        Me.af6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af6.Location = New System.Drawing.Point(488, 116)
        Me.af6.Name = "af6"
        Me.af6.Size = New System.Drawing.Size(60, 60)
        Me.af6.TabIndex = 1934
        Me.af6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af6.Visible = False
        '
        'af7
        '
        Me.af7.BackColor = System.Drawing.Color.White
        Me.af7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af7.Location = New System.Drawing.Point(553, 116)
        Me.af7.Name = "af7"
        Me.af7.Size = New System.Drawing.Size(60, 60)
        Me.af7.TabIndex = 1933
        Me.af7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af7.Visible = False
        '
        'af8
        '
        Me.af8.BackColor = System.Drawing.Color.White
        Me.af8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af8.Location = New System.Drawing.Point(618, 116)
        Me.af8.Name = "af8"
        Me.af8.Size = New System.Drawing.Size(60, 60)
        Me.af8.TabIndex = 1932
        Me.af8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af8.Visible = False
        '
        'af9
        '
        Me.af9.BackColor = System.Drawing.Color.White
        Me.af9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af9.Location = New System.Drawing.Point(683, 116)
        Me.af9.Name = "af9"
        Me.af9.Size = New System.Drawing.Size(60, 60)
        Me.af9.TabIndex = 1931
        Me.af9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af9.Visible = False
        '
        'af10
        '
        Me.af10.BackColor = System.Drawing.Color.White
        Me.af10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af10.Location = New System.Drawing.Point(748, 116)
        Me.af10.Name = "af10"
        Me.af10.Size = New System.Drawing.Size(60, 60)
        Me.af10.TabIndex = 1930
        Me.af10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af10.Visible = False
        '
        'af1
        '
        Me.af1.BackColor = System.Drawing.Color.White
        Me.af1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.af1.Location = New System.Drawing.Point(40, 116)
        Me.af1.Name = "af1"
        Me.af1.Size = New System.Drawing.Size(60, 60)
        Me.af1.TabIndex = 1929
        Me.af1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.af1.Visible = False
        '
        'Panel03
        '
        Me.Panel03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel03.Controls.Add(Me.Panel3c)
        Me.Panel03.Controls.Add(Me.lbStokje4)
        Me.Panel03.Controls.Add(Me.lbStok2)
        Me.Panel03.Controls.Add(Me.lbStokje3)
        Me.Panel03.Controls.Add(Me.lbStok1)
        Me.Panel03.Controls.Add(Me.lbStokje2)
        Me.Panel03.Controls.Add(Me.lbStokje1)
        Me.Panel03.Controls.Add(Me.lbMin1)
        Me.Panel03.Controls.Add(Me.lbPlus1)
        Me.Panel03.Controls.Add(Me.beeld2)
        Me.Panel03.Controls.Add(Me.beeld1)
        Me.Panel03.Controls.Add(Me.Panel3b)
        Me.Panel03.Controls.Add(Me.panel3a)
        Me.Panel03.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03.Location = New System.Drawing.Point(3, 3)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(859, 522)
        Me.Panel03.TabIndex = 4358
        Me.Panel03.Visible = False
        '
        'Panel3c
        '
        Me.Panel3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3c.Controls.Add(Me.plus1b)
        Me.Panel3c.Controls.Add(Me.want1b)
        Me.Panel3c.Controls.Add(Me.ook1b)
        Me.Panel3c.Controls.Add(Me.min1b)
        Me.Panel3c.Controls.Add(Me.is2b)
        Me.Panel3c.Controls.Add(Me.is1b)
        Me.Panel3c.Controls.Add(Me.Label8)
        Me.Panel3c.Controls.Add(Me.som1b)
        Me.Panel3c.Controls.Add(Me.term2b)
        Me.Panel3c.Controls.Add(Me.term1b)
        Me.Panel3c.Controls.Add(Me.verschil1b)
        Me.Panel3c.Controls.Add(Me.aftrekker1b)
        Me.Panel3c.Controls.Add(Me.aftrektal1b)
        Me.Panel3c.Location = New System.Drawing.Point(20, 378)
        Me.Panel3c.Name = "Panel3c"
        Me.Panel3c.Size = New System.Drawing.Size(816, 129)
        Me.Panel3c.TabIndex = 2034
        Me.Panel3c.Visible = False
        '
        'plus1b
        '
        Me.plus1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1b.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1b.ForeColor = System.Drawing.Color.Blue
        Me.plus1b.Location = New System.Drawing.Point(309, 58)
        Me.plus1b.Name = "plus1b"
        Me.plus1b.Size = New System.Drawing.Size(48, 48)
        Me.plus1b.TabIndex = 2108
        Me.plus1b.Text = "+"
        Me.plus1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1b.Visible = False
        '
        'want1b
        '
        Me.want1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.want1b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.want1b.ForeColor = System.Drawing.Color.Red
        Me.want1b.Location = New System.Drawing.Point(29, 67)
        Me.want1b.Name = "want1b"
        Me.want1b.Size = New System.Drawing.Size(129, 48)
        Me.want1b.TabIndex = 2107
        Me.want1b.Text = "want"
        Me.want1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.want1b.Visible = False
        '
        'ook1b
        '
        Me.ook1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ook1b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook1b.ForeColor = System.Drawing.Color.Red
        Me.ook1b.Location = New System.Drawing.Point(29, 5)
        Me.ook1b.Name = "ook1b"
        Me.ook1b.Size = New System.Drawing.Size(103, 48)
        Me.ook1b.TabIndex = 2106
        Me.ook1b.Text = "ook"
        Me.ook1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ook1b.Visible = False
        '
        'min1b
        '
        Me.min1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min1b.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1b.ForeColor = System.Drawing.Color.Blue
        Me.min1b.Location = New System.Drawing.Point(310, -3)
        Me.min1b.Name = "min1b"
        Me.min1b.Size = New System.Drawing.Size(48, 48)
        Me.min1b.TabIndex = 2105
        Me.min1b.Text = "-"
        Me.min1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min1b.Visible = False
        '
        'is2b
        '
        Me.is2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is2b.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2b.ForeColor = System.Drawing.Color.Blue
        Me.is2b.Location = New System.Drawing.Point(537, 64)
        Me.is2b.Name = "is2b"
        Me.is2b.Size = New System.Drawing.Size(48, 48)
        Me.is2b.TabIndex = 2104
        Me.is2b.Text = "="
        Me.is2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is2b.Visible = False
        '
        'is1b
        '
        Me.is1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1b.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Blue
        Me.is1b.Location = New System.Drawing.Point(537, 4)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(48, 48)
        Me.is1b.TabIndex = 2103
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1b.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(47, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 48)
        Me.Label8.TabIndex = 1600
        Me.Label8.Text = "of"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Visible = False
        '
        'som1b
        '
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.Red
        Me.som1b.Location = New System.Drawing.Point(662, 70)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(75, 48)
        Me.som1b.TabIndex = 1597
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1b.Visible = False
        '
        'term2b
        '
        Me.term2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.term2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.term2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term2b.ForeColor = System.Drawing.Color.Black
        Me.term2b.Location = New System.Drawing.Point(409, 70)
        Me.term2b.Name = "term2b"
        Me.term2b.Size = New System.Drawing.Size(51, 48)
        Me.term2b.TabIndex = 1596
        Me.term2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term2b.Visible = False
        '
        'term1b
        '
        Me.term1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.term1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.term1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.term1b.ForeColor = System.Drawing.Color.SandyBrown
        Me.term1b.Location = New System.Drawing.Point(177, 70)
        Me.term1b.Name = "term1b"
        Me.term1b.Size = New System.Drawing.Size(75, 48)
        Me.term1b.TabIndex = 1595
        Me.term1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.term1b.Visible = False
        '
        'verschil1b
        '
        Me.verschil1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.verschil1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil1b.ForeColor = System.Drawing.Color.SandyBrown
        Me.verschil1b.Location = New System.Drawing.Point(662, 10)
        Me.verschil1b.Name = "verschil1b"
        Me.verschil1b.Size = New System.Drawing.Size(75, 48)
        Me.verschil1b.TabIndex = 1592
        Me.verschil1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil1b.Visible = False
        '
        'aftrekker1b
        '
        Me.aftrekker1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrekker1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrekker1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker1b.ForeColor = System.Drawing.Color.Black
        Me.aftrekker1b.Location = New System.Drawing.Point(409, 10)
        Me.aftrekker1b.Name = "aftrekker1b"
        Me.aftrekker1b.Size = New System.Drawing.Size(51, 48)
        Me.aftrekker1b.TabIndex = 1591
        Me.aftrekker1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker1b.Visible = False
        '
        'aftrektal1b
        '
        Me.aftrektal1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aftrektal1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aftrektal1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal1b.ForeColor = System.Drawing.Color.Red
        Me.aftrektal1b.Location = New System.Drawing.Point(177, 10)
        Me.aftrektal1b.Name = "aftrektal1b"
        Me.aftrektal1b.Size = New System.Drawing.Size(75, 48)
        Me.aftrektal1b.TabIndex = 1590
        Me.aftrektal1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektal1b.Visible = False
        '
        'lbStokje4
        '
        Me.lbStokje4.BackColor = System.Drawing.Color.Black
        Me.lbStokje4.Location = New System.Drawing.Point(481, 331)
        Me.lbStokje4.Name = "lbStokje4"
        Me.lbStokje4.Size = New System.Drawing.Size(15, 3)
        Me.lbStokje4.TabIndex = 2033
        Me.lbStokje4.Visible = False
        '
        'lbStok2
        '
        Me.lbStok2.BackColor = System.Drawing.Color.Black
        Me.lbStok2.Location = New System.Drawing.Point(496, 210)
        Me.lbStok2.Name = "lbStok2"
        Me.lbStok2.Size = New System.Drawing.Size(3, 124)
        Me.lbStok2.TabIndex = 2032
        Me.lbStok2.Visible = False
        '
        'lbStokje3
        '
        Me.lbStokje3.BackColor = System.Drawing.Color.Black
        Me.lbStokje3.Location = New System.Drawing.Point(183, 331)
        Me.lbStokje3.Name = "lbStokje3"
        Me.lbStokje3.Size = New System.Drawing.Size(15, 3)
        Me.lbStokje3.TabIndex = 2031
        Me.lbStokje3.Visible = False
        '
        'lbStok1
        '
        Me.lbStok1.BackColor = System.Drawing.Color.Black
        Me.lbStok1.Location = New System.Drawing.Point(183, 210)
        Me.lbStok1.Name = "lbStok1"
        Me.lbStok1.Size = New System.Drawing.Size(3, 124)
        Me.lbStok1.TabIndex = 2030
        Me.lbStok1.Visible = False
        '
        'lbStokje2
        '
        Me.lbStokje2.BackColor = System.Drawing.Color.Black
        Me.lbStokje2.Location = New System.Drawing.Point(458, 211)
        Me.lbStokje2.Name = "lbStokje2"
        Me.lbStokje2.Size = New System.Drawing.Size(3, 38)
        Me.lbStokje2.TabIndex = 2029
        Me.lbStokje2.Visible = False
        '
        'lbStokje1
        '
        Me.lbStokje1.BackColor = System.Drawing.Color.Black
        Me.lbStokje1.Location = New System.Drawing.Point(235, 211)
        Me.lbStokje1.Name = "lbStokje1"
        Me.lbStokje1.Size = New System.Drawing.Size(3, 38)
        Me.lbStokje1.TabIndex = 2028
        Me.lbStokje1.Visible = False
        '
        'lbMin1
        '
        Me.lbMin1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMin1.ForeColor = System.Drawing.Color.Blue
        Me.lbMin1.Location = New System.Drawing.Point(370, 115)
        Me.lbMin1.Name = "lbMin1"
        Me.lbMin1.Size = New System.Drawing.Size(48, 48)
        Me.lbMin1.TabIndex = 1955
        Me.lbMin1.Text = "-"
        Me.lbMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbMin1.Visible = False
        '
        'lbPlus1
        '
        Me.lbPlus1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPlus1.ForeColor = System.Drawing.Color.Blue
        Me.lbPlus1.Location = New System.Drawing.Point(370, 121)
        Me.lbPlus1.Name = "lbPlus1"
        Me.lbPlus1.Size = New System.Drawing.Size(48, 48)
        Me.lbPlus1.TabIndex = 1570
        Me.lbPlus1.Text = "+"
        Me.lbPlus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbPlus1.Visible = False
        '
        'beeld2
        '
        Me.beeld2.BackColor = System.Drawing.Color.White
        Me.beeld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.beeld2.Controls.Add(Me.Panel18)
        Me.beeld2.Location = New System.Drawing.Point(420, 66)
        Me.beeld2.Name = "beeld2"
        Me.beeld2.Size = New System.Drawing.Size(350, 145)
        Me.beeld2.TabIndex = 5
        Me.beeld2.Visible = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel18.Controls.Add(Me.Geel10)
        Me.Panel18.Controls.Add(Me.Geel9)
        Me.Panel18.Controls.Add(Me.Geel8)
        Me.Panel18.Controls.Add(Me.Geel7)
        Me.Panel18.Controls.Add(Me.Geel6)
        Me.Panel18.Controls.Add(Me.Geel5)
        Me.Panel18.Controls.Add(Me.Geel4)
        Me.Panel18.Controls.Add(Me.Geel3)
        Me.Panel18.Controls.Add(Me.Geel2)
        Me.Panel18.Controls.Add(Me.Geel1)
        Me.Panel18.Location = New System.Drawing.Point(4, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(341, 136)
        Me.Panel18.TabIndex = 6
        '
        'Geel10
        '
        Me.Geel10.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel10.Location = New System.Drawing.Point(280, 73)
        Me.Geel10.Name = "Geel10"
        Me.Geel10.Size = New System.Drawing.Size(50, 50)
        Me.Geel10.TabIndex = 1611
        Me.Geel10.Visible = False
        '
        'Geel9
        '
        Me.Geel9.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel9.Location = New System.Drawing.Point(280, 15)
        Me.Geel9.Name = "Geel9"
        Me.Geel9.Size = New System.Drawing.Size(50, 50)
        Me.Geel9.TabIndex = 1610
        Me.Geel9.Visible = False
        '
        'Geel8
        '
        Me.Geel8.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel8.Location = New System.Drawing.Point(201, 73)
        Me.Geel8.Name = "Geel8"
        Me.Geel8.Size = New System.Drawing.Size(50, 50)
        Me.Geel8.TabIndex = 1609
        Me.Geel8.Visible = False
        '
        'Geel7
        '
        Me.Geel7.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel7.Location = New System.Drawing.Point(201, 15)
        Me.Geel7.Name = "Geel7"
        Me.Geel7.Size = New System.Drawing.Size(50, 50)
        Me.Geel7.TabIndex = 1608
        Me.Geel7.Visible = False
        '
        'Geel6
        '
        Me.Geel6.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel6.Location = New System.Drawing.Point(144, 73)
        Me.Geel6.Name = "Geel6"
        Me.Geel6.Size = New System.Drawing.Size(50, 50)
        Me.Geel6.TabIndex = 1607
        Me.Geel6.Visible = False
        '
        'Geel5
        '
        Me.Geel5.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel5.Location = New System.Drawing.Point(144, 15)
        Me.Geel5.Name = "Geel5"
        Me.Geel5.Size = New System.Drawing.Size(50, 50)
        Me.Geel5.TabIndex = 1606
        Me.Geel5.Visible = False
        '
        'Geel4
        '
        Me.Geel4.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel4.Location = New System.Drawing.Point(66, 73)
        Me.Geel4.Name = "Geel4"
        Me.Geel4.Size = New System.Drawing.Size(50, 50)
        Me.Geel4.TabIndex = 1605
        Me.Geel4.Visible = False
        '
        'Geel3
        '
        Me.Geel3.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel3.Location = New System.Drawing.Point(66, 15)
        Me.Geel3.Name = "Geel3"
        Me.Geel3.Size = New System.Drawing.Size(50, 50)
        Me.Geel3.TabIndex = 1604
        Me.Geel3.Visible = False
        '
        'Geel2
        '
        Me.Geel2.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel2.Location = New System.Drawing.Point(8, 73)
        Me.Geel2.Name = "Geel2"
        Me.Geel2.Size = New System.Drawing.Size(50, 50)
        Me.Geel2.TabIndex = 1603
        Me.Geel2.Visible = False
        '
        'Geel1
        '
        Me.Geel1.BackColor = System.Drawing.Color.SandyBrown
        Me.Geel1.Location = New System.Drawing.Point(8, 15)
        Me.Geel1.Name = "Geel1"
        Me.Geel1.Size = New System.Drawing.Size(50, 50)
        Me.Geel1.TabIndex = 1602
        Me.Geel1.Visible = False
        '
        'beeld1
        '
        Me.beeld1.BackColor = System.Drawing.Color.White
        Me.beeld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.beeld1.Controls.Add(Me.panel6)
        Me.beeld1.Location = New System.Drawing.Point(20, 66)
        Me.beeld1.Name = "beeld1"
        Me.beeld1.Size = New System.Drawing.Size(350, 145)
        Me.beeld1.TabIndex = 4
        '
        'panel6
        '
        Me.panel6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.panel6.Controls.Add(Me.Rood9)
        Me.panel6.Controls.Add(Me.Rood8)
        Me.panel6.Controls.Add(Me.Rood7)
        Me.panel6.Controls.Add(Me.Rood6)
        Me.panel6.Controls.Add(Me.Rood5)
        Me.panel6.Controls.Add(Me.Rood4)
        Me.panel6.Controls.Add(Me.Rood3)
        Me.panel6.Controls.Add(Me.Rood2)
        Me.panel6.Controls.Add(Me.Rood1)
        Me.panel6.Controls.Add(Me.Rood10)
        Me.panel6.Location = New System.Drawing.Point(4, 3)
        Me.panel6.Name = "panel6"
        Me.panel6.Size = New System.Drawing.Size(341, 136)
        Me.panel6.TabIndex = 5
        '
        'Rood9
        '
        Me.Rood9.BackColor = System.Drawing.Color.Red
        Me.Rood9.Location = New System.Drawing.Point(280, 15)
        Me.Rood9.Name = "Rood9"
        Me.Rood9.Size = New System.Drawing.Size(50, 50)
        Me.Rood9.TabIndex = 1621
        Me.Rood9.Visible = False
        '
        'Rood8
        '
        Me.Rood8.BackColor = System.Drawing.Color.Red
        Me.Rood8.Location = New System.Drawing.Point(201, 73)
        Me.Rood8.Name = "Rood8"
        Me.Rood8.Size = New System.Drawing.Size(50, 50)
        Me.Rood8.TabIndex = 1620
        Me.Rood8.Visible = False
        '
        'Rood7
        '
        Me.Rood7.BackColor = System.Drawing.Color.Red
        Me.Rood7.Location = New System.Drawing.Point(201, 15)
        Me.Rood7.Name = "Rood7"
        Me.Rood7.Size = New System.Drawing.Size(50, 50)
        Me.Rood7.TabIndex = 1619
        Me.Rood7.Visible = False
        '
        'Rood6
        '
        Me.Rood6.BackColor = System.Drawing.Color.Red
        Me.Rood6.Location = New System.Drawing.Point(144, 73)
        Me.Rood6.Name = "Rood6"
        Me.Rood6.Size = New System.Drawing.Size(50, 50)
        Me.Rood6.TabIndex = 1618
        Me.Rood6.Visible = False
        '
        'Rood5
        '
        Me.Rood5.BackColor = System.Drawing.Color.Red
        Me.Rood5.Location = New System.Drawing.Point(144, 15)
        Me.Rood5.Name = "Rood5"
        Me.Rood5.Size = New System.Drawing.Size(50, 50)
        Me.Rood5.TabIndex = 1617
        Me.Rood5.Visible = False
        '
        'Rood4
        '
        Me.Rood4.BackColor = System.Drawing.Color.Red
        Me.Rood4.Location = New System.Drawing.Point(66, 73)
        Me.Rood4.Name = "Rood4"
        Me.Rood4.Size = New System.Drawing.Size(50, 50)
        Me.Rood4.TabIndex = 1616
        Me.Rood4.Visible = False
        '
        'Rood3
        '
        Me.Rood3.BackColor = System.Drawing.Color.Red
        Me.Rood3.Location = New System.Drawing.Point(66, 15)
        Me.Rood3.Name = "Rood3"
        Me.Rood3.Size = New System.Drawing.Size(50, 50)
        Me.Rood3.TabIndex = 1615
        Me.Rood3.Visible = False
        '
        'Rood2
        '
        Me.Rood2.BackColor = System.Drawing.Color.Red
        Me.Rood2.Location = New System.Drawing.Point(8, 73)
        Me.Rood2.Name = "Rood2"
        Me.Rood2.Size = New System.Drawing.Size(50, 50)
        Me.Rood2.TabIndex = 1614
        Me.Rood2.Visible = False
        '
        'Rood1
        '
        Me.Rood1.BackColor = System.Drawing.Color.Red
        Me.Rood1.Location = New System.Drawing.Point(8, 15)
        Me.Rood1.Name = "Rood1"
        Me.Rood1.Size = New System.Drawing.Size(50, 50)
        Me.Rood1.TabIndex = 1613
        Me.Rood1.Visible = False
        '
        'Rood10
        '
        Me.Rood10.BackColor = System.Drawing.Color.Red
        Me.Rood10.Location = New System.Drawing.Point(280, 73)
        Me.Rood10.Name = "Rood10"
        Me.Rood10.Size = New System.Drawing.Size(50, 50)
        Me.Rood10.TabIndex = 1612
        Me.Rood10.Visible = False
        '
        'Panel3b
        '
        Me.Panel3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3b.Controls.Add(Me.ook1)
        Me.Panel3b.Controls.Add(Me.lbIs4)
        Me.Panel3b.Controls.Add(Me.en2)
        Me.Panel3b.Controls.Add(Me.lbSom2)
        Me.Panel3b.Controls.Add(Me.lbSpl3)
        Me.Panel3b.Controls.Add(Me.lbSpl4)
        Me.Panel3b.Controls.Add(Me.lbIs3)
        Me.Panel3b.Controls.Add(Me.en1)
        Me.Panel3b.Controls.Add(Me.lbSom1)
        Me.Panel3b.Controls.Add(Me.lbSpl1)
        Me.Panel3b.Controls.Add(Me.lbSpl2)
        Me.Panel3b.Location = New System.Drawing.Point(20, 378)
        Me.Panel3b.Name = "Panel3b"
        Me.Panel3b.Size = New System.Drawing.Size(816, 129)
        Me.Panel3b.TabIndex = 3
        Me.Panel3b.Visible = False
        '
        'ook1
        '
        Me.ook1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ook1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook1.ForeColor = System.Drawing.Color.Red
        Me.ook1.Location = New System.Drawing.Point(47, 66)
        Me.ook1.Name = "ook1"
        Me.ook1.Size = New System.Drawing.Size(93, 48)
        Me.ook1.TabIndex = 1600
        Me.ook1.Text = "of"
        Me.ook1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ook1.Visible = False
        '
        'lbIs4
        '
        Me.lbIs4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs4.ForeColor = System.Drawing.Color.Blue
        Me.lbIs4.Location = New System.Drawing.Point(316, 65)
        Me.lbIs4.Name = "lbIs4"
        Me.lbIs4.Size = New System.Drawing.Size(78, 48)
        Me.lbIs4.TabIndex = 1599
        Me.lbIs4.Text = "is"
        Me.lbIs4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs4.Visible = False
        '
        'en2
        '
        Me.en2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Blue
        Me.en2.Location = New System.Drawing.Point(561, 65)
        Me.en2.Name = "en2"
        Me.en2.Size = New System.Drawing.Size(80, 48)
        Me.en2.TabIndex = 1598
        Me.en2.Text = "en"
        Me.en2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en2.Visible = False
        '
        'lbSom2
        '
        Me.lbSom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom2.ForeColor = System.Drawing.Color.Red
        Me.lbSom2.Location = New System.Drawing.Point(179, 66)
        Me.lbSom2.Name = "lbSom2"
        Me.lbSom2.Size = New System.Drawing.Size(75, 48)
        Me.lbSom2.TabIndex = 1597
        Me.lbSom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom2.Visible = False
        '
        'lbSpl3
        '
        Me.lbSpl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl3.ForeColor = System.Drawing.Color.Black
        Me.lbSpl3.Location = New System.Drawing.Point(462, 66)
        Me.lbSpl3.Name = "lbSpl3"
        Me.lbSpl3.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl3.TabIndex = 1596
        Me.lbSpl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl3.Visible = False
        '
        'lbSpl4
        '
        Me.lbSpl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl4.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbSpl4.Location = New System.Drawing.Point(680, 66)
        Me.lbSpl4.Name = "lbSpl4"
        Me.lbSpl4.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl4.TabIndex = 1595
        Me.lbSpl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl4.Visible = False
        '
        'lbIs3
        '
        Me.lbIs3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs3.ForeColor = System.Drawing.Color.Blue
        Me.lbIs3.Location = New System.Drawing.Point(316, 5)
        Me.lbIs3.Name = "lbIs3"
        Me.lbIs3.Size = New System.Drawing.Size(78, 48)
        Me.lbIs3.TabIndex = 1594
        Me.lbIs3.Text = "is"
        Me.lbIs3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbIs3.Visible = False
        '
        'en1
        '
        Me.en1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Blue
        Me.en1.Location = New System.Drawing.Point(561, 5)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(80, 48)
        Me.en1.TabIndex = 1593
        Me.en1.Text = "en"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en1.Visible = False
        '
        'lbSom1
        '
        Me.lbSom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbSom1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbSom1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSom1.ForeColor = System.Drawing.Color.Red
        Me.lbSom1.Location = New System.Drawing.Point(179, 6)
        Me.lbSom1.Name = "lbSom1"
        Me.lbSom1.Size = New System.Drawing.Size(75, 48)
        Me.lbSom1.TabIndex = 1592
        Me.lbSom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSom1.Visible = False
        '
        'lbSpl1
        '
        Me.lbSpl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl1.ForeColor = System.Drawing.Color.SandyBrown
        Me.lbSpl1.Location = New System.Drawing.Point(462, 6)
        Me.lbSpl1.Name = "lbSpl1"
        Me.lbSpl1.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl1.TabIndex = 1591
        Me.lbSpl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl1.Visible = False
        '
        'lbSpl2
        '
        Me.lbSpl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbSpl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbSpl2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpl2.ForeColor = System.Drawing.Color.Black
        Me.lbSpl2.Location = New System.Drawing.Point(680, 6)
        Me.lbSpl2.Name = "lbSpl2"
        Me.lbSpl2.Size = New System.Drawing.Size(51, 48)
        Me.lbSpl2.TabIndex = 1590
        Me.lbSpl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbSpl2.Visible = False
        '
        'panel3a
        '
        Me.panel3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.panel3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel3a.Controls.Add(Me.want1)
        Me.panel3a.Controls.Add(Me.lbIs1)
        Me.panel3a.Controls.Add(Me.lbMin2)
        Me.panel3a.Controls.Add(Me.lbIs2)
        Me.panel3a.Controls.Add(Me.lbMin3)
        Me.panel3a.Controls.Add(Me.lbVerschil2)
        Me.panel3a.Controls.Add(Me.lbAftrektal2)
        Me.panel3a.Controls.Add(Me.lbAftrekker2)
        Me.panel3a.Controls.Add(Me.lbVerschil1)
        Me.panel3a.Controls.Add(Me.lbAftrekker1)
        Me.panel3a.Controls.Add(Me.lbAftrektal1)
        Me.panel3a.Controls.Add(Me.lbPlus2)
        Me.panel3a.Controls.Add(Me.ook)
        Me.panel3a.Controls.Add(Me.lbPlus3)
        Me.panel3a.Location = New System.Drawing.Point(20, 238)
        Me.panel3a.Name = "panel3a"
        Me.panel3a.Size = New System.Drawing.Size(816, 129)
        Me.panel3a.TabIndex = 2
        '
        'want1
        '
        Me.want1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.want1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.want1.ForeColor = System.Drawing.Color.Red
        Me.want1.Location = New System.Drawing.Point(29, 67)
        Me.want1.Name = "want1"
        Me.want1.Size = New System.Drawing.Size(129, 48)
        Me.want1.TabIndex = 2114
        Me.want1.Text = "want"
        Me.want1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.want1.Visible = False
        '
        'lbIs1
        '
        Me.lbIs1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbIs1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIs1.ForeColor = System.Drawing.Color.Blue
        Me.lbIs1.Location = New System.Drawing.Point(536, 3)
        Me.lbIs1.Name = "lbIs1"
        Me.lbIs1.Size = New System.Drawing.Size(48, 48)
    End Sub

End Class
