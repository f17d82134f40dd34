Partial Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deeltallenveld_1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1200 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.lbTel = New System.Windows.Forms.Label()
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
        Me.btStop = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pic0 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.Panel1b3 = New System.Windows.Forms.Panel()
        Me.quot2 = New System.Windows.Forms.Label()
        Me.is3 = New System.Windows.Forms.Label()
        Me.deler2 = New System.Windows.Forms.Label()
        Me.deeltalE2 = New System.Windows.Forms.Label()
        Me.deeltalT2 = New System.Windows.Forms.Label()
        Me.Panel1b4 = New System.Windows.Forms.Panel()
        Me.prod2 = New System.Windows.Forms.Label()
        Me.keer2 = New System.Windows.Forms.Label()
        Me.is4 = New System.Windows.Forms.Label()
        Me.fac4 = New System.Windows.Forms.Label()
        Me.fac3 = New System.Windows.Forms.Label()
        Me.Panel1b2 = New System.Windows.Forms.Panel()
        Me.quot1 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.deler1 = New System.Windows.Forms.Label()
        Me.deeltalE1 = New System.Windows.Forms.Label()
        Me.deeltalT1 = New System.Windows.Forms.Label()
        Me.Panel1b1 = New System.Windows.Forms.Panel()
        Me.prod1 = New System.Windows.Forms.Label()
        Me.keer1 = New System.Windows.Forms.Label()
        Me.is2 = New System.Windows.Forms.Label()
        Me.fac2 = New System.Windows.Forms.Label()
        Me.fac1 = New System.Windows.Forms.Label()
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.Som2 = New System.Windows.Forms.Label()
        Me.Som1 = New System.Windows.Forms.Label()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.Hon3 = New System.Windows.Forms.Label()
        Me.Hon2 = New System.Windows.Forms.Label()
        Me.Hon1 = New System.Windows.Forms.Label()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.vraagteken = New System.Windows.Forms.PictureBox()
        Me.Op10 = New System.Windows.Forms.Label()
        Me.Op9 = New System.Windows.Forms.Label()
        Me.Op8 = New System.Windows.Forms.Label()
        Me.Op7 = New System.Windows.Forms.Label()
        Me.Op6 = New System.Windows.Forms.Label()
        Me.Op5 = New System.Windows.Forms.Label()
        Me.Op4 = New System.Windows.Forms.Label()
        Me.Op3 = New System.Windows.Forms.Label()
        Me.Op2 = New System.Windows.Forms.Label()
        Me.Op1 = New System.Windows.Forms.Label()
        Me.Zij10 = New System.Windows.Forms.Label()
        Me.Zij9 = New System.Windows.Forms.Label()
        Me.Zij8 = New System.Windows.Forms.Label()
        Me.Zij7 = New System.Windows.Forms.Label()
        Me.Zij6 = New System.Windows.Forms.Label()
        Me.Zij5 = New System.Windows.Forms.Label()
        Me.Zij4 = New System.Windows.Forms.Label()
        Me.Zij3 = New System.Windows.Forms.Label()
        Me.Zij2 = New System.Windows.Forms.Label()
        Me.Zij1 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.lb40 = New System.Windows.Forms.Label()
        Me.lb100 = New System.Windows.Forms.Label()
        Me.lb99 = New System.Windows.Forms.Label()
        Me.lb98 = New System.Windows.Forms.Label()
        Me.lb97 = New System.Windows.Forms.Label()
        Me.lb96 = New System.Windows.Forms.Label()
        Me.lb95 = New System.Windows.Forms.Label()
        Me.lb94 = New System.Windows.Forms.Label()
        Me.lb93 = New System.Windows.Forms.Label()
        Me.lb92 = New System.Windows.Forms.Label()
        Me.lb91 = New System.Windows.Forms.Label()
        Me.lb90 = New System.Windows.Forms.Label()
        Me.lb89 = New System.Windows.Forms.Label()
        Me.lb88 = New System.Windows.Forms.Label()
        Me.lb87 = New System.Windows.Forms.Label()
        Me.lb86 = New System.Windows.Forms.Label()
        Me.lb85 = New System.Windows.Forms.Label()
        Me.lb84 = New System.Windows.Forms.Label()
        Me.lb83 = New System.Windows.Forms.Label()
        Me.lb82 = New System.Windows.Forms.Label()
        Me.lb81 = New System.Windows.Forms.Label()
        Me.lb80 = New System.Windows.Forms.Label()
        Me.lb79 = New System.Windows.Forms.Label()
        Me.lb78 = New System.Windows.Forms.Label()
        Me.lb77 = New System.Windows.Forms.Label()
        Me.lb76 = New System.Windows.Forms.Label()
        Me.lb75 = New System.Windows.Forms.Label()
        Me.lb74 = New System.Windows.Forms.Label()
        Me.lb73 = New System.Windows.Forms.Label()
        Me.lb72 = New System.Windows.Forms.Label()
        Me.lb71 = New System.Windows.Forms.Label()
        Me.lb70 = New System.Windows.Forms.Label()
        Me.lb69 = New System.Windows.Forms.Label()
        Me.lb68 = New System.Windows.Forms.Label()
        Me.lb67 = New System.Windows.Forms.Label()
        Me.lb66 = New System.Windows.Forms.Label()
        Me.lb65 = New System.Windows.Forms.Label()
        Me.lb64 = New System.Windows.Forms.Label()
        Me.lb63 = New System.Windows.Forms.Label()
        Me.lb62 = New System.Windows.Forms.Label()
        Me.lb61 = New System.Windows.Forms.Label()
        Me.lb60 = New System.Windows.Forms.Label()
        Me.lb59 = New System.Windows.Forms.Label()
        Me.lb58 = New System.Windows.Forms.Label()
        Me.lb57 = New System.Windows.Forms.Label()
        Me.lb56 = New System.Windows.Forms.Label()
        Me.lb55 = New System.Windows.Forms.Label()
        Me.lb54 = New System.Windows.Forms.Label()
        Me.lb53 = New System.Windows.Forms.Label()
        Me.lb52 = New System.Windows.Forms.Label()
        Me.lb51 = New System.Windows.Forms.Label()
        Me.lb50 = New System.Windows.Forms.Label()
        Me.lb49 = New System.Windows.Forms.Label()
        Me.lb48 = New System.Windows.Forms.Label()
        Me.lb47 = New System.Windows.Forms.Label()
        Me.lb46 = New System.Windows.Forms.Label()
        Me.lb45 = New System.Windows.Forms.Label()
        Me.lb44 = New System.Windows.Forms.Label()
        Me.lb43 = New System.Windows.Forms.Label()
        Me.lb42 = New System.Windows.Forms.Label()
        Me.lb41 = New System.Windows.Forms.Label()
        Me.lb39 = New System.Windows.Forms.Label()
        Me.lb38 = New System.Windows.Forms.Label()
        Me.lb37 = New System.Windows.Forms.Label()
        Me.lb36 = New System.Windows.Forms.Label()
        Me.lb35 = New System.Windows.Forms.Label()
        Me.lb34 = New System.Windows.Forms.Label()
        Me.lb33 = New System.Windows.Forms.Label()
        Me.lb32 = New System.Windows.Forms.Label()
        Me.lb31 = New System.Windows.Forms.Label()
        Me.lb30 = New System.Windows.Forms.Label()
        Me.lb29 = New System.Windows.Forms.Label()
        Me.lb28 = New System.Windows.Forms.Label()
        Me.lb27 = New System.Windows.Forms.Label()
        Me.lb26 = New System.Windows.Forms.Label()
        Me.lb25 = New System.Windows.Forms.Label()
        Me.lb24 = New System.Windows.Forms.Label()
        Me.lb23 = New System.Windows.Forms.Label()
        Me.lb22 = New System.Windows.Forms.Label()
        Me.lb21 = New System.Windows.Forms.Label()
        Me.lb20 = New System.Windows.Forms.Label()
        Me.lb19 = New System.Windows.Forms.Label()
        Me.lb18 = New System.Windows.Forms.Label()
        Me.lb17 = New System.Windows.Forms.Label()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.titel = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raadx = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.Klik8 = New System.Windows.Forms.Label()
        Me.Klik1 = New System.Windows.Forms.Label()
        Me.Klik2 = New System.Windows.Forms.Label()
        Me.Klik0 = New System.Windows.Forms.Label()
        Me.Klik3 = New System.Windows.Forms.Label()
        Me.Klik9 = New System.Windows.Forms.Label()
        Me.Klik4 = New System.Windows.Forms.Label()
        Me.Klik5 = New System.Windows.Forms.Label()
        Me.Klik7 = New System.Windows.Forms.Label()
        Me.Klik6 = New System.Windows.Forms.Label()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.picBlij = New System.Windows.Forms.PictureBox()
        Me.picFier = New System.Windows.Forms.PictureBox()
        Me.picSip = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbEv1 = New System.Windows.Forms.Label()
        Me.lbEv2 = New System.Windows.Forms.Label()
        Me.lbEv3 = New System.Windows.Forms.Label()
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.tijd = New System.Windows.Forms.Label()
        Me.tempo = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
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
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1b3.SuspendLayout()
        Me.Panel1b4.SuspendLayout()
        Me.Panel1b2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.vraagteken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        Me.SuspendLayout()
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
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(857, 22)
        Me.mn1.Text = "  1. De deeltafels van 5 en 10 plus de omkeringen : de deeltallen vormen door op " & _
            "de passende cijfers te klikken."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(857, 22)
        Me.mn2.Text = "  2. De deeltafels van 2 en 3 plus de omkeringen : de deeltallen vormen door op " & _
            "de passende cijfers te klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(857, 22)
        Me.mn3.Text = "  3. De deeltafels van 1 en 4 plus de omkeringen : de deeltallen vormen door op " & _
            "de passende cijfers te klikken."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(857, 22)
        Me.mn4.Text = "  4. De deeltafel van 6  plus de omkeringen : associëren met de corresponderende " & _
            "producten, bijvoorbeeld 24 : 6 = 4 , want 24 = 6 x 4."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(857, 22)
        Me.mn5.Text = "  5. De deeltafel van 7  plus de omkeringen : associëren met de corresponderende " & _
            "producten, bijvoorbeeld 21 : 7 = 3 , want 21 = 7 x 3."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(857, 22)
        Me.mn6.Text = "  6. De deeltafel van 8  plus de omkeringen : associëren met de corresponderende " & _
            "producten, bijvoorbeeld 24 : 8 = 3 , want 24 = 8 x 3."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(857, 22)
        Me.mn7.Text = "  7. De deeltafel van 9  plus de omkeringen : associëren met de corresponderende " & _
            "producten, bijvoorbeeld 27 : 9 = 3 , want 27 = 9 x 3."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(857, 22)
        Me.mnStop.Text = "       Stoppen"
        '
        'mnInfo
        '
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.Rapport, Me.mnWebstek})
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
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(895, 639)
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
        Me.foutx.Location = New System.Drawing.Point(925, 639)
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
        'Timer1200
        '
        Me.Timer1200.Interval = 1200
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
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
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
        Me.uit.TabIndex = 4360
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
        Me.aan.TabIndex = 4359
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
        Me.btUit.TabIndex = 4358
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
        Me.btAan.TabIndex = 4357
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4328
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
        Me.punten.Controls.Add(Me.lbTel)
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
        Me.punten.Size = New System.Drawing.Size(844, 41)
        Me.punten.TabIndex = 5129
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
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel.Location = New System.Drawing.Point(710, 9)
        Me.lbTel.Name = "lbTel"
        Me.lbTel.Size = New System.Drawing.Size(15, 16)
        Me.lbTel.TabIndex = 4361
        Me.lbTel.Text = "0"
        Me.lbTel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel.Visible = False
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
        Me.Label54.Location = New System.Drawing.Point(252, 2)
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
        Me.lbOp.Location = New System.Drawing.Point(771, 2)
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
        Me.Label52.Location = New System.Drawing.Point(723, 2)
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
        Me.lbTot.Location = New System.Drawing.Point(654, 2)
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
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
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
        Me.Label53.Location = New System.Drawing.Point(505, 2)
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
        Me.lbFout.Location = New System.Drawing.Point(365, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(870, 632)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(120, 42)
        Me.btStop.TabIndex = 5128
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(980, 590)
        Me.Panel1.TabIndex = 5130
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.pic0)
        Me.Panel2.Controls.Add(Me.goed2)
        Me.Panel2.Controls.Add(Me.goed1)
        Me.Panel2.Controls.Add(Me.fout1)
        Me.Panel2.Controls.Add(Me.Panel1b3)
        Me.Panel2.Controls.Add(Me.Panel1b4)
        Me.Panel2.Controls.Add(Me.Panel1b2)
        Me.Panel2.Controls.Add(Me.Panel1b1)
        Me.Panel2.Controls.Add(Me.Panel1a1)
        Me.Panel2.Controls.Add(Me.Panel1a2)
        Me.Panel2.Controls.Add(Me.Panel1a)
        Me.Panel2.Controls.Add(Me.titel)
        Me.Panel2.Controls.Add(Me.raad4)
        Me.Panel2.Controls.Add(Me.raad3)
        Me.Panel2.Controls.Add(Me.raad1)
        Me.Panel2.Controls.Add(Me.raad2)
        Me.Panel2.Controls.Add(Me.raadx)
        Me.Panel2.Controls.Add(Me.raad0)
        Me.Panel2.Controls.Add(Me.lbKlik)
        Me.Panel2.Controls.Add(Me.Klik)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(974, 584)
        Me.Panel2.TabIndex = 4285
        '
        'pic0
        '
        Me.pic0.Image = CType(resources.GetObject("pic0.Image"), System.Drawing.Image)
        Me.pic0.Location = New System.Drawing.Point(652, 286)
        Me.pic0.Name = "pic0"
        Me.pic0.Size = New System.Drawing.Size(64, 64)
        Me.pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic0.TabIndex = 5142
        Me.pic0.TabStop = False
        Me.pic0.Visible = False
        '
        'goed2
        '
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(652, 287)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 5141
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(651, 286)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 5140
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(667, 305)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(36, 36)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 5139
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'Panel1b3
        '
        Me.Panel1b3.BackColor = System.Drawing.Color.Navy
        Me.Panel1b3.Controls.Add(Me.quot2)
        Me.Panel1b3.Controls.Add(Me.is3)
        Me.Panel1b3.Controls.Add(Me.deler2)
        Me.Panel1b3.Controls.Add(Me.deeltalE2)
        Me.Panel1b3.Controls.Add(Me.deeltalT2)
        Me.Panel1b3.Location = New System.Drawing.Point(595, 481)
        Me.Panel1b3.Name = "Panel1b3"
        Me.Panel1b3.Size = New System.Drawing.Size(183, 36)
        Me.Panel1b3.TabIndex = 5138
        Me.Panel1b3.Visible = False
        '
        'quot2
        '
        Me.quot2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot2.ForeColor = System.Drawing.Color.Blue
        Me.quot2.Location = New System.Drawing.Point(149, 2)
        Me.quot2.Name = "quot2"
        Me.quot2.Size = New System.Drawing.Size(32, 32)
        Me.quot2.TabIndex = 794
        Me.quot2.Text = "88"
        Me.quot2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'is3
        '
        Me.is3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.is3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3.ForeColor = System.Drawing.Color.Blue
        Me.is3.Location = New System.Drawing.Point(93, 2)
        Me.is3.Name = "is3"
        Me.is3.Size = New System.Drawing.Size(56, 32)
        Me.is3.TabIndex = 793
        Me.is3.Text = "="
        Me.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler2
        '
        Me.deler2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler2.ForeColor = System.Drawing.Color.Blue
        Me.deler2.Location = New System.Drawing.Point(46, 2)
        Me.deler2.Name = "deler2"
        Me.deler2.Size = New System.Drawing.Size(53, 32)
        Me.deler2.TabIndex = 792
        Me.deler2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'deeltalE2
        '
        Me.deeltalE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltalE2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltalE2.ForeColor = System.Drawing.Color.Red
        Me.deeltalE2.Location = New System.Drawing.Point(23, 2)
        Me.deeltalE2.Name = "deeltalE2"
        Me.deeltalE2.Size = New System.Drawing.Size(24, 32)
        Me.deeltalE2.TabIndex = 791
        Me.deeltalE2.Text = "8"
        Me.deeltalE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deeltalT2
        '
        Me.deeltalT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deeltalT2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deeltalT2.ForeColor = System.Drawing.Color.Red
        Me.deeltalT2.Location = New System.Drawing.Point(2, 2)
        Me.deeltalT2.Name = "deeltalT2"
        Me.deeltalT2.Size = New System.Drawing.Size(32, 32)
        Me.deeltalT2.TabIndex = 790
        Me.deeltalT2.Text = "8"
        Me.deeltalT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b4
        '
        Me.Panel1b4.BackColor = System.Drawing.Color.Navy
        Me.Panel1b4.Controls.Add(Me.prod2)
        Me.Panel1b4.Controls.Add(Me.keer2)
        Me.Panel1b4.Controls.Add(Me.is4)
        Me.Panel1b4.Controls.Add(Me.fac4)
        Me.Panel1b4.Controls.Add(Me.fac3)
        Me.Panel1b4.Location = New System.Drawing.Point(595, 519)
        Me.Panel1b4.Name = "Panel1b4"
        Me.Panel1b4.Size = New System.Drawing.Size(183, 36)
        Me.Panel1b4.TabIndex = 5137
        Me.Panel1b4.Visible = False
        '
        'prod2
        '
        Me.prod2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod2.ForeColor = System.Drawing.Color.Blue
        Me.prod2.Location = New System.Drawing.Point(2, 2)
        Me.prod2.Name = "prod2"
        Me.prod2.Size = New System.Drawing.Size(50, 32)
        Me.prod2.TabIndex = 789
        Me.prod2.Text = "88"
        Me.prod2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'keer2
        '
        Me.keer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.keer2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer2.ForeColor = System.Drawing.Color.Blue
        Me.keer2.Location = New System.Drawing.Point(133, 2)
        Me.keer2.Name = "keer2"
        Me.keer2.Size = New System.Drawing.Size(24, 32)
        Me.keer2.TabIndex = 788
        Me.keer2.Text = "x"
        Me.keer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is4
        '
        Me.is4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.is4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is4.ForeColor = System.Drawing.Color.Blue
        Me.is4.Location = New System.Drawing.Point(52, 2)
        Me.is4.Name = "is4"
        Me.is4.Size = New System.Drawing.Size(58, 32)
        Me.is4.TabIndex = 787
        Me.is4.Text = "="
        Me.is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac4
        '
        Me.fac4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac4.ForeColor = System.Drawing.Color.Red
        Me.fac4.Location = New System.Drawing.Point(157, 2)
        Me.fac4.Name = "fac4"
        Me.fac4.Size = New System.Drawing.Size(24, 32)
        Me.fac4.TabIndex = 786
        Me.fac4.Text = "8"
        Me.fac4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fac3
        '
        Me.fac3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fac3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fac3.ForeColor = System.Drawing.Color.Red
        Me.fac3.Location = New System.Drawing.Point(109, 2)
        Me.fac3.Name = "fac3"
        Me.fac3.Size = New System.Drawing.Size(24, 32)
        Me.fac3.TabIndex = 785
        Me.fac3.Text = "8"
        Me.fac3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b2
        '
        Me.Panel1b2.BackColor = System.Drawing.Color.Navy
        Me.Panel1b2.Controls.Add(Me.quot1)
        Me.Panel1b2.Controls.Add(Me.is1)
        Me.Panel1b2.Controls.Add(Me.deler1)
        Me.Panel1b2.Controls.Add(Me.deeltalE1)
        Me.Panel1b2.Controls.Add(Me.deeltalT1)
        Me.Panel1b2.Location = New System.Drawing.Point(595, 443)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(183, 36)
        Me.Panel1b2.TabIndex = 5136
        Me.Panel1b2.Visible = False
        '
        'quot1
        '
        Me.quot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.quot1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quot1.ForeColor = System.Drawing.Color.Blue
        Me.quot1.Location = New System.Drawing.Point(149, 2)
        Me.quot1.Name = "quot1"
        Me.quot1.Size = New System.Drawing.Size(32, 32)
        Me.quot1.TabIndex = 791
        Me.quot1.Text = "3"
        Me.quot1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.is1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Blue
        Me.is1.Location = New System.Drawing.Point(93, 2)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(56, 32)
        Me.is1.TabIndex = 790
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'deler1
        '
        Me.deler1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.deler1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deler1.ForeColor = System.Drawing.Color.Blue
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
