Partial Class helft
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(helft))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.Klik0 = New System.Windows.Forms.Label()
        Me.Klik10 = New System.Windows.Forms.Label()
        Me.Klik9 = New System.Windows.Forms.Label()
        Me.Klik8 = New System.Windows.Forms.Label()
        Me.Klik7 = New System.Windows.Forms.Label()
        Me.Klik6 = New System.Windows.Forms.Label()
        Me.Klik5 = New System.Windows.Forms.Label()
        Me.Klik4 = New System.Windows.Forms.Label()
        Me.Klik3 = New System.Windows.Forms.Label()
        Me.Klik2 = New System.Windows.Forms.Label()
        Me.Klik1 = New System.Windows.Forms.Label()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel11 = New System.Windows.Forms.Label()
        Me.lbTel10 = New System.Windows.Forms.Label()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.lbTel9 = New System.Windows.Forms.Label()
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
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.e0 = New System.Windows.Forms.Label()
        Me.t0 = New System.Windows.Forms.Label()
        Me.f1 = New System.Windows.Forms.PictureBox()
        Me.g3 = New System.Windows.Forms.PictureBox()
        Me.g2 = New System.Windows.Forms.PictureBox()
        Me.g1 = New System.Windows.Forms.PictureBox()
        Me.lb10a2 = New System.Windows.Forms.Label()
        Me.lb10a3 = New System.Windows.Forms.Label()
        Me.lb10a1 = New System.Windows.Forms.Label()
        Me.lb9a2 = New System.Windows.Forms.Label()
        Me.lb9a3 = New System.Windows.Forms.Label()
        Me.lb9a1 = New System.Windows.Forms.Label()
        Me.lb8a2 = New System.Windows.Forms.Label()
        Me.lb8a3 = New System.Windows.Forms.Label()
        Me.lb8a1 = New System.Windows.Forms.Label()
        Me.lb7a2 = New System.Windows.Forms.Label()
        Me.lb7a3 = New System.Windows.Forms.Label()
        Me.lb7a1 = New System.Windows.Forms.Label()
        Me.lb6a2 = New System.Windows.Forms.Label()
        Me.lb6a3 = New System.Windows.Forms.Label()
        Me.lb6a1 = New System.Windows.Forms.Label()
        Me.lb5a2 = New System.Windows.Forms.Label()
        Me.lb5a3 = New System.Windows.Forms.Label()
        Me.lb5a1 = New System.Windows.Forms.Label()
        Me.lb4a2 = New System.Windows.Forms.Label()
        Me.lb4a3 = New System.Windows.Forms.Label()
        Me.lb4a1 = New System.Windows.Forms.Label()
        Me.lb3a2 = New System.Windows.Forms.Label()
        Me.lb3a3 = New System.Windows.Forms.Label()
        Me.lb3a1 = New System.Windows.Forms.Label()
        Me.lb2a2 = New System.Windows.Forms.Label()
        Me.lb2a3 = New System.Windows.Forms.Label()
        Me.lb2a1 = New System.Windows.Forms.Label()
        Me.lb1a2 = New System.Windows.Forms.Label()
        Me.lb1a3 = New System.Windows.Forms.Label()
        Me.lb1a1 = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.oef = New System.Windows.Forms.Label()
        Me.hulp = New System.Windows.Forms.Panel()
        Me.vb4 = New System.Windows.Forms.Label()
        Me.vb3 = New System.Windows.Forms.Label()
        Me.vb2 = New System.Windows.Forms.Label()
        Me.vb1 = New System.Windows.Forms.Label()
        Me.tip = New System.Windows.Forms.Panel()
        Me.vb0 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.oef0 = New System.Windows.Forms.Label()
        Me.gelijk3 = New System.Windows.Forms.Label()
        Me.gelijk2 = New System.Windows.Forms.Label()
        Me.gelijk1 = New System.Windows.Forms.Label()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.prod2e = New System.Windows.Forms.Label()
        Me.prod2t = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.prod1e = New System.Windows.Forms.Label()
        Me.prod1t = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.prod3e = New System.Windows.Forms.Label()
        Me.prod3t = New System.Windows.Forms.Label()
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.deel2e = New System.Windows.Forms.Label()
        Me.deel2t = New System.Windows.Forms.Label()
        Me.fac4 = New System.Windows.Forms.Label()
        Me.maal2 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.deel1e = New System.Windows.Forms.Label()
        Me.deel1t = New System.Windows.Forms.Label()
        Me.fac2 = New System.Windows.Forms.Label()
        Me.maal1 = New System.Windows.Forms.Label()
        Me.fac1 = New System.Windows.Forms.Label()
        Me.lbStap3 = New System.Windows.Forms.Label()
        Me.lbStap2 = New System.Windows.Forms.Label()
        Me.lbStap1 = New System.Windows.Forms.Label()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.picBlij = New System.Windows.Forms.PictureBox()
        Me.picFier = New System.Windows.Forms.PictureBox()
        Me.picSip = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbEv1 = New System.Windows.Forms.Label()
        Me.lbEv2 = New System.Windows.Forms.Label()
        Me.lbEv3 = New System.Windows.Forms.Label()
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.tijd = New System.Windows.Forms.Label()
        Me.tempo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Naam3 = New System.Windows.Forms.Label()
        Me.tbFam = New System.Windows.Forms.TextBox()
        Me.Naam5 = New System.Windows.Forms.Label()
        Me.Naam2 = New System.Windows.Forms.Label()
        Me.Panely = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.voldoende = New System.Windows.Forms.Label()
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3000 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout
        CType(Me.goedx,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.foutx,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Klik.SuspendLayout
        CType(Me.audio,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.aan,System.ComponentModel.ISupportInitialize).BeginInit
        Me.punten.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.Panel5.SuspendLayout
        CType(Me.f1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.g3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.g2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.g1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        Me.Panel01.SuspendLayout
        CType(Me.goed3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.goed1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.goed2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.hulp.SuspendLayout
        Me.tip.SuspendLayout
        Me.Panel7.SuspendLayout
        CType(Me.fout1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1a2.SuspendLayout
        Me.Panel12.SuspendLayout
        Me.Panel8.SuspendLayout
        Me.Panel1a1.SuspendLayout
        Me.Panel9.SuspendLayout
        Me.evaluatiepanel.SuspendLayout
        CType(Me.picBlij,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picFier,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picSip,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.webpanel.SuspendLayout
        CType(Me.AxWindowsMediaPlayer1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.naampanel.SuspendLayout
        Me.Panelx.SuspendLayout
        Me.Panely.SuspendLayout
        CType(Me.pic,System.ComponentModel.ISupportInitialize).BeginInit
        Me.auteurspanel.SuspendLayout
        Me.infopanel.SuspendLayout
        Me.SuspendLayout
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mn0
        '
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(601, 22)
        Me.mn1.Text = "1. Oefeningen zoals  60 : 3  en  60 : 30  oplossen met tussenstappen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(601, 22)
        Me.mn2.Text = "2. Oefeningen zoals  60 : 3  en  60 : 30  in reeksen oplossen zonder tussenstapp"& _ 
            "en."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(601, 22)
        Me.mn3.Text = "3. Oefeningen zoals    d e    h e l f t   v a n   68  oplossen met tussenstappe"& _ 
            "n."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(601, 22)
        Me.mn4.Text = "4. Oefeningen zoals    d e    h e l f t   v a n   76  in reeksen oplossen zonder "& _ 
            "tussenstappen."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(601, 22)
        Me.mnStop.Text = "    Stoppen"
        '
        'mnInfo
        '
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.Rapport, Me.mnWebstek})
        Me.mnInfo.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'Rapport
        '
        Me.Rapport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rapport.Name = "Rapport"
        Me.Rapport.Size = New System.Drawing.Size(188, 22)
        Me.Rapport.Text = "Rapport"
        '
        'mnWebstek
        '
        Me.mnWebstek.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Size = New System.Drawing.Size(188, 22)
        Me.mnWebstek.Text = "Webstek  CYRONO"
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(870, 632)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(120, 42)
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = false
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"),System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(907, 647)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4312
        Me.goedx.TabStop = false
        Me.goedx.Visible = false
        '
        'foutx
        '
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"),System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(937, 647)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = false
        Me.foutx.Visible = false
        '
        'Timer100
        '
        Me.Timer100.Enabled = true
        '
        'Timer1500
        '
        Me.Timer1500.Interval = 1500
        '
        'auteur1
        '
        Me.auteur1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.auteur1.Cursor = System.Windows.Forms.Cursors.No
        Me.auteur1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.webstek.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.webstek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webstek.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.webstek.ForeColor = System.Drawing.Color.White
        Me.webstek.Location = New System.Drawing.Point(885, 2)
        Me.webstek.Name = "webstek"
        Me.webstek.Size = New System.Drawing.Size(100, 24)
        Me.webstek.TabIndex = 4318
        Me.webstek.Text = "Alderix Ixnerio"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.Klik0)
        Me.Klik.Controls.Add(Me.Klik10)
        Me.Klik.Controls.Add(Me.Klik9)
        Me.Klik.Controls.Add(Me.Klik8)
        Me.Klik.Controls.Add(Me.Klik7)
        Me.Klik.Controls.Add(Me.Klik6)
        Me.Klik.Controls.Add(Me.Klik5)
        Me.Klik.Controls.Add(Me.Klik4)
        Me.Klik.Controls.Add(Me.Klik3)
        Me.Klik.Controls.Add(Me.Klik2)
        Me.Klik.Controls.Add(Me.Klik1)
        Me.Klik.Location = New System.Drawing.Point(922, 117)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(54, 444)
        Me.Klik.TabIndex = 4322
        '
        'KlikX
        '
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(50, 440)
        Me.KlikX.TabIndex = 2761
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = false
        '
        'Klik0
        '
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(50, 40)
        Me.Klik0.TabIndex = 2756
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik10
        '
        Me.Klik10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik10.ForeColor = System.Drawing.Color.White
        Me.Klik10.Location = New System.Drawing.Point(2, 402)
        Me.Klik10.Name = "Klik10"
        Me.Klik10.Size = New System.Drawing.Size(50, 40)
        Me.Klik10.TabIndex = 2755
        Me.Klik10.Text = "10"
        Me.Klik10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 362)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(50, 40)
        Me.Klik9.TabIndex = 2754
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 322)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(50, 40)
        Me.Klik8.TabIndex = 2753
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 282)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(50, 40)
        Me.Klik7.TabIndex = 2752
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6
        '
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 242)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(50, 40)
        Me.Klik6.TabIndex = 2751
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5
        '
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 202)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(50, 40)
        Me.Klik5.TabIndex = 2750
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4
        '
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 162)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(50, 40)
        Me.Klik4.TabIndex = 2749
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3
        '
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 122)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(50, 40)
        Me.Klik3.TabIndex = 2748
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 82)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(50, 40)
        Me.Klik2.TabIndex = 2747
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1
        '
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(2, 42)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(50, 40)
        Me.Klik1.TabIndex = 2746
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'audio
        '
        Me.audio.Enabled = true
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"),System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4333
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4360
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = false
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"),System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4359
        Me.aan.TabStop = false
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4358
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = false
        Me.btUit.Visible = false
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4357
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = false
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = false
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel11)
        Me.punten.Controls.Add(Me.lbTel10)
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel9)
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
        Me.punten.Location = New System.Drawing.Point(13, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(854, 41)
        Me.punten.TabIndex = 5132
        '
        'lbTel11
        '
        Me.lbTel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel11.Location = New System.Drawing.Point(595, 9)
        Me.lbTel11.Name = "lbTel11"
        Me.lbTel11.Size = New System.Drawing.Size(15, 16)
        Me.lbTel11.TabIndex = 4363
        Me.lbTel11.Text = "0"
        Me.lbTel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel11.Visible = false
        '
        'lbTel10
        '
        Me.lbTel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel10.Location = New System.Drawing.Point(543, 8)
        Me.lbTel10.Name = "lbTel10"
        Me.lbTel10.Size = New System.Drawing.Size(15, 16)
        Me.lbTel10.TabIndex = 4362
        Me.lbTel10.Text = "0"
        Me.lbTel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel10.Visible = false
        '
        'lbTel8
        '
        Me.lbTel8.AutoSize = true
        Me.lbTel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel8.Location = New System.Drawing.Point(448, 9)
        Me.lbTel8.Name = "lbTel8"
        Me.lbTel8.Size = New System.Drawing.Size(15, 16)
        Me.lbTel8.TabIndex = 3702
        Me.lbTel8.Text = "0"
        Me.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel8.Visible = false
        '
        'lbTel9
        '
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel9.Location = New System.Drawing.Point(494, 8)
        Me.lbTel9.Name = "lbTel9"
        Me.lbTel9.Size = New System.Drawing.Size(15, 16)
        Me.lbTel9.TabIndex = 4361
        Me.lbTel9.Text = "0"
        Me.lbTel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel9.Visible = false
        '
        'lbTel5
        '
        Me.lbTel5.AutoSize = true
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel5.Location = New System.Drawing.Point(246, 9)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Size = New System.Drawing.Size(15, 16)
        Me.lbTel5.TabIndex = 3701
        Me.lbTel5.Text = "0"
        Me.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel5.Visible = false
        '
        'lbTel6
        '
        Me.lbTel6.AutoSize = true
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel6.Location = New System.Drawing.Point(348, 9)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Size = New System.Drawing.Size(15, 16)
        Me.lbTel6.TabIndex = 3700
        Me.lbTel6.Text = "0"
        Me.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel6.Visible = false
        '
        'lbTel7
        '
        Me.lbTel7.AutoSize = true
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel7.Location = New System.Drawing.Point(398, 9)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Size = New System.Drawing.Size(15, 16)
        Me.lbTel7.TabIndex = 3699
        Me.lbTel7.Text = "0"
        Me.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel7.Visible = false
        '
        'lbTel4
        '
        Me.lbTel4.AutoSize = true
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel4.Location = New System.Drawing.Point(196, 9)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Size = New System.Drawing.Size(15, 16)
        Me.lbTel4.TabIndex = 3698
        Me.lbTel4.Text = "0"
        Me.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel4.Visible = false
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(780, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = true
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel1.Location = New System.Drawing.Point(0, 9)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(15, 16)
        Me.lbTel1.TabIndex = 3697
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = false
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(732, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = true
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel2.Location = New System.Drawing.Point(50, 9)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Size = New System.Drawing.Size(15, 16)
        Me.lbTel2.TabIndex = 3696
        Me.lbTel2.Text = "0"
        Me.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.Visible = false
        '
        'lbTel3
        '
        Me.lbTel3.AutoSize = true
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTel3.Location = New System.Drawing.Point(146, 9)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Size = New System.Drawing.Size(15, 16)
        Me.lbTel3.TabIndex = 3695
        Me.lbTel3.Text = "0"
        Me.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel3.Visible = false
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(663, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(370, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 5139
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = false
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 5138
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = false
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 5137
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = false
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 5136
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbKlik
        '
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(916, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(69, 80)
        Me.lbKlik.TabIndex = 5140
        Me.lbKlik.Text = "Klik op het juiste."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.lb10a2)
        Me.Panel2.Controls.Add(Me.lb10a3)
        Me.Panel2.Controls.Add(Me.lb10a1)
        Me.Panel2.Controls.Add(Me.lb9a2)
        Me.Panel2.Controls.Add(Me.lb9a3)
        Me.Panel2.Controls.Add(Me.lb9a1)
        Me.Panel2.Controls.Add(Me.lb8a2)
        Me.Panel2.Controls.Add(Me.lb8a3)
        Me.Panel2.Controls.Add(Me.lb8a1)
        Me.Panel2.Controls.Add(Me.lb7a2)
        Me.Panel2.Controls.Add(Me.lb7a3)
        Me.Panel2.Controls.Add(Me.lb7a1)
        Me.Panel2.Controls.Add(Me.lb6a2)
        Me.Panel2.Controls.Add(Me.lb6a3)
        Me.Panel2.Controls.Add(Me.lb6a1)
        Me.Panel2.Controls.Add(Me.lb5a2)
        Me.Panel2.Controls.Add(Me.lb5a3)
        Me.Panel2.Controls.Add(Me.lb5a1)
        Me.Panel2.Controls.Add(Me.lb4a2)
        Me.Panel2.Controls.Add(Me.lb4a3)
        Me.Panel2.Controls.Add(Me.lb4a1)
        Me.Panel2.Controls.Add(Me.lb3a2)
        Me.Panel2.Controls.Add(Me.lb3a3)
        Me.Panel2.Controls.Add(Me.lb3a1)
        Me.Panel2.Controls.Add(Me.lb2a2)
        Me.Panel2.Controls.Add(Me.lb2a3)
        Me.Panel2.Controls.Add(Me.lb2a1)
        Me.Panel2.Controls.Add(Me.lb1a2)
        Me.Panel2.Controls.Add(Me.lb1a3)
        Me.Panel2.Controls.Add(Me.lb1a1)
        Me.Panel2.Controls.Add(Me.lb4a)
        Me.Panel2.Controls.Add(Me.lb3a)
        Me.Panel2.Controls.Add(Me.lb6a)
        Me.Panel2.Controls.Add(Me.lb5a)
        Me.Panel2.Controls.Add(Me.lb10a)
        Me.Panel2.Controls.Add(Me.lb9a)
        Me.Panel2.Controls.Add(Me.lb8a)
        Me.Panel2.Controls.Add(Me.lb7a)
        Me.Panel2.Controls.Add(Me.lb2a)
        Me.Panel2.Controls.Add(Me.lb1a)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(13, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(890, 530)
        Me.Panel2.TabIndex = 5141
        Me.Panel2.Visible = false
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.f1)
        Me.Panel4.Controls.Add(Me.g3)
        Me.Panel4.Controls.Add(Me.g2)
        Me.Panel4.Controls.Add(Me.g1)
        Me.Panel4.Location = New System.Drawing.Point(686, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(201, 524)
        Me.Panel4.TabIndex = 2346
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.e0)
        Me.Panel5.Controls.Add(Me.t0)
        Me.Panel5.Location = New System.Drawing.Point(44, 54)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(117, 71)
        Me.Panel5.TabIndex = 4342
        '
        'e0
        '
        Me.e0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.e0.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.e0.ForeColor = System.Drawing.Color.Red
        Me.e0.Location = New System.Drawing.Point(69, 2)
        Me.e0.Name = "e0"
        Me.e0.Size = New System.Drawing.Size(46, 67)
        Me.e0.TabIndex = 3074
        Me.e0.Text = "0"
        Me.e0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't0
        '
        Me.t0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.t0.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.t0.ForeColor = System.Drawing.Color.Blue
        Me.t0.Location = New System.Drawing.Point(2, 2)
        Me.t0.Name = "t0"
        Me.t0.Size = New System.Drawing.Size(82, 67)
        Me.t0.TabIndex = 3073
        Me.t0.Text = "10"
        Me.t0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f1
        '
        Me.f1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.f1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.f1.Image = CType(resources.GetObject("f1.Image"),System.Drawing.Image)
        Me.f1.Location = New System.Drawing.Point(86, 258)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(38, 38)
        Me.f1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.f1.TabIndex = 4341
        Me.f1.TabStop = false
        Me.f1.Visible = false
        '
        'g3
        '
        Me.g3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.g3.Image = CType(resources.GetObject("g3.Image"),System.Drawing.Image)
        Me.g3.Location = New System.Drawing.Point(73, 245)
        Me.g3.Name = "g3"
        Me.g3.Size = New System.Drawing.Size(64, 64)
        Me.g3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.g3.TabIndex = 4340
        Me.g3.TabStop = false
        Me.g3.Visible = false
        '
        'g2
        '
        Me.g2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.g2.Image = CType(resources.GetObject("g2.Image"),System.Drawing.Image)
        Me.g2.Location = New System.Drawing.Point(73, 165)
        Me.g2.Name = "g2"
        Me.g2.Size = New System.Drawing.Size(64, 64)
        Me.g2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.g2.TabIndex = 4339
        Me.g2.TabStop = false
        Me.g2.Visible = false
        '
        'g1
        '
        Me.g1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.g1.Image = CType(resources.GetObject("g1.Image"),System.Drawing.Image)
        Me.g1.Location = New System.Drawing.Point(73, 327)
        Me.g1.Name = "g1"
        Me.g1.Size = New System.Drawing.Size(64, 64)
        Me.g1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.g1.TabIndex = 4338
        Me.g1.TabStop = false
        Me.g1.Visible = false
        '
        'lb10a2
        '
        Me.lb10a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb10a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb10a2.ForeColor = System.Drawing.Color.Black
        Me.lb10a2.Location = New System.Drawing.Point(344, 458)
        Me.lb10a2.Name = "lb10a2"
        Me.lb10a2.Size = New System.Drawing.Size(340, 35)
        Me.lb10a2.TabIndex = 2345
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.Visible = false
        '
        'lb10a3
        '
        Me.lb10a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb10a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb10a3.ForeColor = System.Drawing.Color.Red
        Me.lb10a3.Location = New System.Drawing.Point(344, 492)
        Me.lb10a3.Name = "lb10a3"
        Me.lb10a3.Size = New System.Drawing.Size(340, 35)
        Me.lb10a3.TabIndex = 2344
        Me.lb10a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a3.Visible = false
        '
        'lb10a1
        '
        Me.lb10a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb10a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb10a1.ForeColor = System.Drawing.Color.Black
        Me.lb10a1.Location = New System.Drawing.Point(344, 423)
        Me.lb10a1.Name = "lb10a1"
        Me.lb10a1.Size = New System.Drawing.Size(340, 35)
        Me.lb10a1.TabIndex = 2343
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.Visible = false
        '
        'lb9a2
        '
        Me.lb9a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb9a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb9a2.ForeColor = System.Drawing.Color.Black
        Me.lb9a2.Location = New System.Drawing.Point(3, 458)
        Me.lb9a2.Name = "lb9a2"
        Me.lb9a2.Size = New System.Drawing.Size(340, 35)
        Me.lb9a2.TabIndex = 2342
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.Visible = false
        '
        'lb9a3
        '
        Me.lb9a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb9a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb9a3.ForeColor = System.Drawing.Color.Red
        Me.lb9a3.Location = New System.Drawing.Point(3, 492)
        Me.lb9a3.Name = "lb9a3"
        Me.lb9a3.Size = New System.Drawing.Size(340, 35)
        Me.lb9a3.TabIndex = 2341
        Me.lb9a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a3.Visible = false
        '
        'lb9a1
        '
        Me.lb9a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb9a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb9a1.ForeColor = System.Drawing.Color.Black
        Me.lb9a1.Location = New System.Drawing.Point(3, 423)
        Me.lb9a1.Name = "lb9a1"
        Me.lb9a1.Size = New System.Drawing.Size(340, 35)
        Me.lb9a1.TabIndex = 2340
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.Visible = false
        '
        'lb8a2
        '
        Me.lb8a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb8a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb8a2.ForeColor = System.Drawing.Color.Black
        Me.lb8a2.Location = New System.Drawing.Point(344, 352)
        Me.lb8a2.Name = "lb8a2"
        Me.lb8a2.Size = New System.Drawing.Size(340, 35)
        Me.lb8a2.TabIndex = 2339
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.Visible = false
        '
        'lb8a3
        '
        Me.lb8a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb8a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb8a3.ForeColor = System.Drawing.Color.Red
        Me.lb8a3.Location = New System.Drawing.Point(344, 387)
        Me.lb8a3.Name = "lb8a3"
        Me.lb8a3.Size = New System.Drawing.Size(340, 35)
        Me.lb8a3.TabIndex = 2338
        Me.lb8a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a3.Visible = false
        '
        'lb8a1
        '
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Location = New System.Drawing.Point(344, 318)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(340, 35)
        Me.lb8a1.TabIndex = 2337
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = false
        '
        'lb7a2
        '
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb7a2.ForeColor = System.Drawing.Color.Black
        Me.lb7a2.Location = New System.Drawing.Point(3, 353)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(340, 35)
        Me.lb7a2.TabIndex = 2336
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = false
        '
        'lb7a3
        '
        Me.lb7a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb7a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb7a3.ForeColor = System.Drawing.Color.Red
        Me.lb7a3.Location = New System.Drawing.Point(3, 387)
        Me.lb7a3.Name = "lb7a3"
        Me.lb7a3.Size = New System.Drawing.Size(340, 35)
        Me.lb7a3.TabIndex = 2335
        Me.lb7a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a3.Visible = false
        '
        'lb7a1
        '
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Location = New System.Drawing.Point(3, 318)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(340, 35)
        Me.lb7a1.TabIndex = 2334
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.Visible = false
        '
        'lb6a2
        '
        Me.lb6a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb6a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb6a2.ForeColor = System.Drawing.Color.Black
        Me.lb6a2.Location = New System.Drawing.Point(344, 248)
        Me.lb6a2.Name = "lb6a2"
        Me.lb6a2.Size = New System.Drawing.Size(340, 35)
        Me.lb6a2.TabIndex = 2333
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.Visible = false
        '
        'lb6a3
        '
        Me.lb6a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb6a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb6a3.ForeColor = System.Drawing.Color.Red
        Me.lb6a3.Location = New System.Drawing.Point(344, 282)
        Me.lb6a3.Name = "lb6a3"
        Me.lb6a3.Size = New System.Drawing.Size(340, 35)
        Me.lb6a3.TabIndex = 2332
        Me.lb6a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a3.Visible = false
        '
        'lb6a1
        '
        Me.lb6a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb6a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb6a1.ForeColor = System.Drawing.Color.Black
        Me.lb6a1.Location = New System.Drawing.Point(344, 213)
        Me.lb6a1.Name = "lb6a1"
        Me.lb6a1.Size = New System.Drawing.Size(340, 35)
        Me.lb6a1.TabIndex = 2331
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = false
        '
        'lb5a2
        '
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb5a2.ForeColor = System.Drawing.Color.Black
        Me.lb5a2.Location = New System.Drawing.Point(3, 248)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(340, 35)
        Me.lb5a2.TabIndex = 2330
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = false
        '
        'lb5a3
        '
        Me.lb5a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb5a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb5a3.ForeColor = System.Drawing.Color.Red
        Me.lb5a3.Location = New System.Drawing.Point(3, 282)
        Me.lb5a3.Name = "lb5a3"
        Me.lb5a3.Size = New System.Drawing.Size(340, 35)
        Me.lb5a3.TabIndex = 2329
        Me.lb5a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a3.Visible = false
        '
        'lb5a1
        '
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Location = New System.Drawing.Point(3, 213)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(340, 35)
        Me.lb5a1.TabIndex = 2328
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.Visible = false
        '
        'lb4a2
        '
        Me.lb4a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb4a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb4a2.ForeColor = System.Drawing.Color.Black
        Me.lb4a2.Location = New System.Drawing.Point(344, 143)
        Me.lb4a2.Name = "lb4a2"
        Me.lb4a2.Size = New System.Drawing.Size(340, 35)
        Me.lb4a2.TabIndex = 2327
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.Visible = false
        '
        'lb4a3
        '
        Me.lb4a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb4a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb4a3.ForeColor = System.Drawing.Color.Red
        Me.lb4a3.Location = New System.Drawing.Point(344, 177)
        Me.lb4a3.Name = "lb4a3"
        Me.lb4a3.Size = New System.Drawing.Size(340, 35)
        Me.lb4a3.TabIndex = 2326
        Me.lb4a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a3.Visible = false
        '
        'lb4a1
        '
        Me.lb4a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb4a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb4a1.ForeColor = System.Drawing.Color.Black
        Me.lb4a1.Location = New System.Drawing.Point(344, 108)
        Me.lb4a1.Name = "lb4a1"
        Me.lb4a1.Size = New System.Drawing.Size(340, 35)
        Me.lb4a1.TabIndex = 2325
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = false
        '
        'lb3a2
        '
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb3a2.ForeColor = System.Drawing.Color.Black
        Me.lb3a2.Location = New System.Drawing.Point(3, 143)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(340, 35)
        Me.lb3a2.TabIndex = 2324
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = false
        '
        'lb3a3
        '
        Me.lb3a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb3a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb3a3.ForeColor = System.Drawing.Color.Red
        Me.lb3a3.Location = New System.Drawing.Point(3, 177)
        Me.lb3a3.Name = "lb3a3"
        Me.lb3a3.Size = New System.Drawing.Size(340, 35)
        Me.lb3a3.TabIndex = 2323
        Me.lb3a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a3.Visible = false
        '
        'lb3a1
        '
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Location = New System.Drawing.Point(3, 108)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(340, 35)
        Me.lb3a1.TabIndex = 2322
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.Visible = false
        '
        'lb2a2
        '
        Me.lb2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb2a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb2a2.ForeColor = System.Drawing.Color.Black
        Me.lb2a2.Location = New System.Drawing.Point(344, 38)
        Me.lb2a2.Name = "lb2a2"
        Me.lb2a2.Size = New System.Drawing.Size(340, 35)
        Me.lb2a2.TabIndex = 2321
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.Visible = false
        '
        'lb2a3
        '
        Me.lb2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb2a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb2a3.ForeColor = System.Drawing.Color.Red
        Me.lb2a3.Location = New System.Drawing.Point(344, 72)
        Me.lb2a3.Name = "lb2a3"
        Me.lb2a3.Size = New System.Drawing.Size(340, 35)
        Me.lb2a3.TabIndex = 2320
        Me.lb2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a3.Visible = false
        '
        'lb2a1
        '
        Me.lb2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb2a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb2a1.ForeColor = System.Drawing.Color.Black
        Me.lb2a1.Location = New System.Drawing.Point(344, 3)
        Me.lb2a1.Name = "lb2a1"
        Me.lb2a1.Size = New System.Drawing.Size(340, 35)
        Me.lb2a1.TabIndex = 2319
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = false
        '
        'lb1a2
        '
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb1a2.ForeColor = System.Drawing.Color.Black
        Me.lb1a2.Location = New System.Drawing.Point(3, 37)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(340, 35)
        Me.lb1a2.TabIndex = 2318
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = false
        '
        'lb1a3
        '
        Me.lb1a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb1a3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb1a3.ForeColor = System.Drawing.Color.Red
        Me.lb1a3.Location = New System.Drawing.Point(3, 72)
        Me.lb1a3.Name = "lb1a3"
        Me.lb1a3.Size = New System.Drawing.Size(340, 35)
        Me.lb1a3.TabIndex = 2317
        Me.lb1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a3.Visible = false
        '
        'lb1a1
        '
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Location = New System.Drawing.Point(3, 3)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(340, 35)
        Me.lb1a1.TabIndex = 2316
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.Visible = false
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(344, 108)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(340, 104)
        Me.lb4a.TabIndex = 2294
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(3, 108)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(340, 104)
        Me.lb3a.TabIndex = 2293
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(344, 213)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(340, 104)
        Me.lb6a.TabIndex = 2292
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(3, 213)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(340, 104)
        Me.lb5a.TabIndex = 2291
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(344, 423)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(340, 104)
        Me.lb10a.TabIndex = 2290
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(3, 423)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(340, 104)
        Me.lb9a.TabIndex = 2289
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(344, 318)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(340, 104)
        Me.lb8a.TabIndex = 2288
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 318)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(340, 104)
        Me.lb7a.TabIndex = 2287
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(344, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(340, 104)
        Me.lb2a.TabIndex = 2286
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(340, 104)
        Me.lb1a.TabIndex = 2285
        Me.lb1a.Text = "10 + ?   =    20"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.titel)
        Me.Panel1.Controls.Add(Me.Panel01)
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 530)
        Me.Panel1.TabIndex = 5142
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(286, 20)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(316, 45)
        Me.titel.TabIndex = 5144
        Me.titel.Text = "Halveer in twee stappen."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Panel01.Controls.Add(Me.goed3)
        Me.Panel01.Controls.Add(Me.goed1)
        Me.Panel01.Controls.Add(Me.goed2)
        Me.Panel01.Controls.Add(Me.oef)
        Me.Panel01.Controls.Add(Me.hulp)
        Me.Panel01.Controls.Add(Me.tip)
        Me.Panel01.Controls.Add(Me.Panel7)
        Me.Panel01.Controls.Add(Me.gelijk3)
        Me.Panel01.Controls.Add(Me.gelijk2)
        Me.Panel01.Controls.Add(Me.gelijk1)
        Me.Panel01.Controls.Add(Me.fout1)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.Panel12)
        Me.Panel01.Controls.Add(Me.Panel8)
        Me.Panel01.Controls.Add(Me.Panel1a1)
        Me.Panel01.Controls.Add(Me.Panel9)
        Me.Panel01.Controls.Add(Me.lbStap3)
        Me.Panel01.Controls.Add(Me.lbStap2)
        Me.Panel01.Controls.Add(Me.lbStap1)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(884, 524)
        Me.Panel01.TabIndex = 4286
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"),System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(405, 144)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 5147
        Me.goed3.TabStop = false
        Me.goed3.Visible = false
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"),System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(192, 83)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 5146
        Me.goed1.TabStop = false
        Me.goed1.Visible = false
        '
        'goed2
        '
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"),System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(616, 83)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 5145
        Me.goed2.TabStop = false
        Me.goed2.Visible = false
        '
        'oef
        '
        Me.oef.BackColor = System.Drawing.Color.Maroon
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.oef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.oef.Location = New System.Drawing.Point(317, 83)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(251, 44)
        Me.oef.TabIndex = 5144
        Me.oef.Text = "de helft van 42"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp
        '
        Me.hulp.BackColor = System.Drawing.Color.Fuchsia
        Me.hulp.Controls.Add(Me.vb4)
        Me.hulp.Controls.Add(Me.vb3)
        Me.hulp.Controls.Add(Me.vb2)
        Me.hulp.Controls.Add(Me.vb1)
        Me.hulp.Location = New System.Drawing.Point(30, 121)
        Me.hulp.Name = "hulp"
        Me.hulp.Size = New System.Drawing.Size(248, 208)
        Me.hulp.TabIndex = 5143
        Me.hulp.Visible = false
        '
        'vb4
        '
        Me.vb4.BackColor = System.Drawing.Color.Navy
        Me.vb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.vb4.ForeColor = System.Drawing.Color.White
        Me.vb4.Location = New System.Drawing.Point(2, 161)
        Me.vb4.Name = "vb4"
        Me.vb4.Size = New System.Drawing.Size(244, 45)
        Me.vb4.TabIndex = 2537
        Me.vb4.Text = "Juist   na :  9 x 9  =  81"
        Me.vb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb3
        '
        Me.vb3.BackColor = System.Drawing.Color.Navy
        Me.vb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.vb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.vb3.Location = New System.Drawing.Point(2, 116)
        Me.vb3.Name = "vb3"
        Me.vb3.Size = New System.Drawing.Size(244, 45)
        Me.vb3.TabIndex = 2536
        Me.vb3.Text = "Oef. :   8 x 9 + 4  =  76"
        Me.vb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb2
        '
        Me.vb2.BackColor = System.Drawing.Color.Navy
        Me.vb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.vb2.ForeColor = System.Drawing.Color.White
        Me.vb2.Location = New System.Drawing.Point(2, 71)
        Me.vb2.Name = "vb2"
        Me.vb2.Size = New System.Drawing.Size(244, 45)
        Me.vb2.TabIndex = 2535
        Me.vb2.Text = "Juist voor: 8 x 9  =  72"
        Me.vb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vb1
        '
        Me.vb1.BackColor = System.Drawing.Color.Navy
        Me.vb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.vb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.vb1.Location = New System.Drawing.Point(2, 2)
        Me.vb1.Name = "vb1"
        Me.vb1.Size = New System.Drawing.Size(244, 68)
        Me.vb1.TabIndex = 2534
        Me.vb1.Text = "   VOORBEELD :       het dubbel van  38"
        Me.vb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tip
        '
        Me.tip.BackColor = System.Drawing.Color.White
        Me.tip.Controls.Add(Me.vb0)
        Me.tip.Location = New System.Drawing.Point(30, 387)
        Me.tip.Name = "tip"
        Me.tip.Size = New System.Drawing.Size(224, 120)
        Me.tip.TabIndex = 4347
        Me.tip.Visible = false
        '
        'vb0
        '
        Me.vb0.BackColor = System.Drawing.Color.Navy
        Me.vb0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb0.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.vb0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.vb0.Location = New System.Drawing.Point(3, 3)
        Me.vb0.Name = "vb0"
        Me.vb0.Size = New System.Drawing.Size(218, 115)
        Me.vb0.TabIndex = 3110
        Me.vb0.Text = "72    =    60 + 12 Dus eerst   ? : 2 En   dan     ? : 2"
        Me.vb0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.oef0)
        Me.Panel7.Location = New System.Drawing.Point(285, 460)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(160, 49)
        Me.Panel7.TabIndex = 4345
        '
        'oef0
        '
        Me.oef0.BackColor = System.Drawing.Color.Maroon
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.oef0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.oef0.Location = New System.Drawing.Point(2, 2)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(156, 45)
        Me.oef0.TabIndex = 2504
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk3
        '
        Me.gelijk3.BackColor = System.Drawing.Color.Transparent
        Me.gelijk3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gelijk3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.gelijk3.Location = New System.Drawing.Point(585, 459)
        Me.gelijk3.Name = "gelijk3"
        Me.gelijk3.Size = New System.Drawing.Size(48, 48)
        Me.gelijk3.TabIndex = 4343
        Me.gelijk3.Text = "="
        Me.gelijk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk2
        '
        Me.gelijk2.BackColor = System.Drawing.Color.Transparent
        Me.gelijk2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gelijk2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.gelijk2.Location = New System.Drawing.Point(585, 340)
        Me.gelijk2.Name = "gelijk2"
        Me.gelijk2.Size = New System.Drawing.Size(48, 48)
        Me.gelijk2.TabIndex = 4341
        Me.gelijk2.Text = "="
        Me.gelijk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gelijk1
        '
        Me.gelijk1.BackColor = System.Drawing.Color.Transparent
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.gelijk1.Location = New System.Drawing.Point(585, 220)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 4340
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"),System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(418, 159)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4338
        Me.fout1.TabStop = false
        Me.fout1.Visible = false
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.prod2e)
        Me.Panel1a2.Controls.Add(Me.prod2t)
        Me.Panel1a2.Location = New System.Drawing.Point(760, 340)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(61, 47)
        Me.Panel1a2.TabIndex = 4334
        '
        'prod2e
        '
        Me.prod2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.prod2e.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.prod2e.ForeColor = System.Drawing.Color.Purple
        Me.prod2e.Location = New System.Drawing.Point(31, 1)
        Me.prod2e.Name = "prod2e"
        Me.prod2e.Size = New System.Drawing.Size(29, 45)
        Me.prod2e.TabIndex = 2264
        Me.prod2e.Text = "0"
        Me.prod2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod2t
        '
        Me.prod2t.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.prod2t.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.prod2t.ForeColor = System.Drawing.Color.Magenta
        Me.prod2t.Location = New System.Drawing.Point(1, 1)
        Me.prod2t.Name = "prod2t"
        Me.prod2t.Size = New System.Drawing.Size(40, 45)
        Me.prod2t.TabIndex = 2263
        Me.prod2t.Text = "8"
        Me.prod2t.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Controls.Add(Me.prod1e)
        Me.Panel12.Controls.Add(Me.prod1t)
        Me.Panel12.Location = New System.Drawing.Point(760, 220)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(61, 47)
        Me.Panel12.TabIndex = 4332
        '
        'prod1e
        '
        Me.prod1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.prod1e.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.prod1e.ForeColor = System.Drawing.Color.Purple
        Me.prod1e.Location = New System.Drawing.Point(31, 1)
        Me.prod1e.Name = "prod1e"
        Me.prod1e.Size = New System.Drawing.Size(29, 45)
        Me.prod1e.TabIndex = 3027
        Me.prod1e.Text = "0"
        Me.prod1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod1t
        '
        Me.prod1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.prod1t.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.prod1t.ForeColor = System.Drawing.Color.Magenta
        Me.prod1t.Location = New System.Drawing.Point(1, 1)
        Me.prod1t.Name = "prod1t"
        Me.prod1t.Size = New System.Drawing.Size(40, 45)
        Me.prod1t.TabIndex = 3026
        Me.prod1t.Text = "8"
        Me.prod1t.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.prod3e)
        Me.Panel8.Controls.Add(Me.prod3t)
        Me.Panel8.Location = New System.Drawing.Point(760, 460)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(61, 47)
        Me.Panel8.TabIndex = 4331
        '
        'prod3e
        '
        Me.prod3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.prod3e.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.prod3e.ForeColor = System.Drawing.Color.Purple
        Me.prod3e.Location = New System.Drawing.Point(31, 1)
        Me.prod3e.Name = "prod3e"
        Me.prod3e.Size = New System.Drawing.Size(29, 45)
        Me.prod3e.TabIndex = 2512
        Me.prod3e.Text = "0"
        Me.prod3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prod3t
        '
        Me.prod3t.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.prod3t.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.prod3t.ForeColor = System.Drawing.Color.Magenta
        Me.prod3t.Location = New System.Drawing.Point(1, 1)
        Me.prod3t.Name = "prod3t"
        Me.prod3t.Size = New System.Drawing.Size(40, 45)
        Me.prod3t.TabIndex = 2511
        Me.prod3t.Text = "8"
        Me.prod3t.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.deel2e)
        Me.Panel1a1.Controls.Add(Me.deel2t)
        Me.Panel1a1.Controls.Add(Me.fac4)
        Me.Panel1a1.Controls.Add(Me.maal2)
        Me.Panel1a1.Location = New System.Drawing.Point(285, 340)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(158, 47)
        Me.Panel1a1.TabIndex = 4330
        '
        'deel2e
        '
        Me.deel2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.deel2e.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.deel2e.ForeColor = System.Drawing.Color.Red
        Me.deel2e.Location = New System.Drawing.Point(36, 1)
        Me.deel2e.Name = "deel2e"
        Me.deel2e.Size = New System.Drawing.Size(30, 45)
        Me.deel2e.TabIndex = 3035
        Me.deel2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deel2t
        '
        Me.deel2t.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.deel2t.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.deel2t.ForeColor = System.Drawing.Color.Red
        Me.deel2t.Location = New System.Drawing.Point(1, 1)
        Me.deel2t.Name = "deel2t"
        Me.deel2t.Size = New System.Drawing.Size(54, 45)
        Me.deel2t.TabIndex = 3034
        Me.deel2t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac4
        '
        Me.fac4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.fac4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fac4.ForeColor = System.Drawing.Color.Red
        Me.fac4.Location = New System.Drawing.Point(113, 1)
        Me.fac4.Name = "fac4"
        Me.fac4.Size = New System.Drawing.Size(44, 45)
        Me.fac4.TabIndex = 3029
        Me.fac4.Text = "8"
        Me.fac4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maal2
        '
        Me.maal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.maal2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.maal2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.maal2.Location = New System.Drawing.Point(65, 1)
        Me.maal2.Name = "maal2"
        Me.maal2.Size = New System.Drawing.Size(48, 45)
        Me.maal2.TabIndex = 3028
        Me.maal2.Text = ":"
        Me.maal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Controls.Add(Me.deel1e)
        Me.Panel9.Controls.Add(Me.deel1t)
        Me.Panel9.Controls.Add(Me.fac2)
        Me.Panel9.Controls.Add(Me.maal1)
        Me.Panel9.Controls.Add(Me.fac1)
        Me.Panel9.Location = New System.Drawing.Point(285, 220)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(158, 47)
        Me.Panel9.TabIndex = 4329
        '
        'deel1e
        '
        Me.deel1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.deel1e.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.deel1e.ForeColor = System.Drawing.Color.Red
        Me.deel1e.Location = New System.Drawing.Point(36, 1)
        Me.deel1e.Name = "deel1e"
        Me.deel1e.Size = New System.Drawing.Size(30, 45)
        Me.deel1e.TabIndex = 3033
        Me.deel1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deel1e.Visible = false
        '
        'deel1t
        '
        Me.deel1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.deel1t.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.deel1t.ForeColor = System.Drawing.Color.Red
        Me.deel1t.Location = New System.Drawing.Point(1, 1)
        Me.deel1t.Name = "deel1t"
        Me.deel1t.Size = New System.Drawing.Size(54, 45)
        Me.deel1t.TabIndex = 3032
        Me.deel1t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.deel1t.Visible = false
        '
        'fac2
        '
        Me.fac2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.fac2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fac2.ForeColor = System.Drawing.Color.Red
        Me.fac2.Location = New System.Drawing.Point(113, 1)
        Me.fac2.Name = "fac2"
        Me.fac2.Size = New System.Drawing.Size(44, 45)
        Me.fac2.TabIndex = 3031
        Me.fac2.Text = "8"
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maal1
        '
        Me.maal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.maal1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.maal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.maal1.Location = New System.Drawing.Point(65, 1)
        Me.maal1.Name = "maal1"
        Me.maal1.Size = New System.Drawing.Size(48, 45)
        Me.maal1.TabIndex = 3030
        Me.maal1.Text = ":"
        Me.maal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac1
        '
        Me.fac1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.fac1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fac1.ForeColor = System.Drawing.Color.Red
        Me.fac1.Location = New System.Drawing.Point(1, 1)
        Me.fac1.Name = "fac1"
        Me.fac1.Size = New System.Drawing.Size(64, 45)
        Me.fac1.TabIndex = 3029
        Me.fac1.Text = "?"
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbStap3
        '
        Me.lbStap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbStap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbStap3.ForeColor = System.Drawing.Color.Blue
        Me.lbStap3.Location = New System.Drawing.Point(30, 460)
        Me.lbStap3.Name = "lbStap3"
        Me.lbStap3.Size = New System.Drawing.Size(164, 45)
        Me.lbStap3.TabIndex = 4327
        Me.lbStap3.Text = "  En    dus :"
        Me.lbStap3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbStap2
        '
        Me.lbStap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbStap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbStap2.ForeColor = System.Drawing.Color.Blue
        Me.lbStap2.Location = New System.Drawing.Point(30, 340)
        Me.lbStap2.Name = "lbStap2"
        Me.lbStap2.Size = New System.Drawing.Size(164, 45)
        Me.lbStap2.TabIndex = 4326
        Me.lbStap2.Text = " 2de  stap :"
        Me.lbStap2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbStap1
        '
        Me.lbStap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.lbStap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbStap1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbStap1.ForeColor = System.Drawing.Color.Blue
        Me.lbStap1.Location = New System.Drawing.Point(30, 220)
        Me.lbStap1.Name = "lbStap1"
        Me.lbStap1.Size = New System.Drawing.Size(164, 45)
        Me.lbStap1.TabIndex = 4325
        Me.lbStap1.Text = "  Ik   weet :"
        Me.lbStap1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.evaluatiepanel.TabIndex = 5156
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"),System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = false
        Me.picBlij.Visible = false
        '
        'picFier
        '
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"),System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = false
        Me.picFier.Visible = false
        '
        'picSip
        '
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"),System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = false
        Me.picSip.Visible = false
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = false
        '
        'lbEv1
        '
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Location = New System.Drawing.Point(587, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(378, 300)
        Me.lbEv1.TabIndex = 3646
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbEv2
        '
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Location = New System.Drawing.Point(599, 302)
        Me.lbEv2.Name = "lbEv2"
        Me.lbEv2.Size = New System.Drawing.Size(378, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5157
        Me.webpanel.Visible = false
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = true
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(1, 29)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"),System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 3039
        Me.AxWindowsMediaPlayer1.Visible = false
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = true
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://www.cyrono.example/"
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
        Me.naampanel.Controls.Add(Me.Label4)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5158
        '
        'tijd
        '
        Me.tijd.AutoSize = true
        Me.tijd.Location = New System.Drawing.Point(84, 678)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = false
        '
        'tempo
        '
        Me.tempo.AutoSize = true
        Me.tempo.Location = New System.Drawing.Point(58, 678)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = false
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(38, 676)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 5126
        Me.Label4.Text = "+"
        Me.Label4.Visible = false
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
        Me.Panelx.Controls.Add(Me.Label5)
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
        Me.btOK.AutoSize = true
        Me.btOK.BackColor = System.Drawing.Color.SandyBrown
        Me.btOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOK.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btOK.Location = New System.Drawing.Point(146, 457)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(75, 39)
        Me.btOK.TabIndex = 3725
        Me.btOK.Text = "O K"
        Me.btOK.UseVisualStyleBackColor = false
        Me.btOK.Visible = false
        '
        'btSluit
        '
        Me.btSluit.AutoSize = true
        Me.btSluit.BackColor = System.Drawing.Color.SandyBrown
        Me.btSluit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluit.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btSluit.Location = New System.Drawing.Point(146, 457)
        Me.btSluit.Name = "btSluit"
        Me.btSluit.Size = New System.Drawing.Size(75, 39)
        Me.btSluit.TabIndex = 3724
        Me.btSluit.Text = "O K"
        Me.btSluit.UseVisualStyleBackColor = false
        '
        'Raad
        '
        Me.Raad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Raad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Raad.Font = New System.Drawing.Font("Arial", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Raad.ForeColor = System.Drawing.Color.Red
        Me.Raad.Location = New System.Drawing.Point(2, 1)
        Me.Raad.Name = "Raad"
        Me.Raad.Size = New System.Drawing.Size(360, 606)
        Me.Raad.TabIndex = 3723
        Me.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"
        Me.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Raad.Visible = false
        '
        'Naam1
        '
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    dar"& _ 
            "in  je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam4
        '
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.Naam0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Naam0.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.tbNaam.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Name = "tbNaam"
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.TabIndex = 3711
        Me.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(183, 532)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(179, 40)
        Me.Label5.TabIndex = 3718
        Me.Label5.Text = "familienaam :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam3
        '
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor"& _ 
            " knippert  je  familienaam."
        Me.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbFam
        '
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        '
        'Naam5
        '
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Name = "Naam5"
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TabIndex = 3713
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam2
        '
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.pic.Image = CType(resources.GetObject("pic.Image"),System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 3667
        Me.pic.TabStop = false
        '
        'voldoende
        '
        Me.voldoende.AutoSize = true
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = false
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5159
        Me.auteurspanel.Visible = false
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
        Me.btSluiten.AutoSize = true
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(97, 37)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = false
        Me.btSluiten.Visible = false
        '
        'lbInfo1
        '
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Alderix  Ixnerio ontworpen  met    V i s u a l"& _ 
            "    B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c"& _ 
            "  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 263)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via Alderix.Ixnerio@mail."& _ 
            "example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo2
        '
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
        '
        'Timer3000
        '
        Me.Timer3000.Interval = 3000
        '
        'helft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = false
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lbKlik)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.Klik)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "helft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oefeningen zoals   60 : 3   en   60 : 30   ---   de helft van  68   en   76"
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        CType(Me.goedx,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.foutx,System.ComponentModel.ISupportInitialize).EndInit
        Me.Klik.ResumeLayout(false)
        CType(Me.audio,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.aan,System.ComponentModel.ISupportInitialize).EndInit
        Me.punten.ResumeLayout(false)
        Me.punten.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel4.ResumeLayout(false)
        Me.Panel5.ResumeLayout(false)
        CType(Me.f1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.g3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.g2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.g1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel01.ResumeLayout(false)
        CType(Me.goed3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.goed1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.goed2,System.ComponentModel.ISupportInitialize).EndInit
        Me.hulp.ResumeLayout(false)
        Me.tip.ResumeLayout(false)
        Me.Panel7.ResumeLayout(false)
        CType(Me.fout1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1a2.ResumeLayout(false)
        Me.Panel12.ResumeLayout(false)
        Me.Panel8.ResumeLayout(false)
        Me.Panel1a1.ResumeLayout(false)
        Me.Panel9.ResumeLayout(false)
        Me.evaluatiepanel.ResumeLayout(false)
        CType(Me.picBlij,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picFier,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picSip,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.webpanel.ResumeLayout(false)
        Me.webpanel.PerformLayout
        CType(Me.AxWindowsMediaPlayer1,System.ComponentModel.ISupportInitialize).EndInit
        Me.naampanel.ResumeLayout(false)
        Me.naampanel.PerformLayout
        Me.Panelx.ResumeLayout(false)
        Me.Panelx.PerformLayout
        Me.Panely.ResumeLayout(false)
        CType(Me.pic,System.ComponentModel.ISupportInitialize).EndInit
        Me.auteurspanel.ResumeLayout(false)
        Me.infopanel.ResumeLayout(false)
        Me.infopanel.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
