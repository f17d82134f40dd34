Partial Class splitsingen
    Inherits System.Windows.Forms.Form

    'LET OP: de volgende procedure is vereist door de Windows-vormontwerpfunctie
    'Kan worden gewijzigd via de Windows-vormontwerpfunctie.  
    'Gebruik niet de codebewerkingsfunctie om hem te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(splitsingen))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.btStop = New System.Windows.Forms.Button()
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.lbTel5 = New System.Windows.Forms.Label()
        Me.lbTel6 = New System.Windows.Forms.Label()
        Me.lbTel7 = New System.Windows.Forms.Label()
        Me.lbTel4 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lbOp = New System.Windows.Forms.Label()
        Me.lbTel1 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lbTel2 = New System.Windows.Forms.Label()
        Me.lbTel3 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lbTot = New System.Windows.Forms.Label()
        Me.lbGoed = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lbFout = New System.Windows.Forms.Label()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.KlikB = New System.Windows.Forms.Label()
        Me.klik05 = New System.Windows.Forms.Label()
        Me.Klik5r = New System.Windows.Forms.Label()
        Me.klik010 = New System.Windows.Forms.Label()
        Me.klik09 = New System.Windows.Forms.Label()
        Me.Klik10r = New System.Windows.Forms.Label()
        Me.klik08 = New System.Windows.Forms.Label()
        Me.Klik9r = New System.Windows.Forms.Label()
        Me.klik07 = New System.Windows.Forms.Label()
        Me.Klik8r = New System.Windows.Forms.Label()
        Me.klik06 = New System.Windows.Forms.Label()
        Me.Klik7r = New System.Windows.Forms.Label()
        Me.Klik6r = New System.Windows.Forms.Label()
        Me.Klik4r = New System.Windows.Forms.Label()
        Me.Klik3r = New System.Windows.Forms.Label()
        Me.Klik2r = New System.Windows.Forms.Label()
        Me.Klik1r = New System.Windows.Forms.Label()
        Me.Klik0r = New System.Windows.Forms.Label()
        Me.lbKlikR = New System.Windows.Forms.Label()
        Me.lbKlikL = New System.Windows.Forms.Label()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.KlikA = New System.Windows.Forms.Label()
        Me.klik10 = New System.Windows.Forms.Label()
        Me.klik9 = New System.Windows.Forms.Label()
        Me.klik8 = New System.Windows.Forms.Label()
        Me.klik7 = New System.Windows.Forms.Label()
        Me.klik6 = New System.Windows.Forms.Label()
        Me.klik5 = New System.Windows.Forms.Label()
        Me.klik4 = New System.Windows.Forms.Label()
        Me.klik3 = New System.Windows.Forms.Label()
        Me.klik2 = New System.Windows.Forms.Label()
        Me.klik1 = New System.Windows.Forms.Label()
        Me.klik0 = New System.Windows.Forms.Label()
        Me.Klik10l = New System.Windows.Forms.Label()
        Me.Klik9l = New System.Windows.Forms.Label()
        Me.Klik8l = New System.Windows.Forms.Label()
        Me.Klik7l = New System.Windows.Forms.Label()
        Me.Klik6l = New System.Windows.Forms.Label()
        Me.Klik5l = New System.Windows.Forms.Label()
        Me.Klik4l = New System.Windows.Forms.Label()
        Me.Klik3l = New System.Windows.Forms.Label()
        Me.Klik2l = New System.Windows.Forms.Label()
        Me.Klik1l = New System.Windows.Forms.Label()
        Me.Klik0l = New System.Windows.Forms.Label()
        Me.lbTitel1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Paars10 = New System.Windows.Forms.Label()
        Me.Paars9 = New System.Windows.Forms.Label()
        Me.Paars8 = New System.Windows.Forms.Label()
        Me.Paars7 = New System.Windows.Forms.Label()
        Me.Paars6 = New System.Windows.Forms.Label()
        Me.Paars5 = New System.Windows.Forms.Label()
        Me.Paars4 = New System.Windows.Forms.Label()
        Me.Paars3 = New System.Windows.Forms.Label()
        Me.Paars2 = New System.Windows.Forms.Label()
        Me.Paars1 = New System.Windows.Forms.Label()
        Me.Blauw10 = New System.Windows.Forms.Label()
        Me.Blauw9 = New System.Windows.Forms.Label()
        Me.Blauw8 = New System.Windows.Forms.Label()
        Me.Blauw7 = New System.Windows.Forms.Label()
        Me.Blauw6 = New System.Windows.Forms.Label()
        Me.Blauw5 = New System.Windows.Forms.Label()
        Me.Blauw3 = New System.Windows.Forms.Label()
        Me.Blauw2 = New System.Windows.Forms.Label()
        Me.Blauw4 = New System.Windows.Forms.Label()
        Me.As1 = New System.Windows.Forms.Label()
        Me.As10 = New System.Windows.Forms.Label()
        Me.As9 = New System.Windows.Forms.Label()
        Me.As8 = New System.Windows.Forms.Label()
        Me.As7 = New System.Windows.Forms.Label()
        Me.As6 = New System.Windows.Forms.Label()
        Me.As5 = New System.Windows.Forms.Label()
        Me.Blauw1 = New System.Windows.Forms.Label()
        Me.As4 = New System.Windows.Forms.Label()
        Me.As3 = New System.Windows.Forms.Label()
        Me.As2 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.stok3 = New System.Windows.Forms.Label()
        Me.stok2 = New System.Windows.Forms.Label()
        Me.stok4 = New System.Windows.Forms.Label()
        Me.stok1 = New System.Windows.Forms.Label()
        Me.fout2 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.getal2 = New System.Windows.Forms.Label()
        Me.getal1 = New System.Windows.Forms.Label()
        Me.getal0 = New System.Windows.Forms.Label()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.picBlij = New System.Windows.Forms.PictureBox()
        Me.picFier = New System.Windows.Forms.PictureBox()
        Me.picSip = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbEv1 = New System.Windows.Forms.Label()
        Me.lbEv2 = New System.Windows.Forms.Label()
        Me.lbEv3 = New System.Windows.Forms.Label()
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.tijd = New System.Windows.Forms.Label()
        Me.tempo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Naam3 = New System.Windows.Forms.Label()
        Me.tbFam = New System.Windows.Forms.TextBox()
        Me.Naam5 = New System.Windows.Forms.Label()
        Me.Naam2 = New System.Windows.Forms.Label()
        Me.Panely = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.voldoende = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2b.SuspendLayout()
        Me.Panel2a.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.fout2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        Me.webpanel.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 4353
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mn0
        '
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(203, 22)
        Me.mn1.Text = "1. splits ge-tal 4"
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(203, 22)
        Me.mn2.Text = "2. splits ge-tal 5"
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(203, 22)
        Me.mn3.Text = "3. splits ge-tal 6"
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(203, 22)
        Me.mn4.Text = "4. splits ge-tal 7"
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(203, 22)
        Me.mn5.Text = "5. splits ge-tal 8"
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(203, 22)
        Me.mn6.Text = "6. splits ge-tal 9"
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(203, 22)
        Me.mn7.Text = "7. splits ge-tal 10"
        '
        'mn8
        '
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(203, 22)
        Me.mn8.Text = "8.  split-sin-gen tot 10"
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(203, 22)
        Me.mnStop.Text = "     stop-pen"
        '
        'mnInfo
        '
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.mnRapport, Me.mnWebstek})
        Me.mnInfo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Size = New System.Drawing.Size(50, 23)
        Me.mnInfo.Text = "Info"
        '
        'mnAuteur
        '
        Me.mnAuteur.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Size = New System.Drawing.Size(188, 22)
        Me.mnAuteur.Text = "Auteur"
        '
        'mnRapport
        '
        Me.mnRapport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnRapport.Name = "mnRapport"
        Me.mnRapport.Size = New System.Drawing.Size(188, 22)
        Me.mnRapport.Text = "Rapport"
        '
        'mnWebstek
        '
        Me.mnWebstek.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Size = New System.Drawing.Size(188, 22)
        Me.mnWebstek.Text = "Webstek  CYRONO"
        '
        'Timer100
        '
        Me.Timer100.Enabled = True
        '
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(886, 648)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4363
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        '
        'foutx
        '
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(916, 648)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4362
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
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
        Me.btStop.TabIndex = 4364
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'auteur1
        '
        Me.auteur1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur1.Cursor = System.Windows.Forms.Cursors.No
        Me.auteur1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur1.ForeColor = System.Drawing.Color.White
        Me.auteur1.Location = New System.Drawing.Point(860, 2)
        Me.auteur1.Name = "auteur1"
        Me.auteur1.Size = New System.Drawing.Size(24, 24)
        Me.auteur1.TabIndex = 4374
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
        Me.webstek.TabIndex = 4373
        Me.webstek.Text = "Piet Peeters"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4379
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4378
        Me.aan.TabStop = False
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4377
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4376
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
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
        Me.punten.Cursor = System.Windows.Forms.Cursors.No
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 4380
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
        Me.lbTel3.Location = New System.Drawing.Point(146, 3)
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
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.Panel1)
        Me.Panel0.Location = New System.Drawing.Point(13, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(978, 585)
        Me.Panel0.TabIndex = 4380
        Me.Panel0.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel1.Controls.Add(Me.Panel2b)
        Me.Panel1.Controls.Add(Me.lbKlikR)
        Me.Panel1.Controls.Add(Me.lbKlikL)
        Me.Panel1.Controls.Add(Me.Panel2a)
        Me.Panel1.Controls.Add(Me.lbTitel1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.raad2)
        Me.Panel1.Controls.Add(Me.raad1)
        Me.Panel1.Controls.Add(Me.raad0)
        Me.Panel1.Controls.Add(Me.stok3)
        Me.Panel1.Controls.Add(Me.stok2)
        Me.Panel1.Controls.Add(Me.stok4)
        Me.Panel1.Controls.Add(Me.stok1)
        Me.Panel1.Controls.Add(Me.fout2)
        Me.Panel1.Controls.Add(Me.goed2)
        Me.Panel1.Controls.Add(Me.goed1)
        Me.Panel1.Controls.Add(Me.fout1)
        Me.Panel1.Controls.Add(Me.getal2)
        Me.Panel1.Controls.Add(Me.getal1)
        Me.Panel1.Controls.Add(Me.getal0)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(972, 579)
        Me.Panel1.TabIndex = 4353
        Me.Panel1.Visible = False
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.Blue
        Me.Panel2b.Controls.Add(Me.KlikB)
        Me.Panel2b.Controls.Add(Me.klik05)
        Me.Panel2b.Controls.Add(Me.Klik5r)
        Me.Panel2b.Controls.Add(Me.klik010)
        Me.Panel2b.Controls.Add(Me.klik09)
        Me.Panel2b.Controls.Add(Me.Klik10r)
        Me.Panel2b.Controls.Add(Me.klik08)
        Me.Panel2b.Controls.Add(Me.Klik9r)
        Me.Panel2b.Controls.Add(Me.klik07)
        Me.Panel2b.Controls.Add(Me.Klik8r)
        Me.Panel2b.Controls.Add(Me.klik06)
        Me.Panel2b.Controls.Add(Me.Klik7r)
        Me.Panel2b.Controls.Add(Me.Klik6r)
        Me.Panel2b.Controls.Add(Me.Klik4r)
        Me.Panel2b.Controls.Add(Me.Klik3r)
        Me.Panel2b.Controls.Add(Me.Klik2r)
        Me.Panel2b.Controls.Add(Me.Klik1r)
        Me.Panel2b.Controls.Add(Me.Klik0r)
        Me.Panel2b.Location = New System.Drawing.Point(832, 126)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(65, 444)
        Me.Panel2b.TabIndex = 4358
        Me.Panel2b.Visible = False
        '
        'KlikB
        '
        Me.KlikB.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikB.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikB.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikB.ForeColor = System.Drawing.Color.White
        Me.KlikB.Location = New System.Drawing.Point(2, 2)
        Me.KlikB.Name = "KlikB"
        Me.KlikB.Size = New System.Drawing.Size(61, 440)
        Me.KlikB.TabIndex = 4388
        Me.KlikB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikB.Visible = False
        '
        'klik05
        '
        Me.klik05.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik05.Cursor = System.Windows.Forms.Cursors.No
        Me.klik05.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik05.ForeColor = System.Drawing.Color.White
        Me.klik05.Location = New System.Drawing.Point(2, 202)
        Me.klik05.Name = "klik05"
        Me.klik05.Size = New System.Drawing.Size(61, 40)
        Me.klik05.TabIndex = 4387
        Me.klik05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5r
        '
        Me.Klik5r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5r.ForeColor = System.Drawing.Color.White
        Me.Klik5r.Location = New System.Drawing.Point(2, 202)
        Me.Klik5r.Name = "Klik5r"
        Me.Klik5r.Size = New System.Drawing.Size(61, 40)
        Me.Klik5r.TabIndex = 4386
        Me.Klik5r.Text = "5"
        Me.Klik5r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik010
        '
        Me.klik010.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik010.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik010.Cursor = System.Windows.Forms.Cursors.No
        Me.klik010.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik010.ForeColor = System.Drawing.Color.White
        Me.klik010.Location = New System.Drawing.Point(2, 402)
        Me.klik010.Name = "klik010"
        Me.klik010.Size = New System.Drawing.Size(61, 40)
        Me.klik010.TabIndex = 4384
        Me.klik010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik09
        '
        Me.klik09.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik09.Cursor = System.Windows.Forms.Cursors.No
        Me.klik09.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik09.ForeColor = System.Drawing.Color.White
        Me.klik09.Location = New System.Drawing.Point(2, 362)
        Me.klik09.Name = "klik09"
        Me.klik09.Size = New System.Drawing.Size(61, 40)
        Me.klik09.TabIndex = 4383
        Me.klik09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik10r
        '
        Me.Klik10r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik10r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik10r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik10r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik10r.ForeColor = System.Drawing.Color.White
        Me.Klik10r.Location = New System.Drawing.Point(2, 402)
        Me.Klik10r.Name = "Klik10r"
        Me.Klik10r.Size = New System.Drawing.Size(61, 40)
        Me.Klik10r.TabIndex = 915
        Me.Klik10r.Text = "10"
        Me.Klik10r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik08
        '
        Me.klik08.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik08.Cursor = System.Windows.Forms.Cursors.No
        Me.klik08.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik08.ForeColor = System.Drawing.Color.White
        Me.klik08.Location = New System.Drawing.Point(2, 322)
        Me.klik08.Name = "klik08"
        Me.klik08.Size = New System.Drawing.Size(61, 40)
        Me.klik08.TabIndex = 4382
        Me.klik08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9r
        '
        Me.Klik9r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9r.ForeColor = System.Drawing.Color.White
        Me.Klik9r.Location = New System.Drawing.Point(2, 362)
        Me.Klik9r.Name = "Klik9r"
        Me.Klik9r.Size = New System.Drawing.Size(61, 40)
        Me.Klik9r.TabIndex = 914
        Me.Klik9r.Text = "9"
        Me.Klik9r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik07
        '
        Me.klik07.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik07.Cursor = System.Windows.Forms.Cursors.No
        Me.klik07.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik07.ForeColor = System.Drawing.Color.White
        Me.klik07.Location = New System.Drawing.Point(2, 282)
        Me.klik07.Name = "klik07"
        Me.klik07.Size = New System.Drawing.Size(61, 40)
        Me.klik07.TabIndex = 4381
        Me.klik07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8r
        '
        Me.Klik8r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8r.ForeColor = System.Drawing.Color.White
        Me.Klik8r.Location = New System.Drawing.Point(2, 322)
        Me.Klik8r.Name = "Klik8r"
        Me.Klik8r.Size = New System.Drawing.Size(61, 40)
        Me.Klik8r.TabIndex = 913
        Me.Klik8r.Text = "8"
        Me.Klik8r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik06
        '
        Me.klik06.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik06.Cursor = System.Windows.Forms.Cursors.No
        Me.klik06.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik06.ForeColor = System.Drawing.Color.White
        Me.klik06.Location = New System.Drawing.Point(2, 242)
        Me.klik06.Name = "klik06"
        Me.klik06.Size = New System.Drawing.Size(61, 40)
        Me.klik06.TabIndex = 4380
        Me.klik06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7r
        '
        Me.Klik7r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7r.ForeColor = System.Drawing.Color.White
        Me.Klik7r.Location = New System.Drawing.Point(2, 282)
        Me.Klik7r.Name = "Klik7r"
        Me.Klik7r.Size = New System.Drawing.Size(61, 40)
        Me.Klik7r.TabIndex = 912
        Me.Klik7r.Text = "7"
        Me.Klik7r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6r
        '
        Me.Klik6r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6r.ForeColor = System.Drawing.Color.White
        Me.Klik6r.Location = New System.Drawing.Point(2, 242)
        Me.Klik6r.Name = "Klik6r"
        Me.Klik6r.Size = New System.Drawing.Size(61, 40)
        Me.Klik6r.TabIndex = 911
        Me.Klik6r.Text = "6"
        Me.Klik6r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4r
        '
        Me.Klik4r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4r.ForeColor = System.Drawing.Color.White
        Me.Klik4r.Location = New System.Drawing.Point(2, 162)
        Me.Klik4r.Name = "Klik4r"
        Me.Klik4r.Size = New System.Drawing.Size(61, 40)
        Me.Klik4r.TabIndex = 909
        Me.Klik4r.Text = "4"
        Me.Klik4r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3r
        '
        Me.Klik3r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3r.ForeColor = System.Drawing.Color.White
        Me.Klik3r.Location = New System.Drawing.Point(2, 122)
        Me.Klik3r.Name = "Klik3r"
        Me.Klik3r.Size = New System.Drawing.Size(61, 40)
        Me.Klik3r.TabIndex = 908
        Me.Klik3r.Text = "3"
        Me.Klik3r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2r
        '
        Me.Klik2r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2r.ForeColor = System.Drawing.Color.White
        Me.Klik2r.Location = New System.Drawing.Point(2, 82)
        Me.Klik2r.Name = "Klik2r"
        Me.Klik2r.Size = New System.Drawing.Size(61, 40)
        Me.Klik2r.TabIndex = 907
        Me.Klik2r.Text = "2"
        Me.Klik2r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1r
        '
        Me.Klik1r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1r.ForeColor = System.Drawing.Color.White
        Me.Klik1r.Location = New System.Drawing.Point(2, 42)
        Me.Klik1r.Name = "Klik1r"
        Me.Klik1r.Size = New System.Drawing.Size(61, 40)
        Me.Klik1r.TabIndex = 906
        Me.Klik1r.Text = "1"
        Me.Klik1r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0r
        '
        Me.Klik0r.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0r.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0r.ForeColor = System.Drawing.Color.White
        Me.Klik0r.Location = New System.Drawing.Point(2, 2)
        Me.Klik0r.Name = "Klik0r"
        Me.Klik0r.Size = New System.Drawing.Size(61, 40)
        Me.Klik0r.TabIndex = 905
        Me.Klik0r.Text = "0"
        Me.Klik0r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbKlikR
        '
        Me.lbKlikR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlikR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlikR.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlikR.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlikR.ForeColor = System.Drawing.Color.Red
        Me.lbKlikR.Location = New System.Drawing.Point(812, 16)
        Me.lbKlikR.Name = "lbKlikR"
        Me.lbKlikR.Size = New System.Drawing.Size(103, 100)
        Me.lbKlikR.TabIndex = 4357
        Me.lbKlikR.Text = "klik op het juis-te ge-tal."
        Me.lbKlikR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbKlikL
        '
        Me.lbKlikL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlikL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlikL.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlikL.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlikL.ForeColor = System.Drawing.Color.Red
        Me.lbKlikL.Location = New System.Drawing.Point(72, 16)
        Me.lbKlikL.Name = "lbKlikL"
        Me.lbKlikL.Size = New System.Drawing.Size(103, 100)
        Me.lbKlikL.TabIndex = 4354
        Me.lbKlikL.Text = "klik op een pas-send ge-tal."
        Me.lbKlikL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.Blue
        Me.Panel2a.Controls.Add(Me.KlikA)
        Me.Panel2a.Controls.Add(Me.klik10)
        Me.Panel2a.Controls.Add(Me.klik9)
        Me.Panel2a.Controls.Add(Me.klik8)
        Me.Panel2a.Controls.Add(Me.klik7)
        Me.Panel2a.Controls.Add(Me.klik6)
        Me.Panel2a.Controls.Add(Me.klik5)
        Me.Panel2a.Controls.Add(Me.klik4)
        Me.Panel2a.Controls.Add(Me.klik3)
        Me.Panel2a.Controls.Add(Me.klik2)
        Me.Panel2a.Controls.Add(Me.klik1)
        Me.Panel2a.Controls.Add(Me.klik0)
        Me.Panel2a.Controls.Add(Me.Klik10l)
        Me.Panel2a.Controls.Add(Me.Klik9l)
        Me.Panel2a.Controls.Add(Me.Klik8l)
        Me.Panel2a.Controls.Add(Me.Klik7l)
        Me.Panel2a.Controls.Add(Me.Klik6l)
        Me.Panel2a.Controls.Add(Me.Klik5l)
        Me.Panel2a.Controls.Add(Me.Klik4l)
        Me.Panel2a.Controls.Add(Me.Klik3l)
        Me.Panel2a.Controls.Add(Me.Klik2l)
        Me.Panel2a.Controls.Add(Me.Klik1l)
        Me.Panel2a.Controls.Add(Me.Klik0l)
        Me.Panel2a.Location = New System.Drawing.Point(90, 126)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(65, 444)
        Me.Panel2a.TabIndex = 4353
        Me.Panel2a.Visible = False
        '
        'KlikA
        '
        Me.KlikA.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikA.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikA.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikA.ForeColor = System.Drawing.Color.White
        Me.KlikA.Location = New System.Drawing.Point(2, 2)
        Me.KlikA.Name = "KlikA"
        Me.KlikA.Size = New System.Drawing.Size(61, 440)
        Me.KlikA.TabIndex = 4382
        Me.KlikA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikA.Visible = False
        '
        'klik10
        '
        Me.klik10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik10.Cursor = System.Windows.Forms.Cursors.No
        Me.klik10.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik10.ForeColor = System.Drawing.Color.White
        Me.klik10.Location = New System.Drawing.Point(2, 402)
        Me.klik10.Name = "klik10"
        Me.klik10.Size = New System.Drawing.Size(61, 40)
        Me.klik10.TabIndex = 4381
        Me.klik10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik9
        '
        Me.klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik9.Cursor = System.Windows.Forms.Cursors.No
        Me.klik9.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik9.ForeColor = System.Drawing.Color.White
        Me.klik9.Location = New System.Drawing.Point(2, 362)
        Me.klik9.Name = "klik9"
        Me.klik9.Size = New System.Drawing.Size(61, 40)
        Me.klik9.TabIndex = 4380
        Me.klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik8
        '
        Me.klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik8.Cursor = System.Windows.Forms.Cursors.No
        Me.klik8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik8.ForeColor = System.Drawing.Color.White
        Me.klik8.Location = New System.Drawing.Point(2, 322)
        Me.klik8.Name = "klik8"
        Me.klik8.Size = New System.Drawing.Size(61, 40)
        Me.klik8.TabIndex = 4379
        Me.klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik7
        '
        Me.klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik7.Cursor = System.Windows.Forms.Cursors.No
        Me.klik7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik7.ForeColor = System.Drawing.Color.White
        Me.klik7.Location = New System.Drawing.Point(2, 282)
        Me.klik7.Name = "klik7"
        Me.klik7.Size = New System.Drawing.Size(61, 40)
        Me.klik7.TabIndex = 4378
        Me.klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik6
        '
        Me.klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik6.Cursor = System.Windows.Forms.Cursors.No
        Me.klik6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik6.ForeColor = System.Drawing.Color.White
        Me.klik6.Location = New System.Drawing.Point(2, 242)
        Me.klik6.Name = "klik6"
        Me.klik6.Size = New System.Drawing.Size(61, 40)
        Me.klik6.TabIndex = 4377
        Me.klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik5
        '
        Me.klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik5.Cursor = System.Windows.Forms.Cursors.No
        Me.klik5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik5.ForeColor = System.Drawing.Color.White
        Me.klik5.Location = New System.Drawing.Point(2, 202)
        Me.klik5.Name = "klik5"
        Me.klik5.Size = New System.Drawing.Size(61, 40)
        Me.klik5.TabIndex = 4376
        Me.klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik4
        '
        Me.klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik4.Cursor = System.Windows.Forms.Cursors.No
        Me.klik4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik4.ForeColor = System.Drawing.Color.White
        Me.klik4.Location = New System.Drawing.Point(2, 162)
        Me.klik4.Name = "klik4"
        Me.klik4.Size = New System.Drawing.Size(61, 40)
        Me.klik4.TabIndex = 4375
        Me.klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik3
        '
        Me.klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik3.Cursor = System.Windows.Forms.Cursors.No
        Me.klik3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik3.ForeColor = System.Drawing.Color.White
        Me.klik3.Location = New System.Drawing.Point(2, 122)
        Me.klik3.Name = "klik3"
        Me.klik3.Size = New System.Drawing.Size(61, 40)
        Me.klik3.TabIndex = 4374
        Me.klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik2
        '
        Me.klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik2.Cursor = System.Windows.Forms.Cursors.No
        Me.klik2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik2.ForeColor = System.Drawing.Color.White
        Me.klik2.Location = New System.Drawing.Point(2, 82)
        Me.klik2.Name = "klik2"
        Me.klik2.Size = New System.Drawing.Size(61, 40)
        Me.klik2.TabIndex = 4373
        Me.klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik1
        '
        Me.klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik1.Cursor = System.Windows.Forms.Cursors.No
        Me.klik1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik1.ForeColor = System.Drawing.Color.White
        Me.klik1.Location = New System.Drawing.Point(2, 42)
        Me.klik1.Name = "klik1"
        Me.klik1.Size = New System.Drawing.Size(61, 40)
        Me.klik1.TabIndex = 4372
        Me.klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klik0
        '
        Me.klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik0.Cursor = System.Windows.Forms.Cursors.No
        Me.klik0.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik0.ForeColor = System.Drawing.Color.White
        Me.klik0.Location = New System.Drawing.Point(2, 2)
        Me.klik0.Name = "klik0"
        Me.klik0.Size = New System.Drawing.Size(61, 40)
        Me.klik0.TabIndex = 4371
        Me.klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik10l
        '
        Me.Klik10l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik10l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik10l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik10l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik10l.ForeColor = System.Drawing.Color.White
        Me.Klik10l.Location = New System.Drawing.Point(2, 402)
        Me.Klik10l.Name = "Klik10l"
        Me.Klik10l.Size = New System.Drawing.Size(61, 40)
        Me.Klik10l.TabIndex = 926
        Me.Klik10l.Text = "10"
        Me.Klik10l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9l
        '
        Me.Klik9l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9l.ForeColor = System.Drawing.Color.White
        Me.Klik9l.Location = New System.Drawing.Point(2, 362)
        Me.Klik9l.Name = "Klik9l"
        Me.Klik9l.Size = New System.Drawing.Size(61, 40)
        Me.Klik9l.TabIndex = 925
        Me.Klik9l.Text = "9"
        Me.Klik9l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8l
        '
        Me.Klik8l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8l.ForeColor = System.Drawing.Color.White
        Me.Klik8l.Location = New System.Drawing.Point(2, 322)
        Me.Klik8l.Name = "Klik8l"
        Me.Klik8l.Size = New System.Drawing.Size(61, 40)
        Me.Klik8l.TabIndex = 924
        Me.Klik8l.Text = "8"
        Me.Klik8l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7l
        '
        Me.Klik7l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7l.ForeColor = System.Drawing.Color.White
        Me.Klik7l.Location = New System.Drawing.Point(2, 282)
        Me.Klik7l.Name = "Klik7l"
        Me.Klik7l.Size = New System.Drawing.Size(61, 40)
        Me.Klik7l.TabIndex = 923
        Me.Klik7l.Text = "7"
        Me.Klik7l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6l
        '
        Me.Klik6l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6l.ForeColor = System.Drawing.Color.White
        Me.Klik6l.Location = New System.Drawing.Point(2, 242)
        Me.Klik6l.Name = "Klik6l"
        Me.Klik6l.Size = New System.Drawing.Size(61, 40)
        Me.Klik6l.TabIndex = 922
        Me.Klik6l.Text = "6"
        Me.Klik6l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5l
        '
        Me.Klik5l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5l.ForeColor = System.Drawing.Color.White
        Me.Klik5l.Location = New System.Drawing.Point(2, 202)
        Me.Klik5l.Name = "Klik5l"
        Me.Klik5l.Size = New System.Drawing.Size(61, 40)
        Me.Klik5l.TabIndex = 921
        Me.Klik5l.Text = "5"
        Me.Klik5l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4l
        '
        Me.Klik4l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4l.ForeColor = System.Drawing.Color.White
        Me.Klik4l.Location = New System.Drawing.Point(2, 162)
        Me.Klik4l.Name = "Klik4l"
        Me.Klik4l.Size = New System.Drawing.Size(61, 40)
        Me.Klik4l.TabIndex = 920
        Me.Klik4l.Text = "4"
        Me.Klik4l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3l
        '
        Me.Klik3l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3l.ForeColor = System.Drawing.Color.White
        Me.Klik3l.Location = New System.Drawing.Point(2, 122)
        Me.Klik3l.Name = "Klik3l"
        Me.Klik3l.Size = New System.Drawing.Size(61, 40)
        Me.Klik3l.TabIndex = 919
        Me.Klik3l.Text = "3"
        Me.Klik3l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2l
        '
        Me.Klik2l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2l.ForeColor = System.Drawing.Color.White
        Me.Klik2l.Location = New System.Drawing.Point(2, 82)
        Me.Klik2l.Name = "Klik2l"
        Me.Klik2l.Size = New System.Drawing.Size(61, 40)
        Me.Klik2l.TabIndex = 918
        Me.Klik2l.Text = "2"
        Me.Klik2l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1l
        '
        Me.Klik1l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1l.ForeColor = System.Drawing.Color.White
        Me.Klik1l.Location = New System.Drawing.Point(2, 42)
        Me.Klik1l.Name = "Klik1l"
        Me.Klik1l.Size = New System.Drawing.Size(61, 40)
        Me.Klik1l.TabIndex = 917
        Me.Klik1l.Text = "1"
        Me.Klik1l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0l
        '
        Me.Klik0l.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0l.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0l.ForeColor = System.Drawing.Color.White
        Me.Klik0l.Location = New System.Drawing.Point(2, 2)
        Me.Klik0l.Name = "Klik0l"
        Me.Klik0l.Size = New System.Drawing.Size(61, 40)
        Me.Klik0l.TabIndex = 916
        Me.Klik0l.Text = "0"
        Me.Klik0l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTitel1
        '
        Me.lbTitel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbTitel1.Cursor = System.Windows.Forms.Cursors.No
        Me.lbTitel1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitel1.ForeColor = System.Drawing.Color.White
        Me.lbTitel1.Location = New System.Drawing.Point(359, 16)
        Me.lbTitel1.Name = "lbTitel1"
        Me.lbTitel1.Size = New System.Drawing.Size(257, 50)
        Me.lbTitel1.TabIndex = 4351
        Me.lbTitel1.Text = "split-sin-gen tot 10"
        Me.lbTitel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Paars10)
        Me.Panel3.Controls.Add(Me.Paars9)
        Me.Panel3.Controls.Add(Me.Paars8)
        Me.Panel3.Controls.Add(Me.Paars7)
        Me.Panel3.Controls.Add(Me.Paars6)
        Me.Panel3.Controls.Add(Me.Paars5)
        Me.Panel3.Controls.Add(Me.Paars4)
        Me.Panel3.Controls.Add(Me.Paars3)
        Me.Panel3.Controls.Add(Me.Paars2)
        Me.Panel3.Controls.Add(Me.Paars1)
        Me.Panel3.Controls.Add(Me.Blauw10)
        Me.Panel3.Controls.Add(Me.Blauw9)
        Me.Panel3.Controls.Add(Me.Blauw8)
        Me.Panel3.Controls.Add(Me.Blauw7)
        Me.Panel3.Controls.Add(Me.Blauw6)
        Me.Panel3.Controls.Add(Me.Blauw5)
        Me.Panel3.Controls.Add(Me.Blauw3)
        Me.Panel3.Controls.Add(Me.Blauw2)
        Me.Panel3.Controls.Add(Me.Blauw4)
        Me.Panel3.Controls.Add(Me.As1)
        Me.Panel3.Controls.Add(Me.As10)
        Me.Panel3.Controls.Add(Me.As9)
        Me.Panel3.Controls.Add(Me.As8)
        Me.Panel3.Controls.Add(Me.As7)
        Me.Panel3.Controls.Add(Me.As6)
        Me.Panel3.Controls.Add(Me.As5)
        Me.Panel3.Controls.Add(Me.Blauw1)
        Me.Panel3.Controls.Add(Me.As4)
        Me.Panel3.Controls.Add(Me.As3)
        Me.Panel3.Controls.Add(Me.As2)
        Me.Panel3.Location = New System.Drawing.Point(231, 345)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(515, 106)
        Me.Panel3.TabIndex = 4350
        '
        'Paars10
        '
        Me.Paars10.BackColor = System.Drawing.Color.Magenta
        Me.Paars10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars10.Location = New System.Drawing.Point(456, 60)
        Me.Paars10.Name = "Paars10"
        Me.Paars10.Size = New System.Drawing.Size(50, 35)
        Me.Paars10.TabIndex = 1166
        Me.Paars10.Visible = False
        '
        'Paars9
        '
        Me.Paars9.BackColor = System.Drawing.Color.Magenta
        Me.Paars9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars9.Location = New System.Drawing.Point(406, 60)
        Me.Paars9.Name = "Paars9"
        Me.Paars9.Size = New System.Drawing.Size(50, 35)
        Me.Paars9.TabIndex = 1165
        Me.Paars9.Visible = False
        '
        'Paars8
        '
        Me.Paars8.BackColor = System.Drawing.Color.Magenta
        Me.Paars8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars8.Location = New System.Drawing.Point(356, 60)
        Me.Paars8.Name = "Paars8"
        Me.Paars8.Size = New System.Drawing.Size(50, 35)
        Me.Paars8.TabIndex = 1164
        Me.Paars8.Visible = False
        '
        'Paars7
        '
        Me.Paars7.BackColor = System.Drawing.Color.Magenta
        Me.Paars7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars7.Location = New System.Drawing.Point(306, 60)
        Me.Paars7.Name = "Paars7"
        Me.Paars7.Size = New System.Drawing.Size(50, 35)
        Me.Paars7.TabIndex = 1163
        Me.Paars7.Visible = False
        '
        'Paars6
        '
        Me.Paars6.BackColor = System.Drawing.Color.Magenta
        Me.Paars6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars6.Location = New System.Drawing.Point(256, 60)
        Me.Paars6.Name = "Paars6"
        Me.Paars6.Size = New System.Drawing.Size(50, 35)
        Me.Paars6.TabIndex = 1162
        Me.Paars6.Visible = False
        '
        'Paars5
        '
        Me.Paars5.BackColor = System.Drawing.Color.Magenta
        Me.Paars5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars5.Location = New System.Drawing.Point(206, 60)
        Me.Paars5.Name = "Paars5"
        Me.Paars5.Size = New System.Drawing.Size(50, 35)
        Me.Paars5.TabIndex = 1161
        Me.Paars5.Visible = False
        '
        'Paars4
        '
        Me.Paars4.BackColor = System.Drawing.Color.Magenta
        Me.Paars4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars4.Location = New System.Drawing.Point(156, 60)
        Me.Paars4.Name = "Paars4"
        Me.Paars4.Size = New System.Drawing.Size(50, 35)
        Me.Paars4.TabIndex = 1160
        Me.Paars4.Visible = False
        '
        'Paars3
        '
        Me.Paars3.BackColor = System.Drawing.Color.Magenta
        Me.Paars3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars3.Location = New System.Drawing.Point(106, 60)
        Me.Paars3.Name = "Paars3"
        Me.Paars3.Size = New System.Drawing.Size(50, 35)
        Me.Paars3.TabIndex = 1159
        Me.Paars3.Visible = False
        '
        'Paars2
        '
        Me.Paars2.BackColor = System.Drawing.Color.Magenta
        Me.Paars2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars2.Location = New System.Drawing.Point(56, 60)
        Me.Paars2.Name = "Paars2"
        Me.Paars2.Size = New System.Drawing.Size(50, 35)
        Me.Paars2.TabIndex = 1158
        Me.Paars2.Visible = False
        '
        'Paars1
        '
        Me.Paars1.BackColor = System.Drawing.Color.Magenta
        Me.Paars1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Paars1.Location = New System.Drawing.Point(6, 60)
        Me.Paars1.Name = "Paars1"
        Me.Paars1.Size = New System.Drawing.Size(50, 35)
        Me.Paars1.TabIndex = 1157
        Me.Paars1.Visible = False
        '
        'Blauw10
        '
        Me.Blauw10.BackColor = System.Drawing.Color.Blue
        Me.Blauw10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw10.Location = New System.Drawing.Point(456, 60)
        Me.Blauw10.Name = "Blauw10"
        Me.Blauw10.Size = New System.Drawing.Size(50, 35)
        Me.Blauw10.TabIndex = 1156
        Me.Blauw10.Visible = False
        '
        'Blauw9
        '
        Me.Blauw9.BackColor = System.Drawing.Color.Blue
        Me.Blauw9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw9.Location = New System.Drawing.Point(406, 60)
        Me.Blauw9.Name = "Blauw9"
        Me.Blauw9.Size = New System.Drawing.Size(50, 35)
        Me.Blauw9.TabIndex = 1155
        Me.Blauw9.Visible = False
        '
        'Blauw8
        '
        Me.Blauw8.BackColor = System.Drawing.Color.Blue
        Me.Blauw8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw8.Location = New System.Drawing.Point(356, 60)
        Me.Blauw8.Name = "Blauw8"
        Me.Blauw8.Size = New System.Drawing.Size(50, 35)
        Me.Blauw8.TabIndex = 1154
        Me.Blauw8.Visible = False
        '
        'Blauw7
        '
        Me.Blauw7.BackColor = System.Drawing.Color.Blue
        Me.Blauw7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw7.Location = New System.Drawing.Point(306, 60)
        Me.Blauw7.Name = "Blauw7"
        Me.Blauw7.Size = New System.Drawing.Size(50, 35)
        Me.Blauw7.TabIndex = 1153
        Me.Blauw7.Visible = False
        '
        'Blauw6
        '
        Me.Blauw6.BackColor = System.Drawing.Color.Blue
        Me.Blauw6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw6.Location = New System.Drawing.Point(256, 60)
        Me.Blauw6.Name = "Blauw6"
        Me.Blauw6.Size = New System.Drawing.Size(50, 35)
        Me.Blauw6.TabIndex = 1152
        Me.Blauw6.Visible = False
        '
        'Blauw5
        '
        Me.Blauw5.BackColor = System.Drawing.Color.Blue
        Me.Blauw5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw5.Location = New System.Drawing.Point(206, 60)
        Me.Blauw5.Name = "Blauw5"
        Me.Blauw5.Size = New System.Drawing.Size(50, 35)
        Me.Blauw5.TabIndex = 1151
        Me.Blauw5.Visible = False
        '
        'Blauw3
        '
        Me.Blauw3.BackColor = System.Drawing.Color.Blue
        Me.Blauw3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw3.Location = New System.Drawing.Point(106, 60)
        Me.Blauw3.Name = "Blauw3"
        Me.Blauw3.Size = New System.Drawing.Size(50, 35)
        Me.Blauw3.TabIndex = 1150
        Me.Blauw3.Visible = False
        '
        'Blauw2
        '
        Me.Blauw2.BackColor = System.Drawing.Color.Blue
        Me.Blauw2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw2.Location = New System.Drawing.Point(56, 60)
        Me.Blauw2.Name = "Blauw2"
        Me.Blauw2.Size = New System.Drawing.Size(50, 35)
        Me.Blauw2.TabIndex = 1149
        Me.Blauw2.Visible = False
        '
        'Blauw4
        '
        Me.Blauw4.BackColor = System.Drawing.Color.Blue
        Me.Blauw4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw4.Location = New System.Drawing.Point(156, 60)
        Me.Blauw4.Name = "Blauw4"
        Me.Blauw4.Size = New System.Drawing.Size(50, 35)
        Me.Blauw4.TabIndex = 1148
        Me.Blauw4.Visible = False
        '
        'As1
        '
        Me.As1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As1.Location = New System.Drawing.Point(6, 6)
        Me.As1.Name = "As1"
        Me.As1.Size = New System.Drawing.Size(50, 50)
        Me.As1.TabIndex = 1147
        Me.As1.Text = "1"
        Me.As1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As1.Visible = False
        '
        'As10
        '
        Me.As10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As10.ForeColor = System.Drawing.Color.Red
        Me.As10.Location = New System.Drawing.Point(456, 6)
        Me.As10.Name = "As10"
        Me.As10.Size = New System.Drawing.Size(50, 50)
        Me.As10.TabIndex = 1146
        Me.As10.Text = "10"
        Me.As10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As10.Visible = False
        '
        'As9
        '
        Me.As9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As9.ForeColor = System.Drawing.Color.Red
        Me.As9.Location = New System.Drawing.Point(406, 6)
        Me.As9.Name = "As9"
        Me.As9.Size = New System.Drawing.Size(50, 50)
        Me.As9.TabIndex = 1145
        Me.As9.Text = "9"
        Me.As9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As9.Visible = False
        '
        'As8
        '
        Me.As8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As8.ForeColor = System.Drawing.Color.Red
        Me.As8.Location = New System.Drawing.Point(356, 6)
        Me.As8.Name = "As8"
        Me.As8.Size = New System.Drawing.Size(50, 50)
        Me.As8.TabIndex = 1144
        Me.As8.Text = "8"
        Me.As8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As8.Visible = False
        '
        'As7
        '
        Me.As7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As7.ForeColor = System.Drawing.Color.Red
        Me.As7.Location = New System.Drawing.Point(306, 6)
        Me.As7.Name = "As7"
        Me.As7.Size = New System.Drawing.Size(50, 50)
        Me.As7.TabIndex = 1143
        Me.As7.Text = "7"
        Me.As7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As7.Visible = False
        '
        'As6
        '
        Me.As6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As6.ForeColor = System.Drawing.Color.Red
        Me.As6.Location = New System.Drawing.Point(256, 6)
        Me.As6.Name = "As6"
        Me.As6.Size = New System.Drawing.Size(50, 50)
        Me.As6.TabIndex = 1142
        Me.As6.Text = "6"
        Me.As6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As6.Visible = False
        '
        'As5
        '
        Me.As5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As5.Location = New System.Drawing.Point(206, 6)
        Me.As5.Name = "As5"
        Me.As5.Size = New System.Drawing.Size(50, 50)
        Me.As5.TabIndex = 1141
        Me.As5.Text = "5"
        Me.As5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As5.Visible = False
        '
        'Blauw1
        '
        Me.Blauw1.BackColor = System.Drawing.Color.Blue
        Me.Blauw1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Blauw1.Location = New System.Drawing.Point(6, 60)
        Me.Blauw1.Name = "Blauw1"
        Me.Blauw1.Size = New System.Drawing.Size(50, 35)
        Me.Blauw1.TabIndex = 1140
        Me.Blauw1.Visible = False
        '
        'As4
        '
        Me.As4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As4.Location = New System.Drawing.Point(156, 6)
        Me.As4.Name = "As4"
        Me.As4.Size = New System.Drawing.Size(50, 50)
        Me.As4.TabIndex = 1139
        Me.As4.Text = "4"
        Me.As4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As4.Visible = False
        '
        'As3
        '
        Me.As3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As3.Location = New System.Drawing.Point(106, 6)
        Me.As3.Name = "As3"
        Me.As3.Size = New System.Drawing.Size(50, 50)
        Me.As3.TabIndex = 1138
        Me.As3.Text = "3"
        Me.As3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As3.Visible = False
        '
        'As2
        '
        Me.As2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.As2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.As2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.As2.Location = New System.Drawing.Point(56, 6)
        Me.As2.Name = "As2"
        Me.As2.Size = New System.Drawing.Size(50, 50)
        Me.As2.TabIndex = 1137
        Me.As2.Text = "2"
        Me.As2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.As2.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Black
        Me.raad2.Location = New System.Drawing.Point(184, 466)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(630, 50)
        Me.raad2.TabIndex = 4349
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(184, 466)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(630, 50)
        Me.raad1.TabIndex = 4348
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(184, 517)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(630, 50)
        Me.raad0.TabIndex = 4347
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stok3
        '
        Me.stok3.BackColor = System.Drawing.Color.Black
        Me.stok3.Location = New System.Drawing.Point(489, 160)
        Me.stok3.Name = "stok3"
        Me.stok3.Size = New System.Drawing.Size(2, 90)
        Me.stok3.TabIndex = 4346
        Me.stok3.Text = "Label4"
        '
        'stok2
        '
        Me.stok2.BackColor = System.Drawing.Color.Black
        Me.stok2.Location = New System.Drawing.Point(439, 249)
        Me.stok2.Name = "stok2"
        Me.stok2.Size = New System.Drawing.Size(44, 2)
        Me.stok2.TabIndex = 4345
        Me.stok2.Text = "Label5"
        '
        'stok4
        '
        Me.stok4.BackColor = System.Drawing.Color.Black
        Me.stok4.Location = New System.Drawing.Point(489, 249)
        Me.stok4.Name = "stok4"
        Me.stok4.Size = New System.Drawing.Size(44, 2)
        Me.stok4.TabIndex = 4344
        Me.stok4.Text = "Label4"
        '
        'stok1
        '
        Me.stok1.BackColor = System.Drawing.Color.Black
        Me.stok1.Location = New System.Drawing.Point(481, 161)
        Me.stok1.Name = "stok1"
        Me.stok1.Size = New System.Drawing.Size(2, 90)
        Me.stok1.TabIndex = 4343
        Me.stok1.Text = "Label4"
        '
        'fout2
        '
        Me.fout2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout2.Image = CType(resources.GetObject("fout2.Image"), System.Drawing.Image)
        Me.fout2.Location = New System.Drawing.Point(550, 235)
        Me.fout2.Name = "fout2"
        Me.fout2.Size = New System.Drawing.Size(32, 32)
        Me.fout2.TabIndex = 4342
        Me.fout2.TabStop = False
        Me.fout2.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(558, 264)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(16, 16)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.goed2.TabIndex = 4341
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(396, 264)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(16, 16)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.goed1.TabIndex = 4340
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(389, 235)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(32, 32)
        Me.fout1.TabIndex = 4339
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'getal2
        '
        Me.getal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.getal2.Cursor = System.Windows.Forms.Cursors.No
        Me.getal2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal2.ForeColor = System.Drawing.Color.Blue
        Me.getal2.Location = New System.Drawing.Point(532, 218)
        Me.getal2.Name = "getal2"
        Me.getal2.Size = New System.Drawing.Size(70, 64)
        Me.getal2.TabIndex = 4338
        Me.getal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'getal1
        '
        Me.getal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.getal1.Cursor = System.Windows.Forms.Cursors.No
        Me.getal1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal1.ForeColor = System.Drawing.Color.Magenta
        Me.getal1.Location = New System.Drawing.Point(370, 218)
        Me.getal1.Name = "getal1"
        Me.getal1.Size = New System.Drawing.Size(70, 64)
        Me.getal1.TabIndex = 4337
        Me.getal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'getal0
        '
        Me.getal0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.getal0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.getal0.Cursor = System.Windows.Forms.Cursors.No
        Me.getal0.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal0.ForeColor = System.Drawing.Color.Red
        Me.getal0.Location = New System.Drawing.Point(438, 93)
        Me.getal0.Name = "getal0"
        Me.getal0.Size = New System.Drawing.Size(96, 68)
        Me.getal0.TabIndex = 4336
        Me.getal0.Text = "4"
        Me.getal0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.evaluatiepanel.TabIndex = 5126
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
        Me.lbEv1.Location = New System.Drawing.Point(577, 3)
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
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(1, 25)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(75, 23)
        Me.audio1.TabIndex = 0
        Me.audio1.Visible = False
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5127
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
        Me.btSluiten.Location = New System.Drawing.Point(258, 446)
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
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Piet  Peeters ontworpen  met    V i s u a l    " & _
    "B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microso" & _
    "ft."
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.peeters@rekenen.example"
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
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-946, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5128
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
        Me.tbCyrono.Text = "http://www.rekenen.example/"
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
        Me.naampanel.Controls.Add(Me.Label1)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5129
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 676)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 5126
        Me.Label1.Text = "+"
        Me.Label1.Visible = False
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
        Me.Raad.Location = New System.Drawing.Point(1, 1)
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daar" & _
    "in  je roepnaam."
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
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor kn" & _
    "ippert  je  familienaam."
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
        'splitsingen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "splitsingen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Splitsingen tot 10"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.Panel0.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2b.ResumeLayout(False)
        Me.Panel2a.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.fout2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
