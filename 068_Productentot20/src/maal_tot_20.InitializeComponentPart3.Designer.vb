Partial Class maal_tot_20
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maal_tot_20))
        Me.stap1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(5, 5)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(620, 40)
        Me.stap1.TabIndex = 3898
        Me.stap1.Text = "Hoeveel groepjes zie je ?"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2b1
        '
        Me.Panel2b1.BackColor = System.Drawing.Color.Black
        Me.Panel2b1.Controls.Add(Me.prod1ae)
        Me.Panel2b1.Controls.Add(Me.prod1at)
        Me.Panel2b1.Controls.Add(Me.fac4a)
        Me.Panel2b1.Controls.Add(Me.fac3a)
        Me.Panel2b1.Controls.Add(Me.maal1a)
        Me.Panel2b1.Controls.Add(Me.is1a)
        Me.Panel2b1.Location = New System.Drawing.Point(626, 86)
        Me.Panel2b1.Name = "Panel2b1"
        Me.Panel2b1.Size = New System.Drawing.Size(224, 40)
        Me.Panel2b1.TabIndex = 3
        '
        'prod1ae
        '
        Me.prod1ae.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1ae.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1ae.ForeColor = System.Drawing.Color.Magenta
        Me.prod1ae.Location = New System.Drawing.Point(200, 2)
        Me.prod1ae.Name = "prod1ae"
        Me.prod1ae.Size = New System.Drawing.Size(22, 36)
        Me.prod1ae.TabIndex = 3909
        Me.prod1ae.Text = "8"
        Me.prod1ae.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1at
        '
        Me.prod1at.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1at.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1at.ForeColor = System.Drawing.Color.Magenta
        Me.prod1at.Location = New System.Drawing.Point(178, 2)
        Me.prod1at.Name = "prod1at"
        Me.prod1at.Size = New System.Drawing.Size(22, 36)
        Me.prod1at.TabIndex = 3908
        Me.prod1at.Text = "8"
        Me.prod1at.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fac4a
        '
        Me.fac4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac4a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4a.ForeColor = System.Drawing.Color.Red
        Me.fac4a.Location = New System.Drawing.Point(62, 2)
        Me.fac4a.Name = "fac4a"
        Me.fac4a.Size = New System.Drawing.Size(30, 36)
        Me.fac4a.TabIndex = 3907
        Me.fac4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3a
        '
        Me.fac3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3a.ForeColor = System.Drawing.Color.Blue
        Me.fac3a.Location = New System.Drawing.Point(2, 2)
        Me.fac3a.Name = "fac3a"
        Me.fac3a.Size = New System.Drawing.Size(30, 36)
        Me.fac3a.TabIndex = 3906
        Me.fac3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1a
        '
        Me.maal1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1a.ForeColor = System.Drawing.Color.Black
        Me.maal1a.Location = New System.Drawing.Point(32, 2)
        Me.maal1a.Name = "maal1a"
        Me.maal1a.Size = New System.Drawing.Size(30, 36)
        Me.maal1a.TabIndex = 3905
        Me.maal1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1a
        '
        Me.is1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a.ForeColor = System.Drawing.Color.Black
        Me.is1a.Location = New System.Drawing.Point(92, 2)
        Me.is1a.Name = "is1a"
        Me.is1a.Size = New System.Drawing.Size(86, 36)
        Me.is1a.TabIndex = 3904
        Me.is1a.Text = "="
        Me.is1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb1a
        '
        Me.vb1a.BackColor = System.Drawing.Color.Navy
        Me.vb1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb1a.Location = New System.Drawing.Point(491, 11)
        Me.vb1a.Name = "vb1a"
        Me.vb1a.Size = New System.Drawing.Size(370, 150)
        Me.vb1a.TabIndex = 3943
        Me.vb1a.Text = " V O O R B E E L D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "§     §     §     §     §" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "----------" & "----------" & _
    "------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "§     §     §     §     §" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "----------" & "----------" & _
    "------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "§     §     §     §     §"
        Me.vb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb4a
        '
        Me.vb4a.BackColor = System.Drawing.Color.Navy
        Me.vb4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb4a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb4a.ForeColor = System.Drawing.Color.SandyBrown
        Me.vb4a.Location = New System.Drawing.Point(491, 245)
        Me.vb4a.Name = "vb4a"
        Me.vb4a.Size = New System.Drawing.Size(370, 45)
        Me.vb4a.TabIndex = 3942
        Me.vb4a.Text = " Dus tel ik  3 x 5  =   15  figuren."
        Me.vb4a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb3a
        '
        Me.vb3a.BackColor = System.Drawing.Color.Navy
        Me.vb3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb3a.ForeColor = System.Drawing.Color.White
        Me.vb3a.Location = New System.Drawing.Point(491, 203)
        Me.vb3a.Name = "vb3a"
        Me.vb3a.Size = New System.Drawing.Size(370, 45)
        Me.vb3a.TabIndex = 3941
        Me.vb3a.Text = " Ik  tel    5   figuren in elke groep."
        Me.vb3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vb2a
        '
        Me.vb2a.BackColor = System.Drawing.Color.Navy
        Me.vb2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb2a.ForeColor = System.Drawing.Color.White
        Me.vb2a.Location = New System.Drawing.Point(491, 162)
        Me.vb2a.Name = "vb2a"
        Me.vb2a.Size = New System.Drawing.Size(370, 45)
        Me.vb2a.TabIndex = 3940
        Me.vb2a.Text = " Ik  zie   3   groepjes."
        Me.vb2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'v7
        '
        Me.v7.BackColor = System.Drawing.Color.Black
        Me.v7.Location = New System.Drawing.Point(440, 10)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(2, 280)
        Me.v7.TabIndex = 3939
        Me.v7.Visible = False
        '
        'h5
        '
        Me.h5.BackColor = System.Drawing.Color.Black
        Me.h5.ForeColor = System.Drawing.Color.Black
        Me.h5.Location = New System.Drawing.Point(20, 290)
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(420, 2)
        Me.h5.TabIndex = 3938
        Me.h5.Visible = False
        '
        'blij35
        '
        Me.blij35.BackColor = System.Drawing.Color.LightGreen
        Me.blij35.Image = CType(resources.GetObject("blij35.Image"), System.Drawing.Image)
        Me.blij35.Location = New System.Drawing.Point(389, 241)
        Me.blij35.Name = "blij35"
        Me.blij35.Size = New System.Drawing.Size(40, 40)
        Me.blij35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij35.TabIndex = 3937
        Me.blij35.TabStop = False
        Me.blij35.Visible = False
        '
        'blij34
        '
        Me.blij34.BackColor = System.Drawing.Color.LightGreen
        Me.blij34.Image = CType(resources.GetObject("blij34.Image"), System.Drawing.Image)
        Me.blij34.Location = New System.Drawing.Point(328, 241)
        Me.blij34.Name = "blij34"
        Me.blij34.Size = New System.Drawing.Size(40, 40)
        Me.blij34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij34.TabIndex = 3936
        Me.blij34.TabStop = False
        Me.blij34.Visible = False
        '
        'blij33
        '
        Me.blij33.BackColor = System.Drawing.Color.LightGreen
        Me.blij33.Image = CType(resources.GetObject("blij33.Image"), System.Drawing.Image)
        Me.blij33.Location = New System.Drawing.Point(266, 241)
        Me.blij33.Name = "blij33"
        Me.blij33.Size = New System.Drawing.Size(40, 40)
        Me.blij33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij33.TabIndex = 3935
        Me.blij33.TabStop = False
        Me.blij33.Visible = False
        '
        'blij32
        '
        Me.blij32.BackColor = System.Drawing.Color.LightGreen
        Me.blij32.Image = CType(resources.GetObject("blij32.Image"), System.Drawing.Image)
        Me.blij32.Location = New System.Drawing.Point(205, 241)
        Me.blij32.Name = "blij32"
        Me.blij32.Size = New System.Drawing.Size(40, 40)
        Me.blij32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij32.TabIndex = 3934
        Me.blij32.TabStop = False
        Me.blij32.Visible = False
        '
        'blij31
        '
        Me.blij31.BackColor = System.Drawing.Color.LightGreen
        Me.blij31.Image = CType(resources.GetObject("blij31.Image"), System.Drawing.Image)
        Me.blij31.Location = New System.Drawing.Point(143, 241)
        Me.blij31.Name = "blij31"
        Me.blij31.Size = New System.Drawing.Size(40, 40)
        Me.blij31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij31.TabIndex = 3933
        Me.blij31.TabStop = False
        Me.blij31.Visible = False
        '
        'blij30
        '
        Me.blij30.BackColor = System.Drawing.Color.LightGreen
        Me.blij30.Image = CType(resources.GetObject("blij30.Image"), System.Drawing.Image)
        Me.blij30.Location = New System.Drawing.Point(82, 241)
        Me.blij30.Name = "blij30"
        Me.blij30.Size = New System.Drawing.Size(40, 40)
        Me.blij30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij30.TabIndex = 3932
        Me.blij30.TabStop = False
        Me.blij30.Visible = False
        '
        'blij29
        '
        Me.blij29.BackColor = System.Drawing.Color.LightGreen
        Me.blij29.Image = CType(resources.GetObject("blij29.Image"), System.Drawing.Image)
        Me.blij29.Location = New System.Drawing.Point(22, 241)
        Me.blij29.Name = "blij29"
        Me.blij29.Size = New System.Drawing.Size(40, 40)
        Me.blij29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij29.TabIndex = 3931
        Me.blij29.TabStop = False
        Me.blij29.Visible = False
        '
        'blij28
        '
        Me.blij28.BackColor = System.Drawing.Color.LightGreen
        Me.blij28.Image = CType(resources.GetObject("blij28.Image"), System.Drawing.Image)
        Me.blij28.Location = New System.Drawing.Point(389, 182)
        Me.blij28.Name = "blij28"
        Me.blij28.Size = New System.Drawing.Size(40, 40)
        Me.blij28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij28.TabIndex = 3930
        Me.blij28.TabStop = False
        Me.blij28.Visible = False
        '
        'blij27
        '
        Me.blij27.BackColor = System.Drawing.Color.LightGreen
        Me.blij27.Image = CType(resources.GetObject("blij27.Image"), System.Drawing.Image)
        Me.blij27.Location = New System.Drawing.Point(328, 182)
        Me.blij27.Name = "blij27"
        Me.blij27.Size = New System.Drawing.Size(40, 40)
        Me.blij27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij27.TabIndex = 3929
        Me.blij27.TabStop = False
        Me.blij27.Visible = False
        '
        'blij26
        '
        Me.blij26.BackColor = System.Drawing.Color.LightGreen
        Me.blij26.Image = CType(resources.GetObject("blij26.Image"), System.Drawing.Image)
        Me.blij26.Location = New System.Drawing.Point(266, 182)
        Me.blij26.Name = "blij26"
        Me.blij26.Size = New System.Drawing.Size(40, 40)
        Me.blij26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij26.TabIndex = 3928
        Me.blij26.TabStop = False
        Me.blij26.Visible = False
        '
        'blij25
        '
        Me.blij25.BackColor = System.Drawing.Color.LightGreen
        Me.blij25.Image = CType(resources.GetObject("blij25.Image"), System.Drawing.Image)
        Me.blij25.Location = New System.Drawing.Point(205, 182)
        Me.blij25.Name = "blij25"
        Me.blij25.Size = New System.Drawing.Size(40, 40)
        Me.blij25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij25.TabIndex = 3927
        Me.blij25.TabStop = False
        Me.blij25.Visible = False
        '
        'blij24
        '
        Me.blij24.BackColor = System.Drawing.Color.LightGreen
        Me.blij24.Image = CType(resources.GetObject("blij24.Image"), System.Drawing.Image)
        Me.blij24.Location = New System.Drawing.Point(143, 182)
        Me.blij24.Name = "blij24"
        Me.blij24.Size = New System.Drawing.Size(40, 40)
        Me.blij24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij24.TabIndex = 3926
        Me.blij24.TabStop = False
        Me.blij24.Visible = False
        '
        'h4
        '
        Me.h4.BackColor = System.Drawing.Color.Black
        Me.h4.ForeColor = System.Drawing.Color.Black
        Me.h4.Location = New System.Drawing.Point(20, 230)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(420, 2)
        Me.h4.TabIndex = 3925
        Me.h4.Visible = False
        '
        'blij23
        '
        Me.blij23.BackColor = System.Drawing.Color.LightGreen
        Me.blij23.Image = CType(resources.GetObject("blij23.Image"), System.Drawing.Image)
        Me.blij23.Location = New System.Drawing.Point(82, 182)
        Me.blij23.Name = "blij23"
        Me.blij23.Size = New System.Drawing.Size(40, 40)
        Me.blij23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij23.TabIndex = 3924
        Me.blij23.TabStop = False
        Me.blij23.Visible = False
        '
        'blij22
        '
        Me.blij22.BackColor = System.Drawing.Color.LightGreen
        Me.blij22.Image = CType(resources.GetObject("blij22.Image"), System.Drawing.Image)
        Me.blij22.Location = New System.Drawing.Point(22, 182)
        Me.blij22.Name = "blij22"
        Me.blij22.Size = New System.Drawing.Size(40, 40)
        Me.blij22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij22.TabIndex = 3923
        Me.blij22.TabStop = False
        Me.blij22.Visible = False
        '
        'blij21
        '
        Me.blij21.BackColor = System.Drawing.Color.LightGreen
        Me.blij21.Image = CType(resources.GetObject("blij21.Image"), System.Drawing.Image)
        Me.blij21.Location = New System.Drawing.Point(389, 122)
        Me.blij21.Name = "blij21"
        Me.blij21.Size = New System.Drawing.Size(40, 40)
        Me.blij21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij21.TabIndex = 3922
        Me.blij21.TabStop = False
        Me.blij21.Visible = False
        '
        'blij20
        '
        Me.blij20.BackColor = System.Drawing.Color.LightGreen
        Me.blij20.Image = CType(resources.GetObject("blij20.Image"), System.Drawing.Image)
        Me.blij20.Location = New System.Drawing.Point(328, 122)
        Me.blij20.Name = "blij20"
        Me.blij20.Size = New System.Drawing.Size(40, 40)
        Me.blij20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij20.TabIndex = 3921
        Me.blij20.TabStop = False
        Me.blij20.Visible = False
        '
        'blij19
        '
        Me.blij19.BackColor = System.Drawing.Color.LightGreen
        Me.blij19.Image = CType(resources.GetObject("blij19.Image"), System.Drawing.Image)
        Me.blij19.Location = New System.Drawing.Point(266, 122)
        Me.blij19.Name = "blij19"
        Me.blij19.Size = New System.Drawing.Size(40, 40)
        Me.blij19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij19.TabIndex = 3920
        Me.blij19.TabStop = False
        Me.blij19.Visible = False
        '
        'blij18
        '
        Me.blij18.BackColor = System.Drawing.Color.LightGreen
        Me.blij18.Image = CType(resources.GetObject("blij18.Image"), System.Drawing.Image)
        Me.blij18.Location = New System.Drawing.Point(205, 122)
        Me.blij18.Name = "blij18"
        Me.blij18.Size = New System.Drawing.Size(40, 40)
        Me.blij18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij18.TabIndex = 3919
        Me.blij18.TabStop = False
        Me.blij18.Visible = False
        '
        'blij17
        '
        Me.blij17.BackColor = System.Drawing.Color.LightGreen
        Me.blij17.Image = CType(resources.GetObject("blij17.Image"), System.Drawing.Image)
        Me.blij17.Location = New System.Drawing.Point(143, 122)
        Me.blij17.Name = "blij17"
        Me.blij17.Size = New System.Drawing.Size(40, 40)
        Me.blij17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij17.TabIndex = 3918
        Me.blij17.TabStop = False
        Me.blij17.Visible = False
        '
        'h3
        '
        Me.h3.BackColor = System.Drawing.Color.Black
        Me.h3.ForeColor = System.Drawing.Color.Black
        Me.h3.Location = New System.Drawing.Point(20, 170)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(420, 2)
        Me.h3.TabIndex = 3917
        Me.h3.Visible = False
        '
        'blij16
        '
        Me.blij16.BackColor = System.Drawing.Color.LightGreen
        Me.blij16.Image = CType(resources.GetObject("blij16.Image"), System.Drawing.Image)
        Me.blij16.Location = New System.Drawing.Point(82, 122)
        Me.blij16.Name = "blij16"
        Me.blij16.Size = New System.Drawing.Size(40, 40)
        Me.blij16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij16.TabIndex = 3916
        Me.blij16.TabStop = False
        Me.blij16.Visible = False
        '
        'blij15
        '
        Me.blij15.BackColor = System.Drawing.Color.LightGreen
        Me.blij15.Image = CType(resources.GetObject("blij15.Image"), System.Drawing.Image)
        Me.blij15.Location = New System.Drawing.Point(22, 122)
        Me.blij15.Name = "blij15"
        Me.blij15.Size = New System.Drawing.Size(40, 40)
        Me.blij15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij15.TabIndex = 3915
        Me.blij15.TabStop = False
        Me.blij15.Visible = False
        '
        'blij14
        '
        Me.blij14.BackColor = System.Drawing.Color.LightGreen
        Me.blij14.Image = CType(resources.GetObject("blij14.Image"), System.Drawing.Image)
        Me.blij14.Location = New System.Drawing.Point(389, 66)
        Me.blij14.Name = "blij14"
        Me.blij14.Size = New System.Drawing.Size(40, 40)
        Me.blij14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij14.TabIndex = 3914
        Me.blij14.TabStop = False
        Me.blij14.Visible = False
        '
        'blij13
        '
        Me.blij13.BackColor = System.Drawing.Color.LightGreen
        Me.blij13.Image = CType(resources.GetObject("blij13.Image"), System.Drawing.Image)
        Me.blij13.Location = New System.Drawing.Point(328, 66)
        Me.blij13.Name = "blij13"
        Me.blij13.Size = New System.Drawing.Size(40, 40)
        Me.blij13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij13.TabIndex = 3913
        Me.blij13.TabStop = False
        Me.blij13.Visible = False
        '
        'blij12
        '
        Me.blij12.BackColor = System.Drawing.Color.LightGreen
        Me.blij12.Image = CType(resources.GetObject("blij12.Image"), System.Drawing.Image)
        Me.blij12.Location = New System.Drawing.Point(266, 66)
        Me.blij12.Name = "blij12"
        Me.blij12.Size = New System.Drawing.Size(40, 40)
        Me.blij12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij12.TabIndex = 3912
        Me.blij12.TabStop = False
        Me.blij12.Visible = False
        '
        'blij11
        '
        Me.blij11.BackColor = System.Drawing.Color.LightGreen
        Me.blij11.Image = CType(resources.GetObject("blij11.Image"), System.Drawing.Image)
        Me.blij11.Location = New System.Drawing.Point(205, 66)
        Me.blij11.Name = "blij11"
        Me.blij11.Size = New System.Drawing.Size(40, 40)
        Me.blij11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij11.TabIndex = 3911
        Me.blij11.TabStop = False
        Me.blij11.Visible = False
        '
        'blij10
        '
        Me.blij10.BackColor = System.Drawing.Color.LightGreen
        Me.blij10.Image = CType(resources.GetObject("blij10.Image"), System.Drawing.Image)
        Me.blij10.Location = New System.Drawing.Point(143, 66)
        Me.blij10.Name = "blij10"
        Me.blij10.Size = New System.Drawing.Size(40, 40)
        Me.blij10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij10.TabIndex = 3910
        Me.blij10.TabStop = False
        Me.blij10.Visible = False
        '
        'h2
        '
        Me.h2.BackColor = System.Drawing.Color.Black
        Me.h2.ForeColor = System.Drawing.Color.Black
        Me.h2.Location = New System.Drawing.Point(20, 112)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(420, 2)
        Me.h2.TabIndex = 3909
        Me.h2.Visible = False
        '
        'blij9
        '
        Me.blij9.BackColor = System.Drawing.Color.LightGreen
        Me.blij9.Image = CType(resources.GetObject("blij9.Image"), System.Drawing.Image)
        Me.blij9.Location = New System.Drawing.Point(82, 66)
        Me.blij9.Name = "blij9"
        Me.blij9.Size = New System.Drawing.Size(40, 40)
        Me.blij9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij9.TabIndex = 3908
        Me.blij9.TabStop = False
        Me.blij9.Visible = False
        '
        'blij8
        '
        Me.blij8.BackColor = System.Drawing.Color.LightGreen
        Me.blij8.Image = CType(resources.GetObject("blij8.Image"), System.Drawing.Image)
        Me.blij8.Location = New System.Drawing.Point(22, 66)
        Me.blij8.Name = "blij8"
        Me.blij8.Size = New System.Drawing.Size(40, 40)
        Me.blij8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij8.TabIndex = 3907
        Me.blij8.TabStop = False
        Me.blij8.Visible = False
        '
        'v5
        '
        Me.v5.BackColor = System.Drawing.Color.Black
        Me.v5.Location = New System.Drawing.Point(316, 10)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(2, 280)
        Me.v5.TabIndex = 3906
        Me.v5.Visible = False
        '
        'v6
        '
        Me.v6.BackColor = System.Drawing.Color.Black
        Me.v6.Location = New System.Drawing.Point(378, 10)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(2, 280)
        Me.v6.TabIndex = 3905
        Me.v6.Visible = False
        '
        'blij7
        '
        Me.blij7.BackColor = System.Drawing.Color.LightGreen
        Me.blij7.Image = CType(resources.GetObject("blij7.Image"), System.Drawing.Image)
        Me.blij7.Location = New System.Drawing.Point(388, 7)
        Me.blij7.Name = "blij7"
        Me.blij7.Size = New System.Drawing.Size(40, 40)
        Me.blij7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij7.TabIndex = 3904
        Me.blij7.TabStop = False
        Me.blij7.Visible = False
        '
        'blij6
        '
        Me.blij6.BackColor = System.Drawing.Color.LightGreen
        Me.blij6.Image = CType(resources.GetObject("blij6.Image"), System.Drawing.Image)
        Me.blij6.Location = New System.Drawing.Point(328, 7)
        Me.blij6.Name = "blij6"
        Me.blij6.Size = New System.Drawing.Size(40, 40)
        Me.blij6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij6.TabIndex = 3903
        Me.blij6.TabStop = False
        Me.blij6.Visible = False
        '
        'v4
        '
        Me.v4.BackColor = System.Drawing.Color.Black
        Me.v4.Location = New System.Drawing.Point(254, 10)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(2, 280)
        Me.v4.TabIndex = 3902
        Me.v4.Visible = False
        '
        'blij5
        '
        Me.blij5.BackColor = System.Drawing.Color.LightGreen
        Me.blij5.Image = CType(resources.GetObject("blij5.Image"), System.Drawing.Image)
        Me.blij5.Location = New System.Drawing.Point(266, 7)
        Me.blij5.Name = "blij5"
        Me.blij5.Size = New System.Drawing.Size(40, 40)
        Me.blij5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij5.TabIndex = 3901
        Me.blij5.TabStop = False
        Me.blij5.Visible = False
        '
        'v2
        '
        Me.v2.BackColor = System.Drawing.Color.Black
        Me.v2.Location = New System.Drawing.Point(132, 10)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(2, 280)
        Me.v2.TabIndex = 3900
        Me.v2.Visible = False
        '
        'v3
        '
        Me.v3.BackColor = System.Drawing.Color.Black
        Me.v3.Location = New System.Drawing.Point(193, 10)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(2, 280)
        Me.v3.TabIndex = 3899
        Me.v3.Visible = False
        '
        'blij4
        '
        Me.blij4.BackColor = System.Drawing.Color.LightGreen
        Me.blij4.Image = CType(resources.GetObject("blij4.Image"), System.Drawing.Image)
        Me.blij4.Location = New System.Drawing.Point(205, 7)
        Me.blij4.Name = "blij4"
        Me.blij4.Size = New System.Drawing.Size(40, 40)
        Me.blij4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij4.TabIndex = 3898
        Me.blij4.TabStop = False
        Me.blij4.Visible = False
        '
        'blij3
        '
        Me.blij3.BackColor = System.Drawing.Color.LightGreen
        Me.blij3.Image = CType(resources.GetObject("blij3.Image"), System.Drawing.Image)
        Me.blij3.Location = New System.Drawing.Point(143, 7)
        Me.blij3.Name = "blij3"
        Me.blij3.Size = New System.Drawing.Size(40, 40)
        Me.blij3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij3.TabIndex = 3897
        Me.blij3.TabStop = False
        Me.blij3.Visible = False
        '
        'h1
        '
        Me.h1.BackColor = System.Drawing.Color.Black
        Me.h1.ForeColor = System.Drawing.Color.Black
        Me.h1.Location = New System.Drawing.Point(20, 56)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(420, 2)
        Me.h1.TabIndex = 3896
        Me.h1.Visible = False
        '
        'v1
        '
        Me.v1.BackColor = System.Drawing.Color.Black
        Me.v1.Location = New System.Drawing.Point(70, 10)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(2, 280)
        Me.v1.TabIndex = 3895
        Me.v1.Visible = False
        '
        'blij2
        '
        Me.blij2.BackColor = System.Drawing.Color.LightGreen
        Me.blij2.Image = CType(resources.GetObject("blij2.Image"), System.Drawing.Image)
        Me.blij2.Location = New System.Drawing.Point(82, 7)
        Me.blij2.Name = "blij2"
        Me.blij2.Size = New System.Drawing.Size(40, 40)
        Me.blij2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij2.TabIndex = 3894
        Me.blij2.TabStop = False
        Me.blij2.Visible = False
        '
        'blij1
        '
        Me.blij1.BackColor = System.Drawing.Color.LightGreen
        Me.blij1.Image = CType(resources.GetObject("blij1.Image"), System.Drawing.Image)
        Me.blij1.Location = New System.Drawing.Point(22, 7)
        Me.blij1.Name = "blij1"
        Me.blij1.Size = New System.Drawing.Size(40, 40)
        Me.blij1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.blij1.TabIndex = 3893
        Me.blij1.TabStop = False
        Me.blij1.Visible = False
        '
        'Panel04
        '
        Me.Panel04.BackColor = System.Drawing.Color.Black
        Me.Panel04.Controls.Add(Me.lb6)
        Me.Panel04.Controls.Add(Me.lb7)
        Me.Panel04.Controls.Add(Me.lb8)
        Me.Panel04.Controls.Add(Me.lb10)
        Me.Panel04.Controls.Add(Me.lb11)
        Me.Panel04.Controls.Add(Me.lb12)
        Me.Panel04.Controls.Add(Me.lb18)
        Me.Panel04.Controls.Add(Me.lb19)
        Me.Panel04.Controls.Add(Me.lb20)
        Me.Panel04.Controls.Add(Me.lb14)
        Me.Panel04.Controls.Add(Me.lb15)
        Me.Panel04.Controls.Add(Me.lb16)
        Me.Panel04.Controls.Add(Me.lb13)
        Me.Panel04.Controls.Add(Me.lb17)
        Me.Panel04.Controls.Add(Me.lb2)
        Me.Panel04.Controls.Add(Me.lb3)
        Me.Panel04.Controls.Add(Me.lb4)
        Me.Panel04.Controls.Add(Me.lb5)
        Me.Panel04.Controls.Add(Me.lb9)
        Me.Panel04.Controls.Add(Me.lb1)
        Me.Panel04.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel04.Location = New System.Drawing.Point(13, 95)
        Me.Panel04.Name = "Panel04"
        Me.Panel04.Size = New System.Drawing.Size(878, 463)
        Me.Panel04.TabIndex = 4396
        Me.Panel04.Visible = False
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Location = New System.Drawing.Point(221, 95)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(217, 90)
        Me.lb6.TabIndex = 3982
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Location = New System.Drawing.Point(439, 95)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(217, 90)
        Me.lb7.TabIndex = 3981
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Location = New System.Drawing.Point(657, 95)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(218, 90)
        Me.lb8.TabIndex = 3980
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Location = New System.Drawing.Point(221, 186)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(217, 91)
        Me.lb10.TabIndex = 3979
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Blue
        Me.lb11.Location = New System.Drawing.Point(439, 186)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(217, 91)
        Me.lb11.TabIndex = 3978
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Blue
        Me.lb12.Location = New System.Drawing.Point(657, 186)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(218, 91)
        Me.lb12.TabIndex = 3977
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Blue
        Me.lb18.Location = New System.Drawing.Point(221, 370)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(217, 92)
        Me.lb18.TabIndex = 3976
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Blue
        Me.lb19.Location = New System.Drawing.Point(439, 370)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(217, 92)
        Me.lb19.TabIndex = 3975
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Blue
        Me.lb20.Location = New System.Drawing.Point(657, 370)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(218, 92)
        Me.lb20.TabIndex = 3974
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Blue
        Me.lb14.Location = New System.Drawing.Point(221, 278)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(217, 91)
        Me.lb14.TabIndex = 3973
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Blue
        Me.lb15.Location = New System.Drawing.Point(439, 278)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(217, 91)
        Me.lb15.TabIndex = 3972
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Blue
        Me.lb16.Location = New System.Drawing.Point(657, 278)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(218, 91)
        Me.lb16.TabIndex = 3971
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Blue
        Me.lb13.Location = New System.Drawing.Point(3, 278)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(217, 91)
        Me.lb13.TabIndex = 3970
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Blue
        Me.lb17.Location = New System.Drawing.Point(3, 370)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(217, 92)
        Me.lb17.TabIndex = 3969
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Location = New System.Drawing.Point(221, 4)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(217, 90)
        Me.lb2.TabIndex = 3968
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Location = New System.Drawing.Point(439, 4)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(217, 90)
        Me.lb3.TabIndex = 3967
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Location = New System.Drawing.Point(657, 4)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(218, 90)
        Me.lb4.TabIndex = 3966
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Location = New System.Drawing.Point(3, 95)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(217, 90)
        Me.lb5.TabIndex = 3965
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Location = New System.Drawing.Point(3, 186)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(217, 91)
        Me.lb9.TabIndex = 3964
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Location = New System.Drawing.Point(3, 4)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(217, 90)
        Me.lb1.TabIndex = 3963
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel05
        '
        Me.Panel05.BackColor = System.Drawing.Color.Moccasin
        Me.Panel05.Controls.Add(Me.v40)
        Me.Panel05.Controls.Add(Me.v39)
        Me.Panel05.Controls.Add(Me.v38)
        Me.Panel05.Controls.Add(Me.v37)
        Me.Panel05.Controls.Add(Me.v36)
        Me.Panel05.Controls.Add(Me.v35)
        Me.Panel05.Controls.Add(Me.v34)
        Me.Panel05.Controls.Add(Me.v33)
        Me.Panel05.Controls.Add(Me.v32)
        Me.Panel05.Controls.Add(Me.v31)
        Me.Panel05.Controls.Add(Me.v30)
        Me.Panel05.Controls.Add(Me.v29)
        Me.Panel05.Controls.Add(Me.v28)
        Me.Panel05.Controls.Add(Me.v27)
        Me.Panel05.Controls.Add(Me.v26)
        Me.Panel05.Controls.Add(Me.v25)
        Me.Panel05.Controls.Add(Me.v24)
        Me.Panel05.Controls.Add(Me.v23)
        Me.Panel05.Controls.Add(Me.v22)
        Me.Panel05.Controls.Add(Me.v21)
        Me.Panel05.Controls.Add(Me.v20)
        Me.Panel05.Controls.Add(Me.v19)
        Me.Panel05.Controls.Add(Me.v18)
        Me.Panel05.Controls.Add(Me.v17)
        Me.Panel05.Controls.Add(Me.v16)
        Me.Panel05.Controls.Add(Me.v15)
        Me.Panel05.Controls.Add(Me.v14)
        Me.Panel05.Controls.Add(Me.v13)
        Me.Panel05.Controls.Add(Me.v12)
        Me.Panel05.Controls.Add(Me.v11)
        Me.Panel05.Controls.Add(Me.p10)
        Me.Panel05.Controls.Add(Me.p9)
        Me.Panel05.Controls.Add(Me.p8)
        Me.Panel05.Controls.Add(Me.p7)
        Me.Panel05.Controls.Add(Me.p6)
        Me.Panel05.Controls.Add(Me.p5)
        Me.Panel05.Controls.Add(Me.p4)
        Me.Panel05.Controls.Add(Me.p3)
        Me.Panel05.Controls.Add(Me.p2)
        Me.Panel05.Controls.Add(Me.p1)
        Me.Panel05.Controls.Add(Me.Panel4a1)
        Me.Panel05.Controls.Add(Me.oefx)
        Me.Panel05.Controls.Add(Me.oef0)
        Me.Panel05.Controls.Add(Me.oef40)
        Me.Panel05.Controls.Add(Me.oef39)
        Me.Panel05.Controls.Add(Me.oef38)
        Me.Panel05.Controls.Add(Me.oef37)
        Me.Panel05.Controls.Add(Me.oef36)
        Me.Panel05.Controls.Add(Me.oef35)
        Me.Panel05.Controls.Add(Me.oef34)
        Me.Panel05.Controls.Add(Me.oef33)
        Me.Panel05.Controls.Add(Me.oef32)
        Me.Panel05.Controls.Add(Me.oef31)
        Me.Panel05.Controls.Add(Me.oef30)
        Me.Panel05.Controls.Add(Me.oef29)
        Me.Panel05.Controls.Add(Me.oef28)
        Me.Panel05.Controls.Add(Me.oef27)
        Me.Panel05.Controls.Add(Me.oef26)
        Me.Panel05.Controls.Add(Me.oef25)
        Me.Panel05.Controls.Add(Me.oef24)
        Me.Panel05.Controls.Add(Me.oef23)
        Me.Panel05.Controls.Add(Me.oef22)
        Me.Panel05.Controls.Add(Me.oef21)
        Me.Panel05.Controls.Add(Me.oef11)
        Me.Panel05.Controls.Add(Me.oef12)
        Me.Panel05.Controls.Add(Me.oef13)
        Me.Panel05.Controls.Add(Me.oef14)
        Me.Panel05.Controls.Add(Me.oef15)
        Me.Panel05.Controls.Add(Me.oef20)
        Me.Panel05.Controls.Add(Me.oef19)
        Me.Panel05.Controls.Add(Me.oef18)
        Me.Panel05.Controls.Add(Me.oef17)
        Me.Panel05.Controls.Add(Me.oef16)
        Me.Panel05.Controls.Add(Me.oef10)
        Me.Panel05.Controls.Add(Me.oef9)
        Me.Panel05.Controls.Add(Me.oef8)
        Me.Panel05.Controls.Add(Me.oef7)
        Me.Panel05.Controls.Add(Me.oef6)
        Me.Panel05.Controls.Add(Me.oef5)
        Me.Panel05.Controls.Add(Me.oef4)
        Me.Panel05.Controls.Add(Me.oef3)
        Me.Panel05.Controls.Add(Me.oef2)
        Me.Panel05.Controls.Add(Me.oef1)
        Me.Panel05.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel05.Location = New System.Drawing.Point(16, 89)
        Me.Panel05.Name = "Panel05"
        Me.Panel05.Size = New System.Drawing.Size(872, 468)
        Me.Panel05.TabIndex = 4398
        Me.Panel05.Visible = False
        '
        'v40
        '
        Me.v40.BackColor = System.Drawing.Color.LemonChiffon
        Me.v40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v40.ForeColor = System.Drawing.Color.Blue
        Me.v40.Location = New System.Drawing.Point(757, 372)
        Me.v40.Name = "v40"
        Me.v40.Size = New System.Drawing.Size(40, 30)
        Me.v40.TabIndex = 4086
        Me.v40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v39
        '
        Me.v39.BackColor = System.Drawing.Color.LemonChiffon
        Me.v39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v39.ForeColor = System.Drawing.Color.Blue
        Me.v39.Location = New System.Drawing.Point(757, 337)
        Me.v39.Name = "v39"
        Me.v39.Size = New System.Drawing.Size(40, 30)
        Me.v39.TabIndex = 4085
        Me.v39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v38
        '
        Me.v38.BackColor = System.Drawing.Color.LemonChiffon
        Me.v38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v38.ForeColor = System.Drawing.Color.Blue
        Me.v38.Location = New System.Drawing.Point(757, 301)
        Me.v38.Name = "v38"
        Me.v38.Size = New System.Drawing.Size(40, 30)
        Me.v38.TabIndex = 4084
        Me.v38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v37
        '
        Me.v37.BackColor = System.Drawing.Color.LemonChiffon
        Me.v37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v37.ForeColor = System.Drawing.Color.Blue
        Me.v37.Location = New System.Drawing.Point(757, 264)
        Me.v37.Name = "v37"
        Me.v37.Size = New System.Drawing.Size(40, 30)
        Me.v37.TabIndex = 4083
        Me.v37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v36
        '
        Me.v36.BackColor = System.Drawing.Color.LemonChiffon
        Me.v36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v36.ForeColor = System.Drawing.Color.Blue
        Me.v36.Location = New System.Drawing.Point(757, 227)
        Me.v36.Name = "v36"
        Me.v36.Size = New System.Drawing.Size(40, 30)
        Me.v36.TabIndex = 4082
        Me.v36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v35
        '
        Me.v35.BackColor = System.Drawing.Color.LemonChiffon
        Me.v35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v35.ForeColor = System.Drawing.Color.Blue
        Me.v35.Location = New System.Drawing.Point(757, 164)
        Me.v35.Name = "v35"
        Me.v35.Size = New System.Drawing.Size(40, 30)
        Me.v35.TabIndex = 4081
        Me.v35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v34
        '
        Me.v34.BackColor = System.Drawing.Color.LemonChiffon
        Me.v34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v34.ForeColor = System.Drawing.Color.Blue
        Me.v34.Location = New System.Drawing.Point(757, 128)
        Me.v34.Name = "v34"
        Me.v34.Size = New System.Drawing.Size(40, 30)
        Me.v34.TabIndex = 4080
        Me.v34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v33
        '
        Me.v33.BackColor = System.Drawing.Color.LemonChiffon
        Me.v33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v33.ForeColor = System.Drawing.Color.Blue
        Me.v33.Location = New System.Drawing.Point(757, 92)
        Me.v33.Name = "v33"
        Me.v33.Size = New System.Drawing.Size(40, 30)
        Me.v33.TabIndex = 4079
        Me.v33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v32
        '
        Me.v32.BackColor = System.Drawing.Color.LemonChiffon
        Me.v32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v32.ForeColor = System.Drawing.Color.Blue
        Me.v32.Location = New System.Drawing.Point(757, 57)
        Me.v32.Name = "v32"
        Me.v32.Size = New System.Drawing.Size(40, 30)
        Me.v32.TabIndex = 4078
        Me.v32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v31
        '
        Me.v31.BackColor = System.Drawing.Color.LemonChiffon
        Me.v31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
