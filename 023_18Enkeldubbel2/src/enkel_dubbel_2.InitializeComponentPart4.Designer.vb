Partial Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(enkel_dubbel_2))
        '
        'tb3b
        '
        Me.tb3b.Location = New System.Drawing.Point(1, 69)
        Me.tb3b.Name = "tb3b"
        Me.tb3b.Size = New System.Drawing.Size(138, 35)
        Me.tb3b.TabIndex = 2407
        Me.tb3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2b
        '
        Me.tb2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2b.ForeColor = System.Drawing.Color.Blue
        Me.tb2b.Location = New System.Drawing.Point(1, 35)
        Me.tb2b.Name = "tb2b"
        Me.tb2b.Size = New System.Drawing.Size(138, 35)
        Me.tb2b.TabIndex = 2406
        Me.tb2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1b
        '
        Me.tb1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1b.ForeColor = System.Drawing.Color.Blue
        Me.tb1b.Location = New System.Drawing.Point(1, 1)
        Me.tb1b.Name = "tb1b"
        Me.tb1b.Size = New System.Drawing.Size(138, 35)
        Me.tb1b.TabIndex = 2405
        Me.tb1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'groep1a
        '
        Me.groep1a.BackColor = System.Drawing.Color.Black
        Me.groep1a.Controls.Add(Me.tb11a)
        Me.groep1a.Controls.Add(Me.tb10a)
        Me.groep1a.Controls.Add(Me.tb9a)
        Me.groep1a.Controls.Add(Me.tb8a)
        Me.groep1a.Controls.Add(Me.tb7a)
        Me.groep1a.Controls.Add(Me.tb6a)
        Me.groep1a.Controls.Add(Me.tb5a)
        Me.groep1a.Controls.Add(Me.tb4a)
        Me.groep1a.Controls.Add(Me.tb3a)
        Me.groep1a.Controls.Add(Me.tb2a)
        Me.groep1a.Controls.Add(Me.tb1a)
        Me.groep1a.Location = New System.Drawing.Point(20, 80)
        Me.groep1a.Name = "groep1a"
        Me.groep1a.Size = New System.Drawing.Size(140, 377)
        Me.groep1a.TabIndex = 4286
        '
        'tb11a
        '
        Me.tb11a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb11a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11a.ForeColor = System.Drawing.Color.Blue
        Me.tb11a.Location = New System.Drawing.Point(1, 341)
        Me.tb11a.Name = "tb11a"
        Me.tb11a.Size = New System.Drawing.Size(138, 35)
        Me.tb11a.TabIndex = 35
        Me.tb11a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb10a
        '
        Me.tb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb10a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10a.ForeColor = System.Drawing.Color.Blue
        Me.tb10a.Location = New System.Drawing.Point(1, 307)
        Me.tb10a.Name = "tb10a"
        Me.tb10a.Size = New System.Drawing.Size(138, 35)
        Me.tb10a.TabIndex = 34
        Me.tb10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9a
        '
        Me.tb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb9a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9a.ForeColor = System.Drawing.Color.Blue
        Me.tb9a.Location = New System.Drawing.Point(1, 273)
        Me.tb9a.Name = "tb9a"
        Me.tb9a.Size = New System.Drawing.Size(138, 35)
        Me.tb9a.TabIndex = 33
        Me.tb9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb8a
        '
        Me.tb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb8a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8a.ForeColor = System.Drawing.Color.Blue
        Me.tb8a.Location = New System.Drawing.Point(1, 239)
        Me.tb8a.Name = "tb8a"
        Me.tb8a.Size = New System.Drawing.Size(138, 35)
        Me.tb8a.TabIndex = 32
        Me.tb8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb7a
        '
        Me.tb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb7a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7a.ForeColor = System.Drawing.Color.Blue
        Me.tb7a.Location = New System.Drawing.Point(1, 205)
        Me.tb7a.Name = "tb7a"
        Me.tb7a.Size = New System.Drawing.Size(138, 35)
        Me.tb7a.TabIndex = 31
        Me.tb7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6a
        '
        Me.tb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb6a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6a.ForeColor = System.Drawing.Color.Blue
        Me.tb6a.Location = New System.Drawing.Point(1, 171)
        Me.tb6a.Name = "tb6a"
        Me.tb6a.Size = New System.Drawing.Size(138, 35)
        Me.tb6a.TabIndex = 30
        Me.tb6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb5a
        '
        Me.tb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb5a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5a.ForeColor = System.Drawing.Color.Blue
        Me.tb5a.Location = New System.Drawing.Point(1, 137)
        Me.tb5a.Name = "tb5a"
        Me.tb5a.Size = New System.Drawing.Size(138, 35)
        Me.tb5a.TabIndex = 29
        Me.tb5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4a
        '
        Me.tb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4a.ForeColor = System.Drawing.Color.Blue
        Me.tb4a.Location = New System.Drawing.Point(1, 103)
        Me.tb4a.Name = "tb4a"
        Me.tb4a.Size = New System.Drawing.Size(138, 35)
        Me.tb4a.TabIndex = 28
        Me.tb4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3a
        '
        Me.tb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3a.ForeColor = System.Drawing.Color.Blue
        Me.tb3a.Location = New System.Drawing.Point(1, 69)
        Me.tb3a.Name = "tb3a"
        Me.tb3a.Size = New System.Drawing.Size(138, 35)
        Me.tb3a.TabIndex = 27
        Me.tb3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2a
        '
        Me.tb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2a.ForeColor = System.Drawing.Color.Blue
        Me.tb2a.Location = New System.Drawing.Point(1, 35)
        Me.tb2a.Name = "tb2a"
        Me.tb2a.Size = New System.Drawing.Size(138, 35)
        Me.tb2a.TabIndex = 26
        Me.tb2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1a
        '
        Me.tb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1a.ForeColor = System.Drawing.Color.Blue
        Me.tb1a.Location = New System.Drawing.Point(1, 1)
        Me.tb1a.Name = "tb1a"
        Me.tb1a.Size = New System.Drawing.Size(138, 35)
        Me.tb1a.TabIndex = 25
        Me.tb1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1a.Location = New System.Drawing.Point(3, 3)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(684, 376)
        Me.Panel1a.TabIndex = 4290
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel4.Controls.Add(Me.goed1)
        Me.Panel4.Controls.Add(Me.goed3)
        Me.Panel4.Controls.Add(Me.goed2)
        Me.Panel4.Controls.Add(Me.btUitleg)
        Me.Panel4.Controls.Add(Me.btWissen)
        Me.Panel4.Controls.Add(Me.btVerbeter)
        Me.Panel4.Location = New System.Drawing.Point(854, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(121, 478)
        Me.Panel4.TabIndex = 4288
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(26, 334)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(72, 72)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 5137
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(26, 251)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(76, 156)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 5136
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(26, 334)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(72, 72)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 5135
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'btUitleg
        '
        Me.btUitleg.AutoSize = True
        Me.btUitleg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btUitleg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUitleg.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUitleg.ForeColor = System.Drawing.Color.Black
        Me.btUitleg.Location = New System.Drawing.Point(21, 10)
        Me.btUitleg.Name = "btUitleg"
        Me.btUitleg.Size = New System.Drawing.Size(78, 42)
        Me.btUitleg.TabIndex = 5134
        Me.btUitleg.Text = "Uitleg"
        Me.btUitleg.UseVisualStyleBackColor = False
        Me.btUitleg.Visible = False
        '
        'btWissen
        '
        Me.btWissen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWissen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWissen.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWissen.ForeColor = System.Drawing.Color.Blue
        Me.btWissen.Location = New System.Drawing.Point(3, 115)
        Me.btWissen.Name = "btWissen"
        Me.btWissen.Size = New System.Drawing.Size(114, 87)
        Me.btWissen.TabIndex = 5133
        Me.btWissen.Text = "&Gekleurd vak leeg maken"
        Me.btWissen.UseVisualStyleBackColor = False
        '
        'btVerbeter
        '
        Me.btVerbeter.AutoSize = True
        Me.btVerbeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVerbeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btVerbeter.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVerbeter.ForeColor = System.Drawing.Color.Blue
        Me.btVerbeter.Location = New System.Drawing.Point(8, 63)
        Me.btVerbeter.Name = "btVerbeter"
        Me.btVerbeter.Size = New System.Drawing.Size(104, 42)
        Me.btVerbeter.TabIndex = 5132
        Me.btVerbeter.Text = "&Verbeter"
        Me.btVerbeter.UseVisualStyleBackColor = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4304
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4303
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4302
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(892, 653)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4312
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        '
        'foutx
        '
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(922, 653)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
        '
        'Timer100
        '
        Me.Timer100.Enabled = True
        '
        'Timer2000
        '
        Me.Timer2000.Interval = 2000
        '
        'auteur1
        '
        Me.auteur1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur1.ForeColor = System.Drawing.Color.White
        Me.auteur1.Location = New System.Drawing.Point(860, 2)
        Me.auteur1.Name = "auteur1"
        Me.auteur1.Size = New System.Drawing.Size(24, 24)
        Me.auteur1.TabIndex = 4319
        Me.auteur1.Text = "©"
        Me.auteur1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webstek
        '
        Me.webstek.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.webstek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webstek.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webstek.ForeColor = System.Drawing.Color.White
        Me.webstek.Location = New System.Drawing.Point(885, 2)
        Me.webstek.Name = "webstek"
        Me.webstek.Size = New System.Drawing.Size(100, 24)
        Me.webstek.TabIndex = 4318
        Me.webstek.Text = "Alderix Ixnerio"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(540, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4354
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(540, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4353
        Me.aan.TabStop = False
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(368, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(170, 29)
        Me.btUit.TabIndex = 4352
        Me.btUit.Text = "Verbetergeluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(368, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(170, 29)
        Me.btAan.TabIndex = 4351
        Me.btAan.Text = "Verbetergeluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'Timer80
        '
        Me.Timer80.Interval = 80
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-t.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(17, 584)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(32, 32)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4761
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'tbx
        '
        Me.tbx.BackColor = System.Drawing.Color.Bisque
        Me.tbx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbx.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx.ForeColor = System.Drawing.Color.Blue
        Me.tbx.Location = New System.Drawing.Point(901, 644)
        Me.tbx.Name = "tbx"
        Me.tbx.Size = New System.Drawing.Size(24, 22)
        Me.tbx.TabIndex = 5083
        Me.tbx.Text = "oe"
        Me.tbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btStop
        '
        Me.btStop.AutoSize = True
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(870, 632)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(120, 42)
        Me.btStop.TabIndex = 5084
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'auteur2
        '
        Me.auteur2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur2.Font = New System.Drawing.Font("Monotype Corsiva", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur2.ForeColor = System.Drawing.Color.White
        Me.auteur2.Location = New System.Drawing.Point(707, 4)
        Me.auteur2.Name = "auteur2"
        Me.auteur2.Size = New System.Drawing.Size(71, 16)
        Me.auteur2.TabIndex = 4318
        Me.auteur2.Text = "Alderix Ixnerio"
        Me.auteur2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel5)
        Me.punten.Controls.Add(Me.lbTel6)
        Me.punten.Controls.Add(Me.lbTel7)
        Me.punten.Controls.Add(Me.lbTel4)
        Me.punten.Controls.Add(Me.Label54)
        Me.punten.Controls.Add(Me.lbOp)
        Me.punten.Controls.Add(Me.lbTel1)
        Me.punten.Controls.Add(Me.Label52)
        Me.punten.Controls.Add(Me.lbTel2)
        Me.punten.Controls.Add(Me.lbTel3)
        Me.punten.Controls.Add(Me.Label55)
        Me.punten.Controls.Add(Me.lbTot)
        Me.punten.Controls.Add(Me.lbGoed)
        Me.punten.Controls.Add(Me.Label53)
        Me.punten.Controls.Add(Me.lbFout)
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 5126
        Me.punten.Visible = False
        '
        'lbTel8
        '
        Me.lbTel8.AutoSize = True
        Me.lbTel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel8.Location = New System.Drawing.Point(448, 9)
        Me.lbTel8.Name = "lbTel8"
        Me.lbTel8.Size = New System.Drawing.Size(15, 16)
        Me.lbTel8.TabIndex = 3702
        Me.lbTel8.Text = "0"
        Me.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel8.Visible = False
        '
        'lbTel5
        '
        Me.lbTel5.AutoSize = True
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel5.Location = New System.Drawing.Point(246, 9)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Size = New System.Drawing.Size(15, 16)
        Me.lbTel5.TabIndex = 3701
        Me.lbTel5.Text = "0"
        Me.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel5.Visible = False
        '
        'lbTel6
        '
        Me.lbTel6.AutoSize = True
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel6.Location = New System.Drawing.Point(348, 9)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Size = New System.Drawing.Size(15, 16)
        Me.lbTel6.TabIndex = 3700
        Me.lbTel6.Text = "0"
        Me.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel6.Visible = False
        '
        'lbTel7
        '
        Me.lbTel7.AutoSize = True
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel7.Location = New System.Drawing.Point(398, 9)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Size = New System.Drawing.Size(15, 16)
        Me.lbTel7.TabIndex = 3699
        Me.lbTel7.Text = "0"
        Me.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel7.Visible = False
        '
        'lbTel4
        '
        Me.lbTel4.AutoSize = True
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel4.Location = New System.Drawing.Point(196, 9)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Size = New System.Drawing.Size(15, 16)
        Me.lbTel4.TabIndex = 3698
        Me.lbTel4.Text = "0"
        Me.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel4.Visible = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbOp
        '
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(776, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = True
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel1.Location = New System.Drawing.Point(0, 9)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(15, 16)
        Me.lbTel1.TabIndex = 3697
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(729, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = True
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel2.Location = New System.Drawing.Point(50, 9)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Size = New System.Drawing.Size(15, 16)
        Me.lbTel2.TabIndex = 3696
        Me.lbTel2.Text = "0"
        Me.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.Visible = False
        '
        'lbTel3
        '
        Me.lbTel3.AutoSize = True
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel3.Location = New System.Drawing.Point(146, 9)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Size = New System.Drawing.Size(15, 16)
        Me.lbTel3.TabIndex = 3695
        Me.lbTel3.Text = "0"
        Me.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel3.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(125, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(514, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbFout
        '
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(369, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-938, 593)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5129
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
        Me.Panelx.Controls.Add(Me.Label4)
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
        Me.btOK.Location = New System.Drawing.Point(146, 460)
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
        Me.btSluit.Location = New System.Drawing.Point(146, 460)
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
        Me.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"
        Me.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Raad.Visible = False
        '
        'Naam1
        '
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  " & _
            "je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam4
        '
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam4.ForeColor = System.Drawing.Color.Blue
        Me.Naam4.Location = New System.Drawing.Point(2, 365)
        Me.Naam4.Name = "Naam4"
        Me.Naam4.Size = New System.Drawing.Size(360, 88)
        Me.Naam4.TabIndex = 3709
        Me.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam0
        '
        Me.Naam0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Naam0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam0.ForeColor = System.Drawing.Color.Black
        Me.Naam0.Location = New System.Drawing.Point(2, 532)
        Me.Naam0.Name = "Naam0"
        Me.Naam0.Size = New System.Drawing.Size(180, 40)
        Me.Naam0.TabIndex = 3710
        Me.Naam0.Text = "roepnaam :"
        Me.Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbNaam
        '
        Me.tbNaam.BackColor = System.Drawing.Color.Silver
        Me.tbNaam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Name = "tbNaam"
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.TabIndex = 3711
        Me.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(183, 532)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 40)
        Me.Label4.TabIndex = 3718
        Me.Label4.Text = "familienaam :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam3
        '
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knip" & _
            "pert  je  familienaam."
        Me.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbFam
        '
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        '
        'Naam5
        '
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Name = "Naam5"
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TabIndex = 3713
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam2
        '
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam2.ForeColor = System.Drawing.Color.Blue
        Me.Naam2.Location = New System.Drawing.Point(2, 111)
        Me.Naam2.Name = "Naam2"
        Me.Naam2.Size = New System.Drawing.Size(360, 102)
        Me.Naam2.TabIndex = 3714
        Me.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panely
        '
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Controls.Add(Me.pic)
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        '
        'pic
        '
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 3667
        Me.pic.TabStop = False
        '
        'voldoende
        '
        Me.voldoende.AutoSize = True
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(10, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(978, 45)
        Me.Panel3.TabIndex = 5137
        Me.Panel3.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Moccasin
        Me.Panel6.Controls.Add(Me.titel)
        Me.Panel6.Location = New System.Drawing.Point(13, 35)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(972, 42)
        Me.Panel6.TabIndex = 5138
        Me.Panel6.Visible = False
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(281, 6)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(410, 32)
        Me.titel.TabIndex = 4761
        Me.titel.Text = "Kies het juiste woord en vul het in."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel.Visible = False
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4322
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
        Me.evaluatiepanel.TabIndex = 5139
        Me.evaluatiepanel.Visible = False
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
        Me.lbEv1.Location = New System.Drawing.Point(586, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(379, 300)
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
    End Sub
End Class
