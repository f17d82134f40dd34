Partial Class breuk
    Inherits System.Windows.Forms.Form

    'OPMERKING: de volgende procedure is vereist door de Windows Form Designer
    'Kan worden gewijzigd met de Windows Form Designer.  
    'Gebruik de code-editor niet om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(breuk))
        Me.Panel9.Size = New System.Drawing.Size(175, 47)
        Me.Panel9.TabIndex = 4329
        Me.deler1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1a1.ForeColor = System.Drawing.Color.Red
        Me.deler1a1.Location = New System.Drawing.Point(113, 1)
        Me.deler1a1.Name = "deler1a1"
        Me.deler1a1.Size = New System.Drawing.Size(61, 45)
        Me.deler1a1.TabIndex = 3031
        Me.deler1a1.Text = "?"
        Me.deler1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.maal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maal1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.maal1.Location = New System.Drawing.Point(65, 1)
        Me.maal1.Name = "maal1"
        Me.maal1.Size = New System.Drawing.Size(48, 45)
        Me.maal1.TabIndex = 3030
        Me.maal1.Text = ":"
        Me.maal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deeltal1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal1a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal1a1.ForeColor = System.Drawing.Color.Red
        Me.deeltal1a1.Location = New System.Drawing.Point(1, 1)
        Me.deeltal1a1.Name = "deeltal1a1"
        Me.deeltal1a1.Size = New System.Drawing.Size(64, 45)
        Me.deeltal1a1.TabIndex = 3029
        Me.deeltal1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbStap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap3.ForeColor = System.Drawing.Color.Blue
        Me.lbStap3.Location = New System.Drawing.Point(30, 400)
        Me.lbStap3.Name = "lbStap3"
        Me.lbStap3.Size = New System.Drawing.Size(165, 45)
        Me.lbStap3.TabIndex = 4327
        Me.lbStap3.Text = "  En    dus :"
        Me.lbStap3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbStap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbStap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbStap1.ForeColor = System.Drawing.Color.Blue
        Me.lbStap1.Location = New System.Drawing.Point(30, 220)
        Me.lbStap1.Name = "lbStap1"
        Me.lbStap1.Size = New System.Drawing.Size(165, 45)
        Me.lbStap1.TabIndex = 4325
        Me.lbStap1.Text = "  Ik   weet :"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1b.Controls.Add(Me.Panel11)
        Me.Panel1b.Controls.Add(Me.Label14)
        Me.Panel1b.Controls.Add(Me.Label15)
        Me.Panel1b.Controls.Add(Me.Label16)
        Me.Panel1b.Controls.Add(Me.goed3b)
        Me.Panel1b.Controls.Add(Me.fout1b)
        Me.Panel1b.Controls.Add(Me.goed1b)
        Me.Panel1b.Controls.Add(Me.goed2b)
        Me.Panel1b.Controls.Add(Me.Panel13)
        Me.Panel1b.Controls.Add(Me.hulp2)
        Me.Panel1b.Controls.Add(Me.Panel15)
        Me.Panel1b.Controls.Add(Me.Panel17)
        Me.Panel1b.Controls.Add(Me.Panel18)
        Me.Panel1b.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1b.Location = New System.Drawing.Point(3, 3)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(884, 524)
        Me.Panel1b.TabIndex = 4336
        Me.Panel1b.Visible = False
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.streep3)
        Me.Panel11.Controls.Add(Me.van)
        Me.Panel11.Controls.Add(Me.noemer2a1)
        Me.Panel11.Controls.Add(Me.teller2a1)
        Me.Panel11.Controls.Add(Me.deeltal2a3)
        Me.Panel11.Controls.Add(Me.deeltal2a2)
        Me.Panel11.Location = New System.Drawing.Point(51, 385)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(176, 80)
        Me.Panel11.TabIndex = 4345
        Me.streep3.BackColor = System.Drawing.Color.Black
        Me.streep3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.streep3.ForeColor = System.Drawing.Color.Transparent
        Me.streep3.Location = New System.Drawing.Point(8, 42)
        Me.streep3.Name = "streep3"
        Me.streep3.Size = New System.Drawing.Size(20, 3)
        Me.streep3.TabIndex = 3183
        Me.streep3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.van.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.van.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.van.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.van.Location = New System.Drawing.Point(35, 1)
        Me.van.Name = "van"
        Me.van.Size = New System.Drawing.Size(86, 78)
        Me.van.TabIndex = 3182
        Me.van.Text = "van"
        Me.van.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.noemer2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.noemer2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer2a1.ForeColor = System.Drawing.Color.Red
        Me.noemer2a1.Location = New System.Drawing.Point(1, 43)
        Me.noemer2a1.Name = "noemer2a1"
        Me.noemer2a1.Size = New System.Drawing.Size(34, 36)
        Me.noemer2a1.TabIndex = 3181
        Me.noemer2a1.Text = "5"
        Me.noemer2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.teller2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller2a1.ForeColor = System.Drawing.Color.Blue
        Me.teller2a1.Location = New System.Drawing.Point(1, 1)
        Me.teller2a1.Name = "teller2a1"
        Me.teller2a1.Size = New System.Drawing.Size(34, 50)
        Me.teller2a1.TabIndex = 3180
        Me.teller2a1.Text = "1"
        Me.teller2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deeltal2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2a3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2a3.ForeColor = System.Drawing.Color.Red
        Me.deeltal2a3.Location = New System.Drawing.Point(149, 1)
        Me.deeltal2a3.Name = "deeltal2a3"
        Me.deeltal2a3.Size = New System.Drawing.Size(26, 78)
        Me.deeltal2a3.TabIndex = 3179
        Me.deeltal2a3.Text = "8"
        Me.deeltal2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deeltal2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2a2.ForeColor = System.Drawing.Color.Red
        Me.deeltal2a2.Location = New System.Drawing.Point(121, 1)
        Me.deeltal2a2.Name = "deeltal2a2"
        Me.deeltal2a2.Size = New System.Drawing.Size(28, 78)
        Me.deeltal2a2.TabIndex = 3178
        Me.deeltal2a2.Text = "8"
        Me.deeltal2a2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(677, 400)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 48)
        Me.Label14.TabIndex = 4343
        Me.Label14.Text = "="
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(320, 400)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 48)
        Me.Label15.TabIndex = 4341
        Me.Label15.Text = "="
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(320, 220)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 48)
        Me.Label16.TabIndex = 4340
        Me.Label16.Text = "="
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.goed3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(414, 132)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(64, 64)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4339
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        Me.fout1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(430, 146)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4338
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        Me.goed1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(133, 130)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4337
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(698, 131)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4336
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Controls.Add(Me.prod2a1)
        Me.Panel13.Location = New System.Drawing.Point(789, 400)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(58, 47)
        Me.Panel13.TabIndex = 4334
        Me.prod2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.prod2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2a1.ForeColor = System.Drawing.Color.Magenta
        Me.prod2a1.Location = New System.Drawing.Point(1, 1)
        Me.prod2a1.Name = "prod2a1"
        Me.prod2a1.Size = New System.Drawing.Size(56, 45)
        Me.prod2a1.TabIndex = 3193
        Me.prod2a1.Text = "88"
        Me.prod2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp2.BackColor = System.Drawing.Color.Fuchsia
        Me.hulp2.Controls.Add(Me.Label19)
        Me.hulp2.Controls.Add(Me.Label20)
        Me.hulp2.Controls.Add(Me.Label21)
        Me.hulp2.Controls.Add(Me.Label22)
        Me.hulp2.Controls.Add(Me.Label23)
        Me.hulp2.Controls.Add(Me.Label24)
        Me.hulp2.Controls.Add(Me.Label25)
        Me.hulp2.Location = New System.Drawing.Point(50, 218)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(268, 155)
        Me.hulp2.TabIndex = 4333
        Me.hulp2.Visible = False
        Me.Label19.BackColor = System.Drawing.Color.Navy
        Me.Label19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(133, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 59)
        Me.Label19.TabIndex = 3188
        Me.Label19.Text = "8  x  2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.BackColor = System.Drawing.Color.SandyBrown
        Me.Label20.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(9, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 2)
        Me.Label20.TabIndex = 3187
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.BackColor = System.Drawing.Color.Navy
        Me.Label21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.SandyBrown
        Me.Label21.Location = New System.Drawing.Point(5, 125)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 18)
        Me.Label21.TabIndex = 3186
        Me.Label21.Text = "8"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.BackColor = System.Drawing.Color.Navy
        Me.Label22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SandyBrown
        Me.Label22.Location = New System.Drawing.Point(5, 102)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 18)
        Me.Label22.TabIndex = 3185
        Me.Label22.Text = "8"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.BackColor = System.Drawing.Color.Navy
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SandyBrown
        Me.Label23.Location = New System.Drawing.Point(2, 90)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(264, 63)
        Me.Label23.TabIndex = 2535
        Me.Label23.Text = "     van 16  =               = 16"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.BackColor = System.Drawing.Color.Navy
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(2, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(264, 44)
        Me.Label24.TabIndex = 2534
        Me.Label24.Text = " 2   in   16  =  8 keer"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.BackColor = System.Drawing.Color.Navy
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(264, 42)
        Me.Label25.TabIndex = 2533
        Me.Label25.Text = " VOORBEELD"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Controls.Add(Me.fac2a1)
        Me.Panel15.Controls.Add(Me.fac2a2)
        Me.Panel15.Controls.Add(Me.Label9)
        Me.Panel15.Location = New System.Drawing.Point(435, 405)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(155, 47)
        Me.Panel15.TabIndex = 4332
        Me.fac2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2a1.ForeColor = System.Drawing.Color.Blue
        Me.fac2a1.Location = New System.Drawing.Point(1, 1)
        Me.fac2a1.Name = "fac2a1"
        Me.fac2a1.Size = New System.Drawing.Size(54, 45)
        Me.fac2a1.TabIndex = 3030
        Me.fac2a1.Text = "8"
        Me.fac2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fac2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac2a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac2a2.ForeColor = System.Drawing.Color.Blue
        Me.fac2a2.Location = New System.Drawing.Point(100, 1)
        Me.fac2a2.Name = "fac2a2"
        Me.fac2a2.Size = New System.Drawing.Size(54, 45)
        Me.fac2a2.TabIndex = 3029
        Me.fac2a2.Text = "8"
        Me.fac2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(52, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 45)
        Me.Label9.TabIndex = 3028
        Me.Label9.Text = "x"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Controls.Add(Me.quot2a1)
        Me.Panel17.Controls.Add(Me.keer)
        Me.Panel17.Location = New System.Drawing.Point(435, 220)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(158, 47)
        Me.Panel17.TabIndex = 4330
        Me.quot2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2a1.ForeColor = System.Drawing.Color.Red
        Me.quot2a1.Location = New System.Drawing.Point(1, 1)
        Me.quot2a1.Name = "quot2a1"
        Me.quot2a1.Size = New System.Drawing.Size(54, 45)
        Me.quot2a1.TabIndex = 3193
        Me.quot2a1.Text = "?"
        Me.quot2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.keer.Location = New System.Drawing.Point(55, 1)
        Me.keer.Name = "keer"
        Me.keer.Size = New System.Drawing.Size(102, 45)
        Me.keer.TabIndex = 3192
        Me.keer.Text = "keer"
        Me.keer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Controls.Add(Me.in1)
        Me.Panel18.Controls.Add(Me.deeltal2a1)
        Me.Panel18.Controls.Add(Me.deler2a1)
        Me.Panel18.Location = New System.Drawing.Point(50, 220)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(175, 47)
        Me.Panel18.TabIndex = 4329
        Me.in1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.in1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.in1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.in1.Location = New System.Drawing.Point(58, 1)
        Me.in1.Name = "in1"
        Me.in1.Size = New System.Drawing.Size(58, 45)
        Me.in1.TabIndex = 3188
        Me.in1.Text = "in"
        Me.in1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deeltal2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltal2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltal2a1.ForeColor = System.Drawing.Color.Red
        Me.deeltal2a1.Location = New System.Drawing.Point(116, 1)
        Me.deeltal2a1.Name = "deeltal2a1"
        Me.deeltal2a1.Size = New System.Drawing.Size(58, 45)
        Me.deeltal2a1.TabIndex = 3187
        Me.deeltal2a1.Text = "40"
        Me.deeltal2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deler2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler2a1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2a1.ForeColor = System.Drawing.Color.Blue
        Me.deler2a1.Location = New System.Drawing.Point(1, 1)
        Me.deler2a1.Name = "deler2a1"
        Me.deler2a1.Size = New System.Drawing.Size(57, 45)
        Me.deler2a1.TabIndex = 3186
        Me.deler2a1.Text = "8"
        Me.deler2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1c.Controls.Add(Me.goed2c)
        Me.Panel1c.Controls.Add(Me.Panel7)
        Me.Panel1c.Controls.Add(Me.streep3a1)
        Me.Panel1c.Controls.Add(Me.noemer3a1)
        Me.Panel1c.Controls.Add(Me.teller3a1)
        Me.Panel1c.Controls.Add(Me.oef)
        Me.Panel1c.Controls.Add(Me.Panel6)
        Me.Panel1c.Controls.Add(Me.Label32)
        Me.Panel1c.Controls.Add(Me.Label33)
        Me.Panel1c.Controls.Add(Me.Label34)
        Me.Panel1c.Controls.Add(Me.goed3c)
        Me.Panel1c.Controls.Add(Me.fout1c)
        Me.Panel1c.Controls.Add(Me.goed1c)
        Me.Panel1c.Controls.Add(Me.Panel14)
        Me.Panel1c.Controls.Add(Me.Panel16)
        Me.Panel1c.Controls.Add(Me.Panel19)
        Me.Panel1c.Controls.Add(Me.Panel20)
        Me.Panel1c.Controls.Add(Me.Panel21)
        Me.Panel1c.Controls.Add(Me.Label49)
        Me.Panel1c.Controls.Add(Me.Label50)
        Me.Panel1c.Controls.Add(Me.Label51)
        Me.Panel1c.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1c.Location = New System.Drawing.Point(3, 3)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(884, 524)
        Me.Panel1c.TabIndex = 4335
        Me.Panel1c.Visible = False
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(662, 120)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 4356
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.noemer3a2)
        Me.Panel7.Controls.Add(Me.teller3a2)
        Me.Panel7.Controls.Add(Me.streep3a2)
        Me.Panel7.Controls.Add(Me.oef0)
        Me.Panel7.Location = New System.Drawing.Point(300, 421)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(160, 82)
        Me.Panel7.TabIndex = 4355
        Me.noemer3a2.BackColor = System.Drawing.Color.Maroon
        Me.noemer3a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer3a2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.noemer3a2.Location = New System.Drawing.Point(15, 47)
        Me.noemer3a2.Name = "noemer3a2"
        Me.noemer3a2.Size = New System.Drawing.Size(26, 30)
        Me.noemer3a2.TabIndex = 4362
        Me.noemer3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller3a2.BackColor = System.Drawing.Color.Maroon
        Me.teller3a2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller3a2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.teller3a2.Location = New System.Drawing.Point(15, 10)
        Me.teller3a2.Name = "teller3a2"
        Me.teller3a2.Size = New System.Drawing.Size(26, 30)
        Me.teller3a2.TabIndex = 4361
        Me.teller3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.streep3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.streep3a2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.streep3a2.ForeColor = System.Drawing.Color.Transparent
        Me.streep3a2.Location = New System.Drawing.Point(16, 43)
        Me.streep3a2.Name = "streep3a2"
        Me.streep3a2.Size = New System.Drawing.Size(24, 3)
        Me.streep3a2.TabIndex = 3199
        Me.streep3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.streep3a2.Visible = False
        Me.oef0.BackColor = System.Drawing.Color.Maroon
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef0.Location = New System.Drawing.Point(2, 2)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(156, 78)
        Me.oef0.TabIndex = 2504
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.streep3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.streep3a1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.streep3a1.ForeColor = System.Drawing.Color.Transparent
        Me.streep3a1.Location = New System.Drawing.Point(354, 153)
        Me.streep3a1.Name = "streep3a1"
        Me.streep3a1.Size = New System.Drawing.Size(24, 3)
        Me.streep3a1.TabIndex = 4354
        Me.streep3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.noemer3a1.BackColor = System.Drawing.Color.Maroon
        Me.noemer3a1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer3a1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.noemer3a1.Location = New System.Drawing.Point(356, 154)
        Me.noemer3a1.Name = "noemer3a1"
        Me.noemer3a1.Size = New System.Drawing.Size(26, 30)
        Me.noemer3a1.TabIndex = 4353
        Me.noemer3a1.Text = "8"
        Me.noemer3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller3a1.BackColor = System.Drawing.Color.Maroon
        Me.teller3a1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller3a1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.teller3a1.Location = New System.Drawing.Point(356, 119)
        Me.teller3a1.Name = "teller3a1"
        Me.teller3a1.Size = New System.Drawing.Size(26, 30)
        Me.teller3a1.TabIndex = 4352
        Me.teller3a1.Text = "8"
        Me.teller3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef.BackColor = System.Drawing.Color.Maroon
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oef.Location = New System.Drawing.Point(350, 115)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(180, 76)
        Me.oef.TabIndex = 4351
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.getal1f)
        Me.Panel6.Controls.Add(Me.getal1d)
        Me.Panel6.Controls.Add(Me.getal1c)
        Me.Panel6.Controls.Add(Me.getal1e)
        Me.Panel6.Controls.Add(Me.getal1a)
        Me.Panel6.Controls.Add(Me.getal1b)
        Me.Panel6.Controls.Add(Me.quot1b)
        Me.Panel6.Controls.Add(Me.quot1a)
        Me.Panel6.Controls.Add(Me.teller1c)
        Me.Panel6.Controls.Add(Me.noemer1c)
        Me.Panel6.Controls.Add(Me.streep1b)
        Me.Panel6.Controls.Add(Me.noemer1d)
        Me.Panel6.Controls.Add(Me.teller1d)
        Me.Panel6.Controls.Add(Me.vb1e)
        Me.Panel6.Controls.Add(Me.vb1d)
        Me.Panel6.Controls.Add(Me.vb1c)
        Me.Panel6.Controls.Add(Me.noemer1b)
        Me.Panel6.Controls.Add(Me.teller1b)
        Me.Panel6.Controls.Add(Me.vb1b)
        Me.Panel6.Controls.Add(Me.streep1a)
        Me.Panel6.Controls.Add(Me.noemer1a)
        Me.Panel6.Controls.Add(Me.teller1a)
        Me.Panel6.Controls.Add(Me.vb1a)
        Me.Panel6.Location = New System.Drawing.Point(153, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(577, 94)
        Me.Panel6.TabIndex = 4347
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(479, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 20)
        Me.Label12.TabIndex = 3251
        Me.Label12.Text = ":"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal1f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1f.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1f.ForeColor = System.Drawing.Color.Black
        Me.getal1f.Location = New System.Drawing.Point(542, 59)
        Me.getal1f.Name = "getal1f"
        Me.getal1f.Size = New System.Drawing.Size(24, 20)
        Me.getal1f.TabIndex = 3250
        Me.getal1f.Text = "6"
        Me.getal1f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1d.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1d.ForeColor = System.Drawing.Color.Black
        Me.getal1d.Location = New System.Drawing.Point(542, 27)
        Me.getal1d.Name = "getal1d"
        Me.getal1d.Size = New System.Drawing.Size(24, 20)
        Me.getal1d.TabIndex = 3249
        Me.getal1d.Text = "6"
        Me.getal1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1c.ForeColor = System.Drawing.Color.Black
        Me.getal1c.Location = New System.Drawing.Point(448, 5)
        Me.getal1c.Name = "getal1c"
        Me.getal1c.Size = New System.Drawing.Size(34, 20)
        Me.getal1c.TabIndex = 3248
        Me.getal1c.Text = "16"
        Me.getal1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1e.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1e.ForeColor = System.Drawing.Color.Black
        Me.getal1e.Location = New System.Drawing.Point(484, 59)
        Me.getal1e.Name = "getal1e"
        Me.getal1e.Size = New System.Drawing.Size(36, 20)
        Me.getal1e.TabIndex = 3247
        Me.getal1e.Text = "16"
        Me.getal1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1a.ForeColor = System.Drawing.Color.Black
        Me.getal1a.Location = New System.Drawing.Point(196, 16)
        Me.getal1a.Name = "getal1a"
        Me.getal1a.Size = New System.Drawing.Size(45, 18)
        Me.getal1a.TabIndex = 3246
        Me.getal1a.Text = "16"
        Me.getal1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1b.ForeColor = System.Drawing.Color.Black
        Me.getal1b.Location = New System.Drawing.Point(268, 60)
        Me.getal1b.Name = "getal1b"
        Me.getal1b.Size = New System.Drawing.Size(41, 18)
        Me.getal1b.TabIndex = 3245
        Me.getal1b.Text = "16"
        Me.getal1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.quot1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.quot1b.Location = New System.Drawing.Point(498, 27)
        Me.quot1b.Name = "quot1b"
        Me.quot1b.Size = New System.Drawing.Size(22, 20)
        Me.quot1b.TabIndex = 3244
        Me.quot1b.Text = "2"
        Me.quot1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.quot1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.quot1a.Location = New System.Drawing.Point(541, 5)
        Me.quot1a.Name = "quot1a"
        Me.quot1a.Size = New System.Drawing.Size(22, 20)
        Me.quot1a.TabIndex = 3243
        Me.quot1a.Text = "2"
        Me.quot1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.teller1c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller1c.ForeColor = System.Drawing.Color.Blue
        Me.teller1c.Location = New System.Drawing.Point(450, 27)
        Me.teller1c.Name = "teller1c"
        Me.teller1c.Size = New System.Drawing.Size(22, 20)
        Me.teller1c.TabIndex = 3242
        Me.teller1c.Text = "3"
        Me.teller1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.noemer1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.noemer1c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer1c.ForeColor = System.Drawing.Color.Red
        Me.noemer1c.Location = New System.Drawing.Point(494, 5)
        Me.noemer1c.Name = "noemer1c"
        Me.noemer1c.Size = New System.Drawing.Size(22, 20)
        Me.noemer1c.TabIndex = 3241
        Me.noemer1c.Text = "8"
        Me.noemer1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.streep1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep1b.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.streep1b.ForeColor = System.Drawing.Color.Transparent
        Me.streep1b.Location = New System.Drawing.Point(416, 70)
        Me.streep1b.Name = "streep1b"
        Me.streep1b.Size = New System.Drawing.Size(14, 2)
        Me.streep1b.TabIndex = 3240
        Me.streep1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.noemer1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.noemer1d.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer1d.ForeColor = System.Drawing.Color.Red
        Me.noemer1d.Location = New System.Drawing.Point(412, 70)
        Me.noemer1d.Name = "noemer1d"
        Me.noemer1d.Size = New System.Drawing.Size(22, 18)
        Me.noemer1d.TabIndex = 3239
        Me.noemer1d.Text = "8"
        Me.noemer1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.teller1d.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller1d.ForeColor = System.Drawing.Color.Blue
        Me.teller1d.Location = New System.Drawing.Point(412, 50)
        Me.teller1d.Name = "teller1d"
        Me.teller1d.Size = New System.Drawing.Size(22, 20)
        Me.teller1d.TabIndex = 3238
        Me.teller1d.Text = "3"
        Me.teller1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vb1e.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1e.ForeColor = System.Drawing.Color.Black
        Me.vb1e.Location = New System.Drawing.Point(325, 49)
        Me.vb1e.Name = "vb1e"
        Me.vb1e.Size = New System.Drawing.Size(250, 43)
        Me.vb1e.TabIndex = 3237
        Me.vb1e.Text = " En dus          van  16    =  6"
        Me.vb1e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.vb1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vb1d.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1d.ForeColor = System.Drawing.Color.Black
        Me.vb1d.Location = New System.Drawing.Point(325, 27)
        Me.vb1d.Name = "vb1d"
        Me.vb1d.Size = New System.Drawing.Size(250, 22)
        Me.vb1d.TabIndex = 3236
        Me.vb1d.Text = " 2de  stap         3  x   2  =   6"
        Me.vb1d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.vb1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vb1c.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1c.ForeColor = System.Drawing.Color.Black
        Me.vb1c.Location = New System.Drawing.Point(325, 2)
        Me.vb1c.Name = "vb1c"
        Me.vb1c.Size = New System.Drawing.Size(250, 26)
        Me.vb1c.TabIndex = 3235
        Me.vb1c.Text = " 1ste stap        16  :  8   =   2"
        Me.vb1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.noemer1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.noemer1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer1b.ForeColor = System.Drawing.Color.Red
        Me.noemer1b.Location = New System.Drawing.Point(90, 61)
        Me.noemer1b.Name = "noemer1b"
        Me.noemer1b.Size = New System.Drawing.Size(22, 18)
        Me.noemer1b.TabIndex = 3234
        Me.noemer1b.Text = "8"
        Me.noemer1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.teller1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller1b.ForeColor = System.Drawing.Color.Blue
        Me.teller1b.Location = New System.Drawing.Point(4, 61)
        Me.teller1b.Name = "teller1b"
        Me.teller1b.Size = New System.Drawing.Size(22, 18)
        Me.teller1b.TabIndex = 3233
        Me.teller1b.Text = "3"
        Me.teller1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vb1b.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1b.ForeColor = System.Drawing.Color.Black
        Me.vb1b.Location = New System.Drawing.Point(2, 50)
        Me.vb1b.Name = "vb1b"
        Me.vb1b.Size = New System.Drawing.Size(322, 42)
        Me.vb1b.TabIndex = 3232
        Me.vb1b.Text = "3  van de  8  gelijke delen  van  16"
        Me.vb1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.streep1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep1a.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.streep1a.ForeColor = System.Drawing.Color.Transparent
        Me.streep1a.Location = New System.Drawing.Point(145, 28)
        Me.streep1a.Name = "streep1a"
        Me.streep1a.Size = New System.Drawing.Size(14, 2)
        Me.streep1a.TabIndex = 3231
        Me.streep1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.noemer1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.noemer1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noemer1a.ForeColor = System.Drawing.Color.Red
        Me.noemer1a.Location = New System.Drawing.Point(142, 29)
        Me.noemer1a.Name = "noemer1a"
        Me.noemer1a.Size = New System.Drawing.Size(22, 18)
        Me.noemer1a.TabIndex = 3230
        Me.noemer1a.Text = "8"
        Me.noemer1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.teller1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.teller1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teller1a.ForeColor = System.Drawing.Color.Blue
        Me.teller1a.Location = New System.Drawing.Point(142, 7)
        Me.teller1a.Name = "teller1a"
        Me.teller1a.Size = New System.Drawing.Size(22, 23)
        Me.teller1a.TabIndex = 3229
        Me.teller1a.Text = "3"
        Me.teller1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vb1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1a.ForeColor = System.Drawing.Color.Black
        Me.vb1a.Location = New System.Drawing.Point(2, 2)
        Me.vb1a.Name = "vb1a"
        Me.vb1a.Size = New System.Drawing.Size(322, 48)
        Me.vb1a.TabIndex = 3228
        Me.vb1a.Text = " VOORBEELD:      van  16   betekent"
        Me.vb1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(600, 438)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 48)
        Me.Label32.TabIndex = 4343
        Me.Label32.Text = "="
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(600, 320)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 48)
        Me.Label33.TabIndex = 4341
        Me.Label33.Text = "="
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(600, 218)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 48)
        Me.Label34.TabIndex = 4340
        Me.Label34.Text = "="
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.goed3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(660, 120)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(64, 64)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 4339
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(662, 135)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(38, 38)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4338
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        Me.goed1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
    End Sub

End Class
