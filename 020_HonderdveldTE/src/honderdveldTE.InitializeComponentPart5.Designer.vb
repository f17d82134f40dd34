Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveldTE))
        '
        'lb105
        '
        Me.lb105.Location = New System.Drawing.Point(197, 10)
        Me.lb105.Name = "lb105"
        Me.lb105.Size = New System.Drawing.Size(44, 44)
        Me.lb105.TabIndex = 1357
        Me.lb105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb104
        '
        Me.lb104.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb104.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb104.ForeColor = System.Drawing.Color.Red
        Me.lb104.Location = New System.Drawing.Point(150, 10)
        Me.lb104.Name = "lb104"
        Me.lb104.Size = New System.Drawing.Size(44, 44)
        Me.lb104.TabIndex = 1356
        Me.lb104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb103
        '
        Me.lb103.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb103.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb103.ForeColor = System.Drawing.Color.Red
        Me.lb103.Location = New System.Drawing.Point(102, 10)
        Me.lb103.Name = "lb103"
        Me.lb103.Size = New System.Drawing.Size(44, 44)
        Me.lb103.TabIndex = 1355
        Me.lb103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb102
        '
        Me.lb102.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb102.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb102.ForeColor = System.Drawing.Color.Red
        Me.lb102.Location = New System.Drawing.Point(54, 10)
        Me.lb102.Name = "lb102"
        Me.lb102.Size = New System.Drawing.Size(44, 44)
        Me.lb102.TabIndex = 1354
        Me.lb102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb101
        '
        Me.lb101.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb101.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb101.ForeColor = System.Drawing.Color.Red
        Me.lb101.Location = New System.Drawing.Point(6, 10)
        Me.lb101.Name = "lb101"
        Me.lb101.Size = New System.Drawing.Size(44, 44)
        Me.lb101.TabIndex = 1353
        Me.lb101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.evaluatiepanel.TabIndex = 5133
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
        Me.lbEv1.Location = New System.Drawing.Point(582, 2)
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
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5134
        Me.webpanel.Visible = False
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
        Me.tbCyrono.Text = "http://www.rekensite.example/"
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
        Me.naampanel.Controls.Add(Me.Label5)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5138
        '
        'tijd
        '
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(73, 679)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        '
        'tempo
        '
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(47, 679)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(27, 677)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 5126
        Me.Label5.Text = "+"
        Me.Label5.Visible = False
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
        Me.Panelx.Controls.Add(Me.Label6)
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  j" & _
            "e roepnaam."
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
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(183, 532)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(179, 40)
        Me.Label6.TabIndex = 3718
        Me.Label6.Text = "familienaam :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5139
        Me.auteurspanel.Visible = False
        '
        'infopanel
        '
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.lbInfo1)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.lbInfo2)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.Cursor = System.Windows.Forms.Cursors.No
        Me.infopanel.Location = New System.Drawing.Point(197, 102)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.TabIndex = 5063
        '
        'btSluiten
        '
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(89, 34)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        '
        'lbInfo1
        '
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Piet  Verhoeven ontworpen  met    V i s u a l    B" & _
            "a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 v" & _
            "an Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 263)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.verhoeven@mail.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo2
        '
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo2.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo2.Location = New System.Drawing.Point(3, 152)
        Me.lbInfo2.Name = "lbInfo2"
        Me.lbInfo2.Size = New System.Drawing.Size(597, 113)
        Me.lbInfo2.TabIndex = 3692
        Me.lbInfo2.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden."
        Me.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo4
        '
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'honderdveldTE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "honderdveldTE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plaats  van  de  getallen  herkennen  op  een  blind  honderdveld."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.Panel0.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2a.ResumeLayout(False)
        CType(Me.zon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1a3.ResumeLayout(False)
        Me.Panel1a4.ResumeLayout(False)
        CType(Me.pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1a2.ResumeLayout(False)
        Me.Panel1a1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.vraagteken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
