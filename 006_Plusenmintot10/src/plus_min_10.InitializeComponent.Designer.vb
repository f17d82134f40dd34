Partial Class plus_min_10
    Inherits System.Windows.Forms.Form

    'OPMERKING: de volgende procedure is vereist door de Windows Form Designer
    'Gebruik de Windows Form Designer om deze te wijzigen.  Gebruik de code-editor niet om deze te wijzigen.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_min_10))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.titel1a = New System.Windows.Forms.Label()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.btOef1a = New System.Windows.Forms.Button()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.hulp1a = New System.Windows.Forms.Label()
        Me.goed3a = New System.Windows.Forms.PictureBox()
        Me.klikX = New System.Windows.Forms.Label()
        Me.lb11a = New System.Windows.Forms.Label()
        Me.lb12a = New System.Windows.Forms.Label()
        Me.lb13a = New System.Windows.Forms.Label()
        Me.lb14a = New System.Windows.Forms.Label()
        Me.lb15a = New System.Windows.Forms.Label()
        Me.lb2x = New System.Windows.Forms.Label()
        Me.lb3x = New System.Windows.Forms.Label()
        Me.lb4x = New System.Windows.Forms.Label()
        Me.lb5x = New System.Windows.Forms.Label()
        Me.lb1x = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.titel1b = New System.Windows.Forms.Label()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.btOef1b = New System.Windows.Forms.Button()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.hulp1b = New System.Windows.Forms.Label()
        Me.goed3b = New System.Windows.Forms.PictureBox()
        Me.klikY = New System.Windows.Forms.Label()
        Me.hulp1 = New System.Windows.Forms.Label()
        Me.spl25 = New System.Windows.Forms.PictureBox()
        Me.spl52 = New System.Windows.Forms.PictureBox()
        Me.spl35 = New System.Windows.Forms.PictureBox()
        Me.spl53 = New System.Windows.Forms.PictureBox()
        Me.spl27 = New System.Windows.Forms.PictureBox()
        Me.spl72 = New System.Windows.Forms.PictureBox()
        Me.wminx = New System.Windows.Forms.PictureBox()
        Me.wmin = New System.Windows.Forms.PictureBox()
        Me.wplus = New System.Windows.Forms.PictureBox()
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
        Me.lb8x = New System.Windows.Forms.Label()
        Me.lb7x = New System.Windows.Forms.Label()
        Me.lb6x = New System.Windows.Forms.Label()
        Me.lb40 = New System.Windows.Forms.Label()
        Me.lb30 = New System.Windows.Forms.Label()
        Me.lb20 = New System.Windows.Forms.Label()
        Me.lb39 = New System.Windows.Forms.Label()
        Me.lb29 = New System.Windows.Forms.Label()
        Me.lb19 = New System.Windows.Forms.Label()
        Me.lb38 = New System.Windows.Forms.Label()
        Me.lb28 = New System.Windows.Forms.Label()
        Me.lb18 = New System.Windows.Forms.Label()
        Me.lb37 = New System.Windows.Forms.Label()
        Me.lb27 = New System.Windows.Forms.Label()
        Me.lb17 = New System.Windows.Forms.Label()
        Me.lb36 = New System.Windows.Forms.Label()
        Me.lb26 = New System.Windows.Forms.Label()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.lb35 = New System.Windows.Forms.Label()
        Me.lb25 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb34 = New System.Windows.Forms.Label()
        Me.lb24 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb33 = New System.Windows.Forms.Label()
        Me.lb23 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb32 = New System.Windows.Forms.Label()
        Me.lb22 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb31 = New System.Windows.Forms.Label()
        Me.lb21 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1600 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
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
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel2b.SuspendLayout()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wminx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wplus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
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
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(818, 22)
        Me.mn1.Text = "1.  De termen en de bewerkingssymbolen van een gegeven som op de juiste plaats z" &
    "etten en daarna de termen omwisselen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(818, 22)
        Me.mn2.Text = "2.  Met de uitkomst vooraan de termen en de bewerkingssymbolen van een gegeven s" &
    "om op de juiste plaats zetten."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(818, 22)
        Me.mn3.Text = "3.  Aftrektal, aftrekker en bewerkingssymbolen van een gegeven verschil op de jui" &
    "ste plaats zetten."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(818, 22)
        Me.mn4.Text = "4.  Met de uitkomst vooraan aftrektal, aftrekker en bewerkingssymbolen van een g" &
    "egeven verschil op de juiste plaats zetten."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(818, 22)
        Me.mn5.Text = "5.  Met drie gegeven getallen vier optellingen en vier aftrekkingen uitvoeren do" &
    "or telkens op de passende getallen te klikken."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(818, 22)
        Me.mn6.Text = "6.  Met 3 gegeven getallen 4 optellingen en 4 aftrekkingen uitvoeren door telkens" &
    " op de passende bewerkingssymbolen te klikken."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(818, 22)
        Me.mnStop.Text = "    Stoppen"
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
        Me.mnWebstek.Text = "Webstek  REKENHOEK"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4284
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGreen
        Me.Panel3.Controls.Add(Me.titel1a)
        Me.Panel3.Controls.Add(Me.fout1a)
        Me.Panel3.Controls.Add(Me.btOef1a)
        Me.Panel3.Controls.Add(Me.goed2a)
        Me.Panel3.Controls.Add(Me.goed1a)
        Me.Panel3.Controls.Add(Me.hulp1a)
        Me.Panel3.Controls.Add(Me.goed3a)
        Me.Panel3.Controls.Add(Me.klikX)
        Me.Panel3.Controls.Add(Me.lb11a)
        Me.Panel3.Controls.Add(Me.lb12a)
        Me.Panel3.Controls.Add(Me.lb13a)
        Me.Panel3.Controls.Add(Me.lb14a)
        Me.Panel3.Controls.Add(Me.lb15a)
        Me.Panel3.Controls.Add(Me.lb2x)
        Me.Panel3.Controls.Add(Me.lb3x)
        Me.Panel3.Controls.Add(Me.lb4x)
        Me.Panel3.Controls.Add(Me.lb5x)
        Me.Panel3.Controls.Add(Me.lb1x)
        Me.Panel3.Controls.Add(Me.lb1a)
        Me.Panel3.Controls.Add(Me.lb2a)
        Me.Panel3.Controls.Add(Me.lb3a)
        Me.Panel3.Controls.Add(Me.lb4a)
        Me.Panel3.Controls.Add(Me.lb5a)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(972, 529)
        Me.Panel3.TabIndex = 2
        '
        'titel1a
        '
        Me.titel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel1a.ForeColor = System.Drawing.Color.White
        Me.titel1a.Location = New System.Drawing.Point(229, 9)
        Me.titel1a.Name = "titel1a"
        Me.titel1a.Size = New System.Drawing.Size(513, 45)
        Me.titel1a.TabIndex = 5153
        Me.titel1a.Text = "Twee aftrekkingen met dezelfde getallen"
        Me.titel1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.LightGreen
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(469, 480)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 5151
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'btOef1a
        '
        Me.btOef1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef1a.ForeColor = System.Drawing.Color.Blue
        Me.btOef1a.Location = New System.Drawing.Point(370, 480)
        Me.btOef1a.Name = "btOef1a"
        Me.btOef1a.Size = New System.Drawing.Size(229, 40)
        Me.btOef1a.TabIndex = 5150
        Me.btOef1a.Text = "&Volgende oefening"
        Me.btOef1a.UseVisualStyleBackColor = False
        Me.btOef1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.BackColor = System.Drawing.Color.LightGreen
        Me.goed2a.Cursor = System.Windows.Forms.Cursors.No
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(760, 258)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 5147
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.LightGreen
        Me.goed1a.Cursor = System.Windows.Forms.Cursors.No
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(139, 258)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 5148
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'hulp1a
        '
        Me.hulp1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hulp1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1a.Cursor = System.Windows.Forms.Cursors.No
        Me.hulp1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp1a.Location = New System.Drawing.Point(320, 251)
        Me.hulp1a.Name = "hulp1a"
        Me.hulp1a.Size = New System.Drawing.Size(322, 87)
        Me.hulp1a.TabIndex = 5152
        Me.hulp1a.Text = "Voorbeeld :   2 + 3 = 5 3 + 2 = 5"
        Me.hulp1a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.hulp1a.Visible = False
        '
        'goed3a
        '
        Me.goed3a.BackColor = System.Drawing.Color.LightGreen
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(452, 258)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(64, 64)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 5149
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'klikX
        '
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.klikX.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Blue
        Me.klikX.Location = New System.Drawing.Point(134, 353)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(700, 70)
        Me.klikX.TabIndex = 2427
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11a
        '
        Me.lb11a.BackColor = System.Drawing.Color.Aqua
        Me.lb11a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb11a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a.ForeColor = System.Drawing.Color.Red
        Me.lb11a.Location = New System.Drawing.Point(87, 158)
        Me.lb11a.Name = "lb11a"
        Me.lb11a.Size = New System.Drawing.Size(160, 80)
        Me.lb11a.TabIndex = 2426
        Me.lb11a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12a
        '
        Me.lb12a.BackColor = System.Drawing.Color.Aqua
        Me.lb12a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb12a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a.ForeColor = System.Drawing.Color.Red
        Me.lb12a.Location = New System.Drawing.Point(248, 158)
        Me.lb12a.Name = "lb12a"
        Me.lb12a.Size = New System.Drawing.Size(160, 80)
        Me.lb12a.TabIndex = 2425
        Me.lb12a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13a
        '
        Me.lb13a.BackColor = System.Drawing.Color.Aqua
        Me.lb13a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb13a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13a.ForeColor = System.Drawing.Color.Red
        Me.lb13a.Location = New System.Drawing.Point(410, 158)
        Me.lb13a.Name = "lb13a"
        Me.lb13a.Size = New System.Drawing.Size(160, 80)
        Me.lb13a.TabIndex = 2424
        Me.lb13a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14a
        '
        Me.lb14a.BackColor = System.Drawing.Color.Aqua
        Me.lb14a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb14a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14a.ForeColor = System.Drawing.Color.Red
        Me.lb14a.Location = New System.Drawing.Point(572, 158)
        Me.lb14a.Name = "lb14a"
        Me.lb14a.Size = New System.Drawing.Size(160, 80)
        Me.lb14a.TabIndex = 2423
        Me.lb14a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15a
        '
        Me.lb15a.BackColor = System.Drawing.Color.Aqua
        Me.lb15a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb15a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15a.ForeColor = System.Drawing.Color.Red
        Me.lb15a.Location = New System.Drawing.Point(733, 158)
        Me.lb15a.Name = "lb15a"
        Me.lb15a.Size = New System.Drawing.Size(160, 80)
        Me.lb15a.TabIndex = 2422
        Me.lb15a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2x
        '
        Me.lb2x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2x.ForeColor = System.Drawing.Color.Blue
        Me.lb2x.Location = New System.Drawing.Point(274, 352)
        Me.lb2x.Name = "lb2x"
        Me.lb2x.Size = New System.Drawing.Size(140, 70)
        Me.lb2x.TabIndex = 2421
        Me.lb2x.Text = "+"
        Me.lb2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3x
        '
        Me.lb3x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3x.ForeColor = System.Drawing.Color.Blue
        Me.lb3x.Location = New System.Drawing.Point(414, 352)
        Me.lb3x.Name = "lb3x"
        Me.lb3x.Size = New System.Drawing.Size(140, 70)
        Me.lb3x.TabIndex = 2420
        Me.lb3x.Text = "9"
        Me.lb3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4x
        '
        Me.lb4x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4x.ForeColor = System.Drawing.Color.Blue
        Me.lb4x.Location = New System.Drawing.Point(554, 352)
        Me.lb4x.Name = "lb4x"
        Me.lb4x.Size = New System.Drawing.Size(140, 70)
        Me.lb4x.TabIndex = 2419
        Me.lb4x.Text = "2"
        Me.lb4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5x
        '
        Me.lb5x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5x.ForeColor = System.Drawing.Color.Blue
        Me.lb5x.Location = New System.Drawing.Point(694, 352)
        Me.lb5x.Name = "lb5x"
        Me.lb5x.Size = New System.Drawing.Size(140, 70)
        Me.lb5x.TabIndex = 2418
        Me.lb5x.Text = "7"
        Me.lb5x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1x
        '
        Me.lb1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb1x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1x.ForeColor = System.Drawing.Color.Blue
        Me.lb1x.Location = New System.Drawing.Point(134, 352)
        Me.lb1x.Name = "lb1x"
        Me.lb1x.Size = New System.Drawing.Size(140, 70)
        Me.lb1x.TabIndex = 2417
        Me.lb1x.Text = "="
        Me.lb1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.Aqua
        Me.lb1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Red
        Me.lb1a.Location = New System.Drawing.Point(87, 69)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(160, 80)
        Me.lb1a.TabIndex = 2416
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.Aqua
        Me.lb2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Red
        Me.lb2a.Location = New System.Drawing.Point(248, 69)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(160, 80)
        Me.lb2a.TabIndex = 2415
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.Aqua
        Me.lb3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Red
        Me.lb3a.Location = New System.Drawing.Point(410, 69)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(160, 80)
        Me.lb3a.TabIndex = 2414
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.Aqua
        Me.lb4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Red
        Me.lb4a.Location = New System.Drawing.Point(572, 69)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(160, 80)
        Me.lb4a.TabIndex = 2413
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.Aqua
        Me.lb5a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Red
        Me.lb5a.Location = New System.Drawing.Point(733, 69)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(160, 80)
        Me.lb5a.TabIndex = 2412
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel2b)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(10, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(978, 535)
        Me.Panel2.TabIndex = 4285
        Me.Panel2.Visible = False
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2b.Controls.Add(Me.titel1b)
        Me.Panel2b.Controls.Add(Me.fout1b)
        Me.Panel2b.Controls.Add(Me.btOef1b)
        Me.Panel2b.Controls.Add(Me.goed2b)
        Me.Panel2b.Controls.Add(Me.goed1b)
        Me.Panel2b.Controls.Add(Me.hulp1b)
        Me.Panel2b.Controls.Add(Me.goed3b)
        Me.Panel2b.Controls.Add(Me.klikY)
        Me.Panel2b.Controls.Add(Me.hulp1)
        Me.Panel2b.Controls.Add(Me.spl25)
        Me.Panel2b.Controls.Add(Me.spl52)
        Me.Panel2b.Controls.Add(Me.spl35)
        Me.Panel2b.Controls.Add(Me.spl53)
        Me.Panel2b.Controls.Add(Me.spl27)
        Me.Panel2b.Controls.Add(Me.spl72)
        Me.Panel2b.Controls.Add(Me.wminx)
        Me.Panel2b.Controls.Add(Me.wmin)
        Me.Panel2b.Controls.Add(Me.wplus)
        Me.Panel2b.Controls.Add(Me.lb10)
        Me.Panel2b.Controls.Add(Me.lb9)
        Me.Panel2b.Controls.Add(Me.lb8)
        Me.Panel2b.Controls.Add(Me.lb7)
        Me.Panel2b.Controls.Add(Me.lb6)
        Me.Panel2b.Controls.Add(Me.lb5)
        Me.Panel2b.Controls.Add(Me.lb4)
        Me.Panel2b.Controls.Add(Me.lb3)
        Me.Panel2b.Controls.Add(Me.lb2)
        Me.Panel2b.Controls.Add(Me.lb1)
        Me.Panel2b.Controls.Add(Me.lb50)
        Me.Panel2b.Controls.Add(Me.lb49)
        Me.Panel2b.Controls.Add(Me.lb48)
        Me.Panel2b.Controls.Add(Me.lb47)
        Me.Panel2b.Controls.Add(Me.lb46)
        Me.Panel2b.Controls.Add(Me.lb45)
        Me.Panel2b.Controls.Add(Me.lb44)
        Me.Panel2b.Controls.Add(Me.lb43)
        Me.Panel2b.Controls.Add(Me.lb42)
        Me.Panel2b.Controls.Add(Me.lb41)
        Me.Panel2b.Controls.Add(Me.lb8x)
        Me.Panel2b.Controls.Add(Me.lb7x)
        Me.Panel2b.Controls.Add(Me.lb6x)
        Me.Panel2b.Controls.Add(Me.lb40)
        Me.Panel2b.Controls.Add(Me.lb30)
        Me.Panel2b.Controls.Add(Me.lb20)
        Me.Panel2b.Controls.Add(Me.lb39)
        Me.Panel2b.Controls.Add(Me.lb29)
        Me.Panel2b.Controls.Add(Me.lb19)
        Me.Panel2b.Controls.Add(Me.lb38)
        Me.Panel2b.Controls.Add(Me.lb28)
        Me.Panel2b.Controls.Add(Me.lb18)
        Me.Panel2b.Controls.Add(Me.lb37)
        Me.Panel2b.Controls.Add(Me.lb27)
        Me.Panel2b.Controls.Add(Me.lb17)
        Me.Panel2b.Controls.Add(Me.lb36)
        Me.Panel2b.Controls.Add(Me.lb26)
        Me.Panel2b.Controls.Add(Me.lb16)
        Me.Panel2b.Controls.Add(Me.lb35)
        Me.Panel2b.Controls.Add(Me.lb25)
        Me.Panel2b.Controls.Add(Me.lb15)
        Me.Panel2b.Controls.Add(Me.lb34)
        Me.Panel2b.Controls.Add(Me.lb24)
        Me.Panel2b.Controls.Add(Me.lb14)
        Me.Panel2b.Controls.Add(Me.lb33)
        Me.Panel2b.Controls.Add(Me.lb23)
        Me.Panel2b.Controls.Add(Me.lb13)
        Me.Panel2b.Controls.Add(Me.lb32)
        Me.Panel2b.Controls.Add(Me.lb22)
        Me.Panel2b.Controls.Add(Me.lb12)
        Me.Panel2b.Controls.Add(Me.lb31)
        Me.Panel2b.Controls.Add(Me.lb21)
        Me.Panel2b.Controls.Add(Me.lb11)
        Me.Panel2b.Location = New System.Drawing.Point(3, 3)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(972, 529)
        Me.Panel2b.TabIndex = 1
        '
        'titel1b
        '
        Me.titel1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel1b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel1b.ForeColor = System.Drawing.Color.White
        Me.titel1b.Location = New System.Drawing.Point(191, 9)
        Me.titel1b.Name = "titel1b"
        Me.titel1b.Size = New System.Drawing.Size(595, 45)
        Me.titel1b.TabIndex = 5146
        Me.titel1b.Text = "Vier keer     p l u s       en       vier keer     m i n"
        Me.titel1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(469, 480)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 5144
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'btOef1b
        '
        Me.btOef1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef1b.ForeColor = System.Drawing.Color.Blue
        Me.btOef1b.Location = New System.Drawing.Point(370, 480)
        Me.btOef1b.Name = "btOef1b"
        Me.btOef1b.Size = New System.Drawing.Size(229, 40)
        Me.btOef1b.TabIndex = 5143
        Me.btOef1b.Text = "&Volgende oefening"
        Me.btOef1b.UseVisualStyleBackColor = False
        Me.btOef1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.BackColor = System.Drawing.Color.LightGreen
        Me.goed2b.Cursor = System.Windows.Forms.Cursors.No
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(658, 417)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 5140
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'goed1b
        '
        Me.goed1b.BackColor = System.Drawing.Color.LightGreen
        Me.goed1b.Cursor = System.Windows.Forms.Cursors.No
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(253, 417)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 5141
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'hulp1b
        '
        Me.hulp1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hulp1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1b.Cursor = System.Windows.Forms.Cursors.No
        Me.hulp1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hulp1b.Location = New System.Drawing.Point(328, 332)
        Me.hulp1b.Name = "hulp1b"
        Me.hulp1b.Size = New System.Drawing.Size(322, 87)
        Me.hulp1b.TabIndex = 5145
        Me.hulp1b.Text = "Voorbeeld :   2 + 3 = 5 3 + 2 = 5"
        Me.hulp1b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.hulp1b.Visible = False
        '
        'goed3b
        '
        Me.goed3b.BackColor = System.Drawing.Color.LightGreen
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(452, 197)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(64, 64)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 5142
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        '
        'klikY
        '
        Me.klikY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.klikY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.klikY.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikY.ForeColor = System.Drawing.Color.Blue
        Me.klikY.Location = New System.Drawing.Point(337, 424)
        Me.klikY.Name = "klikY"
        Me.klikY.Size = New System.Drawing.Size(300, 50)
        Me.klikY.TabIndex = 3131
        Me.klikY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hulp1
        '
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.White
        Me.hulp1.Location = New System.Drawing.Point(25, 60)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(918, 45)
        Me.hulp1.TabIndex = 3130
        Me.hulp1.Text = "Klik op het kleinste getal in het gele vakje."
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp1.Visible = False
        '
        'spl25
        '
        Me.spl25.BackColor = System.Drawing.Color.LightGreen
        Me.spl25.Image = CType(resources.GetObject("spl25.Image"), System.Drawing.Image)
        Me.spl25.Location = New System.Drawing.Point(543, 161)
        Me.spl25.Name = "spl25"
        Me.spl25.Size = New System.Drawing.Size(400, 165)
        Me.spl25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl25.TabIndex = 3129
        Me.spl25.TabStop = False
        '
        'spl52
        '
        Me.spl52.BackColor = System.Drawing.Color.LightGreen
        Me.spl52.Image = CType(resources.GetObject("spl52.Image"), System.Drawing.Image)
        Me.spl52.Location = New System.Drawing.Point(25, 161)
        Me.spl52.Name = "spl52"
        Me.spl52.Size = New System.Drawing.Size(400, 165)
        Me.spl52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl52.TabIndex = 3128
        Me.spl52.TabStop = False
        '
        'spl35
        '
        Me.spl35.BackColor = System.Drawing.Color.LightGreen
        Me.spl35.Image = CType(resources.GetObject("spl35.Image"), System.Drawing.Image)
        Me.spl35.Location = New System.Drawing.Point(543, 161)
        Me.spl35.Name = "spl35"
        Me.spl35.Size = New System.Drawing.Size(400, 165)
        Me.spl35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl35.TabIndex = 3127
        Me.spl35.TabStop = False
        '
        'spl53
        '
        Me.spl53.BackColor = System.Drawing.Color.LightGreen
        Me.spl53.Image = CType(resources.GetObject("spl53.Image"), System.Drawing.Image)
        Me.spl53.Location = New System.Drawing.Point(25, 161)
        Me.spl53.Name = "spl53"
        Me.spl53.Size = New System.Drawing.Size(400, 165)
        Me.spl53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl53.TabIndex = 3126
        Me.spl53.TabStop = False
        '
        'spl27
        '
        Me.spl27.BackColor = System.Drawing.Color.LightGreen
        Me.spl27.Image = CType(resources.GetObject("spl27.Image"), System.Drawing.Image)
        Me.spl27.Location = New System.Drawing.Point(543, 161)
        Me.spl27.Name = "spl27"
        Me.spl27.Size = New System.Drawing.Size(400, 165)
        Me.spl27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl27.TabIndex = 3125
        Me.spl27.TabStop = False
        '
        'spl72
        '
        Me.spl72.BackColor = System.Drawing.Color.LightGreen
        Me.spl72.Image = CType(resources.GetObject("spl72.Image"), System.Drawing.Image)
        Me.spl72.Location = New System.Drawing.Point(25, 161)
        Me.spl72.Name = "spl72"
        Me.spl72.Size = New System.Drawing.Size(400, 165)
        Me.spl72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spl72.TabIndex = 3124
        Me.spl72.TabStop = False
        '
        'wminx
        '
        Me.wminx.BackColor = System.Drawing.Color.LightGreen
        Me.wminx.Image = CType(resources.GetObject("wminx.Image"), System.Drawing.Image)
        Me.wminx.Location = New System.Drawing.Point(25, 161)
        Me.wminx.Name = "wminx"
        Me.wminx.Size = New System.Drawing.Size(400, 165)
        Me.wminx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wminx.TabIndex = 3123
        Me.wminx.TabStop = False
        '
        'wmin
        '
        Me.wmin.BackColor = System.Drawing.Color.LightGreen
        Me.wmin.Image = CType(resources.GetObject("wmin.Image"), System.Drawing.Image)
        Me.wmin.Location = New System.Drawing.Point(25, 161)
        Me.wmin.Name = "wmin"
        Me.wmin.Size = New System.Drawing.Size(400, 165)
        Me.wmin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wmin.TabIndex = 3122
        Me.wmin.TabStop = False
        '
        'wplus
        '
        Me.wplus.BackColor = System.Drawing.Color.LightGreen
        Me.wplus.Image = CType(resources.GetObject("wplus.Image"), System.Drawing.Image)
        Me.wplus.Location = New System.Drawing.Point(25, 161)
        Me.wplus.Name = "wplus"
        Me.wplus.Size = New System.Drawing.Size(400, 165)
        Me.wplus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.wplus.TabIndex = 3121
        Me.wplus.TabStop = False
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb10.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10.Location = New System.Drawing.Point(863, 111)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(80, 40)
        Me.lb10.TabIndex = 3120
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb9.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9.Location = New System.Drawing.Point(783, 111)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(80, 40)
        Me.lb9.TabIndex = 3119
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb8.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8.Location = New System.Drawing.Point(703, 111)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(80, 40)
        Me.lb8.TabIndex = 3118
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb7.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7.Location = New System.Drawing.Point(623, 111)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(80, 40)
        Me.lb7.TabIndex = 3117
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6.Location = New System.Drawing.Point(543, 111)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(80, 40)
        Me.lb6.TabIndex = 3116
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5.Location = New System.Drawing.Point(345, 111)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(80, 40)
        Me.lb5.TabIndex = 3115
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4.Location = New System.Drawing.Point(265, 111)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(80, 40)
        Me.lb4.TabIndex = 3114
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3.Location = New System.Drawing.Point(185, 111)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(80, 40)
        Me.lb3.TabIndex = 3113
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2.Location = New System.Drawing.Point(105, 111)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(80, 40)
        Me.lb2.TabIndex = 3112
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1.Location = New System.Drawing.Point(25, 111)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(80, 40)
        Me.lb1.TabIndex = 3111
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb50
        '
        Me.lb50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb50.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb50.Location = New System.Drawing.Point(863, 286)
        Me.lb50.Name = "lb50"
        Me.lb50.Size = New System.Drawing.Size(80, 40)
        Me.lb50.TabIndex = 3109
        Me.lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb49
        '
        Me.lb49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb49.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb49.Location = New System.Drawing.Point(783, 286)
        Me.lb49.Name = "lb49"
        Me.lb49.Size = New System.Drawing.Size(80, 40)
        Me.lb49.TabIndex = 3108
        Me.lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb48
        '
        Me.lb48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb48.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb48.Location = New System.Drawing.Point(703, 286)
        Me.lb48.Name = "lb48"
        Me.lb48.Size = New System.Drawing.Size(80, 40)
        Me.lb48.TabIndex = 3107
        Me.lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb47
        '
        Me.lb47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb47.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb47.Location = New System.Drawing.Point(623, 286)
        Me.lb47.Name = "lb47"
        Me.lb47.Size = New System.Drawing.Size(80, 40)
        Me.lb47.TabIndex = 3106
        Me.lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb46
        '
        Me.lb46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb46.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb46.Location = New System.Drawing.Point(543, 286)
        Me.lb46.Name = "lb46"
        Me.lb46.Size = New System.Drawing.Size(80, 40)
        Me.lb46.TabIndex = 3105
        Me.lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb45
        '
        Me.lb45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb45.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb45.Location = New System.Drawing.Point(345, 286)
        Me.lb45.Name = "lb45"
        Me.lb45.Size = New System.Drawing.Size(80, 40)
        Me.lb45.TabIndex = 3104
        Me.lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb44
        '
        Me.lb44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb44.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb44.Location = New System.Drawing.Point(265, 286)
        Me.lb44.Name = "lb44"
        Me.lb44.Size = New System.Drawing.Size(80, 40)
        Me.lb44.TabIndex = 3103
        Me.lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb43
        '
        Me.lb43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb43.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb43.Location = New System.Drawing.Point(185, 286)
        Me.lb43.Name = "lb43"
        Me.lb43.Size = New System.Drawing.Size(80, 40)
        Me.lb43.TabIndex = 3102
        Me.lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb42
        '
        Me.lb42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb42.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb42.Location = New System.Drawing.Point(105, 286)
        Me.lb42.Name = "lb42"
        Me.lb42.Size = New System.Drawing.Size(80, 40)
        Me.lb42.TabIndex = 3101
        Me.lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb41
        '
        Me.lb41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb41.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb41.Location = New System.Drawing.Point(25, 286)
        Me.lb41.Name = "lb41"
        Me.lb41.Size = New System.Drawing.Size(80, 40)
        Me.lb41.TabIndex = 3100
        Me.lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8x
        '
        Me.lb8x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb8x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8x.ForeColor = System.Drawing.Color.Blue
        Me.lb8x.Location = New System.Drawing.Point(535, 424)
        Me.lb8x.Name = "lb8x"
        Me.lb8x.Size = New System.Drawing.Size(100, 50)
        Me.lb8x.TabIndex = 3099
        Me.lb8x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7x
        '
        Me.lb7x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb7x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7x.ForeColor = System.Drawing.Color.Blue
        Me.lb7x.Location = New System.Drawing.Point(436, 424)
        Me.lb7x.Name = "lb7x"
        Me.lb7x.Size = New System.Drawing.Size(100, 50)
        Me.lb7x.TabIndex = 3098
        Me.lb7x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6x
        '
        Me.lb6x.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb6x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6x.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6x.ForeColor = System.Drawing.Color.Blue
        Me.lb6x.Location = New System.Drawing.Point(337, 424)
        Me.lb6x.Name = "lb6x"
        Me.lb6x.Size = New System.Drawing.Size(100, 50)
        Me.lb6x.TabIndex = 3097
        Me.lb6x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb40
        '
        Me.lb40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb40.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb40.Location = New System.Drawing.Point(863, 246)
        Me.lb40.Name = "lb40"
        Me.lb40.Size = New System.Drawing.Size(80, 40)
        Me.lb40.TabIndex = 3096
        Me.lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb30
        '
        Me.lb30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb30.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb30.ForeColor = System.Drawing.Color.Red
        Me.lb30.Location = New System.Drawing.Point(863, 201)
        Me.lb30.Name = "lb30"
        Me.lb30.Size = New System.Drawing.Size(80, 40)
        Me.lb30.TabIndex = 3095
        Me.lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb20.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Red
        Me.lb20.Location = New System.Drawing.Point(863, 161)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(80, 40)
        Me.lb20.TabIndex = 3094
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb39
        '
        Me.lb39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb39.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb39.Location = New System.Drawing.Point(783, 246)
        Me.lb39.Name = "lb39"
        Me.lb39.Size = New System.Drawing.Size(80, 40)
        Me.lb39.TabIndex = 3093
        Me.lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb29
        '
        Me.lb29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb29.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb29.ForeColor = System.Drawing.Color.Red
        Me.lb29.Location = New System.Drawing.Point(783, 201)
        Me.lb29.Name = "lb29"
        Me.lb29.Size = New System.Drawing.Size(80, 40)
        Me.lb29.TabIndex = 3092
        Me.lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb19.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Red
        Me.lb19.Location = New System.Drawing.Point(783, 161)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(80, 40)
        Me.lb19.TabIndex = 3091
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb38
        '
        Me.lb38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb38.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb38.Location = New System.Drawing.Point(703, 246)
        Me.lb38.Name = "lb38"
        Me.lb38.Size = New System.Drawing.Size(80, 40)
        Me.lb38.TabIndex = 3090
        Me.lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb28
        '
        Me.lb28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb28.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb28.ForeColor = System.Drawing.Color.Red
        Me.lb28.Location = New System.Drawing.Point(703, 201)
        Me.lb28.Name = "lb28"
        Me.lb28.Size = New System.Drawing.Size(80, 40)
        Me.lb28.TabIndex = 3089
        Me.lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb18.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Red
        Me.lb18.Location = New System.Drawing.Point(703, 161)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(80, 40)
        Me.lb18.TabIndex = 3088
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb37
        '
        Me.lb37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb37.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb37.Location = New System.Drawing.Point(623, 246)
        Me.lb37.Name = "lb37"
        Me.lb37.Size = New System.Drawing.Size(80, 40)
        Me.lb37.TabIndex = 3087
        Me.lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb27
        '
        Me.lb27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb27.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb27.ForeColor = System.Drawing.Color.Red
        Me.lb27.Location = New System.Drawing.Point(623, 201)
        Me.lb27.Name = "lb27"
        Me.lb27.Size = New System.Drawing.Size(80, 40)
        Me.lb27.TabIndex = 3086
        Me.lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb17.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Red
        Me.lb17.Location = New System.Drawing.Point(623, 161)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(80, 40)
        Me.lb17.TabIndex = 3085
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb36
        '
        Me.lb36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb36.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb36.Location = New System.Drawing.Point(543, 246)
        Me.lb36.Name = "lb36"
        Me.lb36.Size = New System.Drawing.Size(80, 40)
        Me.lb36.TabIndex = 3084
        Me.lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb26
        '
        Me.lb26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb26.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb26.ForeColor = System.Drawing.Color.Red
        Me.lb26.Location = New System.Drawing.Point(543, 201)
        Me.lb26.Name = "lb26"
        Me.lb26.Size = New System.Drawing.Size(80, 40)
        Me.lb26.TabIndex = 3083
        Me.lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb16.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(543, 161)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(80, 40)
        Me.lb16.TabIndex = 3082
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb35
        '
        Me.lb35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb35.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb35.Location = New System.Drawing.Point(345, 246)
        Me.lb35.Name = "lb35"
        Me.lb35.Size = New System.Drawing.Size(80, 40)
        Me.lb35.TabIndex = 3081
        Me.lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb25
        '
        Me.lb25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb25.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb25.ForeColor = System.Drawing.Color.Red
        Me.lb25.Location = New System.Drawing.Point(345, 201)
        Me.lb25.Name = "lb25"
        Me.lb25.Size = New System.Drawing.Size(80, 40)
        Me.lb25.TabIndex = 3080
        Me.lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb15.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(345, 161)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(80, 40)
        Me.lb15.TabIndex = 3079
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb34
        '
        Me.lb34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb34.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb34.Location = New System.Drawing.Point(265, 246)
        Me.lb34.Name = "lb34"
        Me.lb34.Size = New System.Drawing.Size(80, 40)
        Me.lb34.TabIndex = 3078
        Me.lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb24
        '
        Me.lb24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb24.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb24.ForeColor = System.Drawing.Color.Red
        Me.lb24.Location = New System.Drawing.Point(265, 201)
        Me.lb24.Name = "lb24"
        Me.lb24.Size = New System.Drawing.Size(80, 40)
        Me.lb24.TabIndex = 3077
        Me.lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb14.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(265, 161)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(80, 40)
        Me.lb14.TabIndex = 3076
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb33
        '
        Me.lb33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb33.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb33.Location = New System.Drawing.Point(185, 246)
        Me.lb33.Name = "lb33"
        Me.lb33.Size = New System.Drawing.Size(80, 40)
        Me.lb33.TabIndex = 3075
        Me.lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb23
        '
        Me.lb23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb23.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb23.ForeColor = System.Drawing.Color.Red
        Me.lb23.Location = New System.Drawing.Point(185, 201)
        Me.lb23.Name = "lb23"
        Me.lb23.Size = New System.Drawing.Size(80, 40)
        Me.lb23.TabIndex = 3074
        Me.lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb13.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(185, 161)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(80, 40)
        Me.lb13.TabIndex = 3073
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb32
        '
        Me.lb32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb32.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb32.Location = New System.Drawing.Point(105, 246)
        Me.lb32.Name = "lb32"
        Me.lb32.Size = New System.Drawing.Size(80, 40)
        Me.lb32.TabIndex = 3072
        Me.lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb22
        '
        Me.lb22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb22.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb22.ForeColor = System.Drawing.Color.Red
        Me.lb22.Location = New System.Drawing.Point(105, 201)
        Me.lb22.Name = "lb22"
        Me.lb22.Size = New System.Drawing.Size(80, 40)
        Me.lb22.TabIndex = 3071
        Me.lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb12.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(105, 161)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(80, 40)
        Me.lb12.TabIndex = 3070
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb31
        '
        Me.lb31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb31.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lb31.Location = New System.Drawing.Point(25, 246)
        Me.lb31.Name = "lb31"
        Me.lb31.Size = New System.Drawing.Size(80, 40)
        Me.lb31.TabIndex = 3069
        Me.lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb21
        '
        Me.lb21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb21.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb21.ForeColor = System.Drawing.Color.Red
        Me.lb21.Location = New System.Drawing.Point(25, 201)
        Me.lb21.Name = "lb21"
        Me.lb21.Size = New System.Drawing.Size(80, 40)
        Me.lb21.TabIndex = 3068
        Me.lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb11.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(25, 161)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(80, 40)
        Me.lb11.TabIndex = 3067
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(891, 649)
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
        Me.foutx.Location = New System.Drawing.Point(921, 649)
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
        'Timer1600
        '
        Me.Timer1600.Interval = 1600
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
        Me.webstek.Text = "Ann Peeters"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Purple
        Me.raad4.Location = New System.Drawing.Point(10, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4325
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4324
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4323
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4322
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4321
        Me.raad0.Text = "Klik op het gele vakje met het kleinste getal, "
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 4361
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
        Me.evaluatiepanel.TabIndex = 5122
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
        Me.lbEv1.Location = New System.Drawing.Point(584, 3)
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
        Me.webpanel.TabIndex = 5123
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
        Me.tbCyrono.Text = "http://www.rekenhoek.example/"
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
        Me.naampanel.TabIndex = 5124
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 677)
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin " &
    " je roepnaam."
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
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knip" &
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
        Me.auteurspanel.TabIndex = 5125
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
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Ann  Peeters ontworpen  met    V i s u a l    " &
    "B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microso" &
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via ann.peeters@mail.example"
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
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4336
        '
        'plus_min_10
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
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.raad4)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "plus_min_10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Optellen en aftrekken tot 10"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2b.ResumeLayout(False)
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spl25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spl52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spl35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spl53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spl27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spl72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wminx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wplus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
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
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
