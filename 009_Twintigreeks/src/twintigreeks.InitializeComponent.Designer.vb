Partial Class twintigreeks
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(twintigreeks))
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
        Me.mn9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbTel9 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.lbgetal = New System.Windows.Forms.Label()
        Me.klikX = New System.Windows.Forms.Label()
        Me.btOef1a = New System.Windows.Forms.Button()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.goed3a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.klikY = New System.Windows.Forms.Label()
        Me.Panel1h = New System.Windows.Forms.Panel()
        Me.lab2 = New System.Windows.Forms.Label()
        Me.lab3 = New System.Windows.Forms.Label()
        Me.lab4 = New System.Windows.Forms.Label()
        Me.lab5 = New System.Windows.Forms.Label()
        Me.lab6 = New System.Windows.Forms.Label()
        Me.lab7 = New System.Windows.Forms.Label()
        Me.lab8 = New System.Windows.Forms.Label()
        Me.lab9 = New System.Windows.Forms.Label()
        Me.lab10 = New System.Windows.Forms.Label()
        Me.lab1 = New System.Windows.Forms.Label()
        Me.Panel1f = New System.Windows.Forms.Panel()
        Me.tb10b = New System.Windows.Forms.TextBox()
        Me.tb9b = New System.Windows.Forms.TextBox()
        Me.tb8b = New System.Windows.Forms.TextBox()
        Me.tb7b = New System.Windows.Forms.TextBox()
        Me.tb6b = New System.Windows.Forms.TextBox()
        Me.tb5b = New System.Windows.Forms.TextBox()
        Me.tb4b = New System.Windows.Forms.TextBox()
        Me.tb3b = New System.Windows.Forms.TextBox()
        Me.tb2b = New System.Windows.Forms.TextBox()
        Me.tb1b = New System.Windows.Forms.TextBox()
        Me.Panel1e = New System.Windows.Forms.Panel()
        Me.lb011 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.lb17 = New System.Windows.Forms.Label()
        Me.lb18 = New System.Windows.Forms.Label()
        Me.lb19 = New System.Windows.Forms.Label()
        Me.lb20 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.Panel1d = New System.Windows.Forms.Panel()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.Panel1c = New System.Windows.Forms.Panel()
        Me.lb20a = New System.Windows.Forms.Label()
        Me.lb11a = New System.Windows.Forms.Label()
        Me.lb12a = New System.Windows.Forms.Label()
        Me.lb13a = New System.Windows.Forms.Label()
        Me.lb14a = New System.Windows.Forms.Label()
        Me.lb15a = New System.Windows.Forms.Label()
        Me.lb16a = New System.Windows.Forms.Label()
        Me.lb17a = New System.Windows.Forms.Label()
        Me.lb18a = New System.Windows.Forms.Label()
        Me.lb19a = New System.Windows.Forms.Label()
        Me.Panel1b = New System.Windows.Forms.Panel()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.hulp = New System.Windows.Forms.Label()
        Me.Panel1g = New System.Windows.Forms.Panel()
        Me.eenheid = New System.Windows.Forms.Label()
        Me.tiental = New System.Windows.Forms.Label()
        Me.bthulp = New System.Windows.Forms.Button()
        Me.getal = New System.Windows.Forms.Label()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.tb29 = New System.Windows.Forms.TextBox()
        Me.tb17x = New System.Windows.Forms.TextBox()
        Me.tb30 = New System.Windows.Forms.TextBox()
        Me.tb26 = New System.Windows.Forms.TextBox()
        Me.tb19x = New System.Windows.Forms.TextBox()
        Me.tb28 = New System.Windows.Forms.TextBox()
        Me.tb20 = New System.Windows.Forms.TextBox()
        Me.tb16x = New System.Windows.Forms.TextBox()
        Me.tb23 = New System.Windows.Forms.TextBox()
        Me.tb22 = New System.Windows.Forms.TextBox()
        Me.tb21 = New System.Windows.Forms.TextBox()
        Me.tb25 = New System.Windows.Forms.TextBox()
        Me.tb18x = New System.Windows.Forms.TextBox()
        Me.tb24 = New System.Windows.Forms.TextBox()
        Me.tb27 = New System.Windows.Forms.TextBox()
        Me.tb19 = New System.Windows.Forms.TextBox()
        Me.tb18 = New System.Windows.Forms.TextBox()
        Me.tb15x = New System.Windows.Forms.TextBox()
        Me.tb17 = New System.Windows.Forms.TextBox()
        Me.tb14x = New System.Windows.Forms.TextBox()
        Me.tb15 = New System.Windows.Forms.TextBox()
        Me.tb14 = New System.Windows.Forms.TextBox()
        Me.tb11x = New System.Windows.Forms.TextBox()
        Me.tb10x = New System.Windows.Forms.TextBox()
        Me.tb13 = New System.Windows.Forms.TextBox()
        Me.tb12 = New System.Windows.Forms.TextBox()
        Me.tb13x = New System.Windows.Forms.TextBox()
        Me.tb16 = New System.Windows.Forms.TextBox()
        Me.tb12x = New System.Windows.Forms.TextBox()
        Me.tb9x = New System.Windows.Forms.TextBox()
        Me.tb11 = New System.Windows.Forms.TextBox()
        Me.tb10 = New System.Windows.Forms.TextBox()
        Me.tb8x = New System.Windows.Forms.TextBox()
        Me.tb9 = New System.Windows.Forms.TextBox()
        Me.tb8 = New System.Windows.Forms.TextBox()
        Me.tb7x = New System.Windows.Forms.TextBox()
        Me.tb6x = New System.Windows.Forms.TextBox()
        Me.tb7 = New System.Windows.Forms.TextBox()
        Me.tb6 = New System.Windows.Forms.TextBox()
        Me.tb5 = New System.Windows.Forms.TextBox()
        Me.tb5x = New System.Windows.Forms.TextBox()
        Me.tb4 = New System.Windows.Forms.TextBox()
        Me.tb4x = New System.Windows.Forms.TextBox()
        Me.tb3 = New System.Windows.Forms.TextBox()
        Me.tb3x = New System.Windows.Forms.TextBox()
        Me.tb2 = New System.Windows.Forms.TextBox()
        Me.tb2x = New System.Windows.Forms.TextBox()
        Me.tb1x = New System.Windows.Forms.TextBox()
        Me.tb1 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Titel = New System.Windows.Forms.Label()
        Me.Panel3a = New System.Windows.Forms.Panel()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.v0b = New System.Windows.Forms.Label()
        Me.v10 = New System.Windows.Forms.Label()
        Me.v10d = New System.Windows.Forms.Label()
        Me.v0d = New System.Windows.Forms.Label()
        Me.v0c = New System.Windows.Forms.Label()
        Me.tbx = New System.Windows.Forms.TextBox()
        Me.v10c = New System.Windows.Forms.Label()
        Me.v0x = New System.Windows.Forms.Label()
        Me.v0 = New System.Windows.Forms.Label()
        Me.as1b = New System.Windows.Forms.Label()
        Me.btOef = New System.Windows.Forms.Button()
        Me.v0a = New System.Windows.Forms.Label()
        Me.v11b = New System.Windows.Forms.Label()
        Me.v11a = New System.Windows.Forms.Label()
        Me.pijl1d = New System.Windows.Forms.Label()
        Me.as1a = New System.Windows.Forms.Label()
        Me.pijl1c = New System.Windows.Forms.Label()
        Me.tb5a = New System.Windows.Forms.TextBox()
        Me.tb10a = New System.Windows.Forms.TextBox()
        Me.tb9a = New System.Windows.Forms.TextBox()
        Me.tb8a = New System.Windows.Forms.TextBox()
        Me.tb7a = New System.Windows.Forms.TextBox()
        Me.tb6a = New System.Windows.Forms.TextBox()
        Me.v10b = New System.Windows.Forms.Label()
        Me.v9b = New System.Windows.Forms.Label()
        Me.v8b = New System.Windows.Forms.Label()
        Me.v7b = New System.Windows.Forms.Label()
        Me.v6b = New System.Windows.Forms.Label()
        Me.v5b = New System.Windows.Forms.Label()
        Me.v4b = New System.Windows.Forms.Label()
        Me.v3b = New System.Windows.Forms.Label()
        Me.v2b = New System.Windows.Forms.Label()
        Me.v1b = New System.Windows.Forms.Label()
        Me.pijl1b = New System.Windows.Forms.Label()
        Me.tb4a = New System.Windows.Forms.TextBox()
        Me.tb3a = New System.Windows.Forms.TextBox()
        Me.tb2a = New System.Windows.Forms.TextBox()
        Me.tb1a = New System.Windows.Forms.TextBox()
        Me.v10a = New System.Windows.Forms.Label()
        Me.v9a = New System.Windows.Forms.Label()
        Me.v8a = New System.Windows.Forms.Label()
        Me.v7a = New System.Windows.Forms.Label()
        Me.v6a = New System.Windows.Forms.Label()
        Me.v5a = New System.Windows.Forms.Label()
        Me.v4a = New System.Windows.Forms.Label()
        Me.v3a = New System.Windows.Forms.Label()
        Me.v2a = New System.Windows.Forms.Label()
        Me.v1a = New System.Windows.Forms.Label()
        Me.pijl1a = New System.Windows.Forms.Label()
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
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.Label2 = New System.Windows.Forms.Label()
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
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1h.SuspendLayout()
        Me.Panel1f.SuspendLayout()
        Me.Panel1e.SuspendLayout()
        Me.Panel1d.SuspendLayout()
        Me.Panel1c.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        Me.Panel1g.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3a.SuspendLayout()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mn9, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(643, 22)
        Me.mn1.Text = "1.  Getallen  ordenen  van  minder  naar  meer."
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(643, 22)
        Me.mn2.Text = "2.  Getallen  ordenen  van  meer  naar  minder."
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(643, 22)
        Me.mn3.Text = "3.  Getallen  op  het  twintigveld   vinden."
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(643, 22)
        Me.mn4.Text = "4.  Getallen  ordenen  van  minder  naar  meer  met het symbool  <."
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(643, 22)
        Me.mn5.Text = "5.  Getallen  ordenen  van  meer  naar  minder  met het symbool  >."
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(643, 22)
        Me.mn6.Text = "6.  Getallen  ordenen  van  minder  naar  meer  en  omgekeerd met de symbolen  <  en  >. "
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(643, 22)
        Me.mn7.Text = "7.  Bij  één of twee getallen tot 20 de getallen ervoor, erna of ertussen  invullen."
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(643, 22)
        Me.mn8.Text = "8.  Op de aangeduide plaatsen op de getallenas de getallen invullen met aandacht voor de richting."
        Me.mn9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn9.Name = "mn9"
        Me.mn9.Size = New System.Drawing.Size(643, 22)
        Me.mn9.Text = "9.  Hoeveel tientallen  of  eenheden ?"
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(643, 22)
        Me.mnStop.Text = "     Stoppen"
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.mnRapport, Me.mnWebstek})
        Me.mnInfo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Size = New System.Drawing.Size(50, 23)
        Me.mnInfo.Text = "Info"
        Me.mnAuteur.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Size = New System.Drawing.Size(188, 22)
        Me.mnAuteur.Text = "Auteur"
        Me.mnRapport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnRapport.Name = "mnRapport"
        Me.mnRapport.Size = New System.Drawing.Size(188, 22)
        Me.mnRapport.Text = "Rapport"
        Me.mnWebstek.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Size = New System.Drawing.Size(188, 22)
        Me.mnWebstek.Text = "Webstek  CYRONO"
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel9.Location = New System.Drawing.Point(552, 9)
        Me.lbTel9.Name = "lbTel9"
        Me.lbTel9.Size = New System.Drawing.Size(16, 15)
        Me.lbTel9.TabIndex = 3703
        Me.lbTel9.Text = "0"
        Me.lbTel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel9.Visible = False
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
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(894, 644)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4312
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(924, 644)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
        Me.Timer100.Enabled = True
        Me.Timer1500.Interval = 1500
        Me.auteur1.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.auteur1.Cursor = System.Windows.Forms.Cursors.No
        Me.auteur1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur1.ForeColor = System.Drawing.Color.White
        Me.auteur1.Location = New System.Drawing.Point(860, 2)
        Me.auteur1.Name = "auteur1"
        Me.auteur1.Size = New System.Drawing.Size(24, 24)
        Me.auteur1.TabIndex = 4319
        Me.auteur1.Text = "©"
        Me.auteur1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.webstek.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.webstek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webstek.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webstek.ForeColor = System.Drawing.Color.White
        Me.webstek.Location = New System.Drawing.Point(885, 2)
        Me.webstek.Name = "webstek"
        Me.webstek.Size = New System.Drawing.Size(100, 24)
        Me.webstek.TabIndex = 4318
        Me.webstek.Text = "Piet Peeters"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(-890, 153)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(740, 356)
        Me.Panel2.TabIndex = 4325
        Me.Panel2.Visible = False
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Controls.Add(Me.getal)
        Me.Panel1.Controls.Add(Me.fout1)
        Me.Panel1.Controls.Add(Me.goed1)
        Me.Panel1.Controls.Add(Me.goed2)
        Me.Panel1.Controls.Add(Me.Panel2a)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel3a)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4326
        Me.Panel1.Visible = False
        Me.Panel1a.BackColor = System.Drawing.Color.LightGreen
        Me.Panel1a.Controls.Add(Me.lbgetal)
        Me.Panel1a.Controls.Add(Me.klikX)
        Me.Panel1a.Controls.Add(Me.btOef1a)
        Me.Panel1a.Controls.Add(Me.fout1a)
        Me.Panel1a.Controls.Add(Me.goed3a)
        Me.Panel1a.Controls.Add(Me.goed1a)
        Me.Panel1a.Controls.Add(Me.goed2a)
        Me.Panel1a.Controls.Add(Me.klikY)
        Me.Panel1a.Controls.Add(Me.Panel1h)
        Me.Panel1a.Controls.Add(Me.Panel1f)
        Me.Panel1a.Controls.Add(Me.Panel1e)
        Me.Panel1a.Controls.Add(Me.Panel1d)
        Me.Panel1a.Controls.Add(Me.Panel1c)
        Me.Panel1a.Controls.Add(Me.Panel1b)
        Me.Panel1a.Controls.Add(Me.hulp)
        Me.Panel1a.Controls.Add(Me.Panel1g)
        Me.Panel1a.Controls.Add(Me.bthulp)
        Me.Panel1a.Location = New System.Drawing.Point(3, 74)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(972, 458)
        Me.Panel1a.TabIndex = 5136
        Me.lbgetal.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lbgetal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbgetal.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbgetal.ForeColor = System.Drawing.Color.Blue
        Me.lbgetal.Location = New System.Drawing.Point(454, 208)
        Me.lbgetal.Name = "lbgetal"
        Me.lbgetal.Size = New System.Drawing.Size(64, 46)
        Me.lbgetal.TabIndex = 5162
        Me.lbgetal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbgetal.Visible = False
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.klikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klikX.Cursor = System.Windows.Forms.Cursors.No
        Me.klikX.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Blue
        Me.klikX.Location = New System.Drawing.Point(63, 205)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(850, 120)
        Me.klikX.TabIndex = 5161
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btOef1a.AutoSize = True
        Me.btOef1a.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.btOef1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef1a.ForeColor = System.Drawing.Color.Blue
        Me.btOef1a.Location = New System.Drawing.Point(371, 400)
        Me.btOef1a.Name = "btOef1a"
        Me.btOef1a.Size = New System.Drawing.Size(230, 40)
        Me.btOef1a.TabIndex = 5160
        Me.btOef1a.Text = "&Volgende  oefening"
        Me.btOef1a.UseVisualStyleBackColor = False
        Me.btOef1a.Visible = False
        Me.fout1a.BackColor = System.Drawing.Color.LightGreen
        Me.fout1a.Cursor = System.Windows.Forms.Cursors.No
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(465, 150)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 5159
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        Me.goed3a.BackColor = System.Drawing.Color.LightGreen
        Me.goed3a.Cursor = System.Windows.Forms.Cursors.No
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(450, 127)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(64, 64)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 5158
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        Me.goed1a.BackColor = System.Drawing.Color.LightGreen
        Me.goed1a.Cursor = System.Windows.Forms.Cursors.No
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(265, 135)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 5157
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        Me.goed2a.BackColor = System.Drawing.Color.LightGreen
        Me.goed2a.Cursor = System.Windows.Forms.Cursors.No
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(643, 135)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 5156
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        Me.klikY.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.klikY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klikY.Cursor = System.Windows.Forms.Cursors.No
        Me.klikY.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikY.ForeColor = System.Drawing.Color.Blue
        Me.klikY.Location = New System.Drawing.Point(63, 260)
        Me.klikY.Name = "klikY"
        Me.klikY.Size = New System.Drawing.Size(850, 52)
        Me.klikY.TabIndex = 5155
        Me.klikY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel1h.Controls.Add(Me.lab2)
        Me.Panel1h.Controls.Add(Me.lab3)
        Me.Panel1h.Controls.Add(Me.lab4)
        Me.Panel1h.Controls.Add(Me.lab5)
        Me.Panel1h.Controls.Add(Me.lab6)
        Me.Panel1h.Controls.Add(Me.lab7)
        Me.Panel1h.Controls.Add(Me.lab8)
        Me.Panel1h.Controls.Add(Me.lab9)
        Me.Panel1h.Controls.Add(Me.lab10)
        Me.Panel1h.Controls.Add(Me.lab1)
        Me.Panel1h.Location = New System.Drawing.Point(65, 253)
        Me.Panel1h.Name = "Panel1h"
        Me.Panel1h.Size = New System.Drawing.Size(850, 60)
        Me.Panel1h.TabIndex = 5154
        Me.lab2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab2.ForeColor = System.Drawing.Color.Blue
        Me.lab2.Location = New System.Drawing.Point(87, 6)
        Me.lab2.Name = "lab2"
        Me.lab2.Size = New System.Drawing.Size(84, 50)
        Me.lab2.TabIndex = 30
        Me.lab2.Text = "16"
        Me.lab2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab3.ForeColor = System.Drawing.Color.Blue
        Me.lab3.Location = New System.Drawing.Point(172, 6)
        Me.lab3.Name = "lab3"
        Me.lab3.Size = New System.Drawing.Size(84, 50)
        Me.lab3.TabIndex = 29
        Me.lab3.Text = "4"
        Me.lab3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab4.ForeColor = System.Drawing.Color.Blue
        Me.lab4.Location = New System.Drawing.Point(257, 6)
        Me.lab4.Name = "lab4"
        Me.lab4.Size = New System.Drawing.Size(84, 50)
        Me.lab4.TabIndex = 28
        Me.lab4.Text = "9"
        Me.lab4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab5.ForeColor = System.Drawing.Color.Blue
        Me.lab5.Location = New System.Drawing.Point(342, 6)
        Me.lab5.Name = "lab5"
        Me.lab5.Size = New System.Drawing.Size(84, 50)
        Me.lab5.TabIndex = 27
        Me.lab5.Text = "17"
        Me.lab5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab6.ForeColor = System.Drawing.Color.Blue
        Me.lab6.Location = New System.Drawing.Point(427, 6)
        Me.lab6.Name = "lab6"
        Me.lab6.Size = New System.Drawing.Size(84, 50)
        Me.lab6.TabIndex = 26
        Me.lab6.Text = "13"
        Me.lab6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab7.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab7.ForeColor = System.Drawing.Color.Blue
        Me.lab7.Location = New System.Drawing.Point(511, 6)
        Me.lab7.Name = "lab7"
        Me.lab7.Size = New System.Drawing.Size(84, 50)
        Me.lab7.TabIndex = 25
        Me.lab7.Text = "1"
        Me.lab7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab8.ForeColor = System.Drawing.Color.Blue
        Me.lab8.Location = New System.Drawing.Point(595, 6)
        Me.lab8.Name = "lab8"
        Me.lab8.Size = New System.Drawing.Size(84, 50)
        Me.lab8.TabIndex = 24
        Me.lab8.Text = "10"
        Me.lab8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab9.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab9.ForeColor = System.Drawing.Color.Blue
        Me.lab9.Location = New System.Drawing.Point(679, 6)
        Me.lab9.Name = "lab9"
        Me.lab9.Size = New System.Drawing.Size(84, 50)
        Me.lab9.TabIndex = 23
        Me.lab9.Text = "18"
        Me.lab9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab10.ForeColor = System.Drawing.Color.Blue
        Me.lab10.Location = New System.Drawing.Point(764, 6)
        Me.lab10.Name = "lab10"
        Me.lab10.Size = New System.Drawing.Size(84, 50)
        Me.lab10.TabIndex = 22
        Me.lab10.Text = "11"
        Me.lab10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lab1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lab1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab1.ForeColor = System.Drawing.Color.Blue
        Me.lab1.Location = New System.Drawing.Point(3, 6)
        Me.lab1.Name = "lab1"
        Me.lab1.Size = New System.Drawing.Size(84, 50)
        Me.lab1.TabIndex = 21
        Me.lab1.Text = "2"
        Me.lab1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel1f.Controls.Add(Me.tb10b)
        Me.Panel1f.Controls.Add(Me.tb9b)
        Me.Panel1f.Controls.Add(Me.tb8b)
        Me.Panel1f.Controls.Add(Me.tb7b)
        Me.Panel1f.Controls.Add(Me.tb6b)
        Me.Panel1f.Controls.Add(Me.tb5b)
        Me.Panel1f.Controls.Add(Me.tb4b)
        Me.Panel1f.Controls.Add(Me.tb3b)
        Me.Panel1f.Controls.Add(Me.tb2b)
        Me.Panel1f.Controls.Add(Me.tb1b)
        Me.Panel1f.Location = New System.Drawing.Point(65, 330)
        Me.Panel1f.Name = "Panel1f"
        Me.Panel1f.Size = New System.Drawing.Size(850, 60)
        Me.Panel1f.TabIndex = 3004
        Me.tb10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10b.ForeColor = System.Drawing.Color.Red
        Me.tb10b.Location = New System.Drawing.Point(778, 1)
        Me.tb10b.Name = "tb10b"
        Me.tb10b.Size = New System.Drawing.Size(60, 50)
        Me.tb10b.TabIndex = 3007
        Me.tb10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9b.ForeColor = System.Drawing.Color.Red
        Me.tb9b.Location = New System.Drawing.Point(693, 1)
        Me.tb9b.Name = "tb9b"
        Me.tb9b.Size = New System.Drawing.Size(60, 50)
        Me.tb9b.TabIndex = 3006
        Me.tb9b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8b.ForeColor = System.Drawing.Color.Red
        Me.tb8b.Location = New System.Drawing.Point(608, 1)
        Me.tb8b.Name = "tb8b"
        Me.tb8b.Size = New System.Drawing.Size(60, 50)
        Me.tb8b.TabIndex = 3005
        Me.tb8b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7b.ForeColor = System.Drawing.Color.Red
        Me.tb7b.Location = New System.Drawing.Point(523, 1)
        Me.tb7b.Name = "tb7b"
        Me.tb7b.Size = New System.Drawing.Size(60, 50)
        Me.tb7b.TabIndex = 3004
        Me.tb7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6b.ForeColor = System.Drawing.Color.Red
        Me.tb6b.Location = New System.Drawing.Point(438, 1)
        Me.tb6b.Name = "tb6b"
        Me.tb6b.Size = New System.Drawing.Size(60, 50)
        Me.tb6b.TabIndex = 3003
        Me.tb6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5b.ForeColor = System.Drawing.Color.Red
        Me.tb5b.Location = New System.Drawing.Point(353, 1)
        Me.tb5b.Name = "tb5b"
        Me.tb5b.Size = New System.Drawing.Size(60, 50)
        Me.tb5b.TabIndex = 3002
        Me.tb5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4b.ForeColor = System.Drawing.Color.Red
        Me.tb4b.Location = New System.Drawing.Point(268, 1)
        Me.tb4b.Name = "tb4b"
        Me.tb4b.Size = New System.Drawing.Size(60, 50)
        Me.tb4b.TabIndex = 3001
        Me.tb4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3b.ForeColor = System.Drawing.Color.Red
        Me.tb3b.Location = New System.Drawing.Point(183, 1)
        Me.tb3b.Name = "tb3b"
        Me.tb3b.Size = New System.Drawing.Size(60, 50)
        Me.tb3b.TabIndex = 3000
        Me.tb3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2b.ForeColor = System.Drawing.Color.Red
        Me.tb2b.Location = New System.Drawing.Point(98, 1)
        Me.tb2b.Name = "tb2b"
        Me.tb2b.Size = New System.Drawing.Size(60, 50)
        Me.tb2b.TabIndex = 2999
        Me.tb2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1b.ForeColor = System.Drawing.Color.Red
        Me.tb1b.Location = New System.Drawing.Point(13, 1)
        Me.tb1b.Name = "tb1b"
        Me.tb1b.Size = New System.Drawing.Size(60, 50)
        Me.tb1b.TabIndex = 2998
        Me.tb1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel1e.Controls.Add(Me.lb011)
        Me.Panel1e.Controls.Add(Me.lb12)
        Me.Panel1e.Controls.Add(Me.lb13)
        Me.Panel1e.Controls.Add(Me.lb14)
        Me.Panel1e.Controls.Add(Me.lb15)
        Me.Panel1e.Controls.Add(Me.lb16)
        Me.Panel1e.Controls.Add(Me.lb17)
        Me.Panel1e.Controls.Add(Me.lb18)
        Me.Panel1e.Controls.Add(Me.lb19)
        Me.Panel1e.Controls.Add(Me.lb20)
        Me.Panel1e.Controls.Add(Me.lb11)
        Me.Panel1e.Location = New System.Drawing.Point(65, 258)
        Me.Panel1e.Name = "Panel1e"
        Me.Panel1e.Size = New System.Drawing.Size(850, 60)
        Me.Panel1e.TabIndex = 5149
        Me.lb011.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb011.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb011.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb011.ForeColor = System.Drawing.Color.Blue
        Me.lb011.Location = New System.Drawing.Point(0, 5)
        Me.lb011.Name = "lb011"
        Me.lb011.Size = New System.Drawing.Size(84, 50)
        Me.lb011.TabIndex = 2465
        Me.lb011.Text = "15"
        Me.lb011.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb12.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Blue
        Me.lb12.Location = New System.Drawing.Point(84, 5)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(84, 50)
        Me.lb12.TabIndex = 2464
        Me.lb12.Text = "8"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb13.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Blue
        Me.lb13.Location = New System.Drawing.Point(169, 5)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(84, 50)
        Me.lb13.TabIndex = 2463
        Me.lb13.Text = "20"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb14.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Blue
        Me.lb14.Location = New System.Drawing.Point(254, 5)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(84, 50)
        Me.lb14.TabIndex = 2462
        Me.lb14.Text = "12"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb15.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Blue
        Me.lb15.Location = New System.Drawing.Point(339, 5)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(84, 50)
        Me.lb15.TabIndex = 2461
        Me.lb15.Text = "3"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb16.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Blue
        Me.lb16.Location = New System.Drawing.Point(424, 5)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(84, 50)
        Me.lb16.TabIndex = 2460
        Me.lb16.Text = "6"
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb17.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb17.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Blue
        Me.lb17.Location = New System.Drawing.Point(509, 5)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(84, 50)
        Me.lb17.TabIndex = 2459
        Me.lb17.Text = "19"
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb18.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb18.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Blue
        Me.lb18.Location = New System.Drawing.Point(594, 5)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(84, 50)
        Me.lb18.TabIndex = 2458
        Me.lb18.Text = "7"
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb19.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb19.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Blue
        Me.lb19.Location = New System.Drawing.Point(679, 5)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(84, 50)
        Me.lb19.TabIndex = 2457
        Me.lb19.Text = "14"
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb20.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb20.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Blue
        Me.lb20.Location = New System.Drawing.Point(763, 5)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(84, 50)
        Me.lb20.TabIndex = 2456
        Me.lb20.Text = "5"
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb11.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Blue
        Me.lb11.Location = New System.Drawing.Point(0, -83)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(84, 50)
        Me.lb11.TabIndex = 2455
        Me.lb11.Text = "15"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel1d.Controls.Add(Me.lb2)
        Me.Panel1d.Controls.Add(Me.lb3)
        Me.Panel1d.Controls.Add(Me.lb4)
        Me.Panel1d.Controls.Add(Me.lb5)
        Me.Panel1d.Controls.Add(Me.lb6)
        Me.Panel1d.Controls.Add(Me.lb7)
        Me.Panel1d.Controls.Add(Me.lb8)
        Me.Panel1d.Controls.Add(Me.lb9)
        Me.Panel1d.Controls.Add(Me.lb10)
        Me.Panel1d.Controls.Add(Me.lb1)
        Me.Panel1d.Location = New System.Drawing.Point(65, 200)
        Me.Panel1d.Name = "Panel1d"
        Me.Panel1d.Size = New System.Drawing.Size(850, 60)
        Me.Panel1d.TabIndex = 5148
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Location = New System.Drawing.Point(85, 6)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(84, 50)
        Me.lb2.TabIndex = 30
        Me.lb2.Text = "16"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Location = New System.Drawing.Point(170, 6)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(84, 50)
        Me.lb3.TabIndex = 29
        Me.lb3.Text = "4"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Location = New System.Drawing.Point(255, 6)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(84, 50)
        Me.lb4.TabIndex = 28
        Me.lb4.Text = "9"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Location = New System.Drawing.Point(340, 6)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(84, 50)
        Me.lb5.TabIndex = 27
        Me.lb5.Text = "17"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Location = New System.Drawing.Point(425, 6)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(84, 50)
        Me.lb6.TabIndex = 26
        Me.lb6.Text = "13"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Location = New System.Drawing.Point(510, 5)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(84, 50)
        Me.lb7.TabIndex = 25
        Me.lb7.Text = "1"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Location = New System.Drawing.Point(594, 5)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(84, 50)
        Me.lb8.TabIndex = 24
        Me.lb8.Text = "10"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Location = New System.Drawing.Point(679, 5)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(84, 50)
        Me.lb9.TabIndex = 23
        Me.lb9.Text = "18"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Location = New System.Drawing.Point(764, 5)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(84, 50)
        Me.lb10.TabIndex = 22
        Me.lb10.Text = "11"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Location = New System.Drawing.Point(1, 6)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(84, 50)
        Me.lb1.TabIndex = 21
        Me.lb1.Text = "2"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel1c.Controls.Add(Me.lb20a)
        Me.Panel1c.Controls.Add(Me.lb11a)
        Me.Panel1c.Controls.Add(Me.lb12a)
        Me.Panel1c.Controls.Add(Me.lb13a)
        Me.Panel1c.Controls.Add(Me.lb14a)
        Me.Panel1c.Controls.Add(Me.lb15a)
        Me.Panel1c.Controls.Add(Me.lb16a)
        Me.Panel1c.Controls.Add(Me.lb17a)
        Me.Panel1c.Controls.Add(Me.lb18a)
        Me.Panel1c.Controls.Add(Me.lb19a)
        Me.Panel1c.Location = New System.Drawing.Point(65, 63)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(850, 60)
        Me.Panel1c.TabIndex = 5147
        Me.lb20a.BackColor = System.Drawing.Color.Aqua
        Me.lb20a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb20a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20a.ForeColor = System.Drawing.Color.Red
        Me.lb20a.Location = New System.Drawing.Point(763, 3)
        Me.lb20a.Name = "lb20a"
        Me.lb20a.Size = New System.Drawing.Size(84, 50)
        Me.lb20a.TabIndex = 2454
        Me.lb20a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb11a.BackColor = System.Drawing.Color.Aqua
        Me.lb11a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb11a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a.ForeColor = System.Drawing.Color.Red
        Me.lb11a.Location = New System.Drawing.Point(3, 3)
        Me.lb11a.Name = "lb11a"
        Me.lb11a.Size = New System.Drawing.Size(84, 50)
        Me.lb11a.TabIndex = 2453
        Me.lb11a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb12a.BackColor = System.Drawing.Color.Aqua
        Me.lb12a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb12a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a.ForeColor = System.Drawing.Color.Red
        Me.lb12a.Location = New System.Drawing.Point(87, 3)
        Me.lb12a.Name = "lb12a"
        Me.lb12a.Size = New System.Drawing.Size(84, 50)
        Me.lb12a.TabIndex = 2452
        Me.lb12a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb13a.BackColor = System.Drawing.Color.Aqua
        Me.lb13a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb13a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13a.ForeColor = System.Drawing.Color.Red
        Me.lb13a.Location = New System.Drawing.Point(172, 3)
        Me.lb13a.Name = "lb13a"
        Me.lb13a.Size = New System.Drawing.Size(84, 50)
        Me.lb13a.TabIndex = 2451
        Me.lb13a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb14a.BackColor = System.Drawing.Color.Aqua
        Me.lb14a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb14a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14a.ForeColor = System.Drawing.Color.Red
        Me.lb14a.Location = New System.Drawing.Point(257, 3)
        Me.lb14a.Name = "lb14a"
        Me.lb14a.Size = New System.Drawing.Size(84, 50)
        Me.lb14a.TabIndex = 2450
        Me.lb14a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb15a.BackColor = System.Drawing.Color.Aqua
        Me.lb15a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb15a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15a.ForeColor = System.Drawing.Color.Red
        Me.lb15a.Location = New System.Drawing.Point(341, 3)
        Me.lb15a.Name = "lb15a"
        Me.lb15a.Size = New System.Drawing.Size(84, 50)
        Me.lb15a.TabIndex = 2449
        Me.lb15a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb16a.BackColor = System.Drawing.Color.Aqua
        Me.lb16a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb16a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16a.ForeColor = System.Drawing.Color.Red
        Me.lb16a.Location = New System.Drawing.Point(425, 3)
        Me.lb16a.Name = "lb16a"
        Me.lb16a.Size = New System.Drawing.Size(84, 50)
        Me.lb16a.TabIndex = 2448
        Me.lb16a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb17a.BackColor = System.Drawing.Color.Aqua
        Me.lb17a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb17a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17a.ForeColor = System.Drawing.Color.Red
        Me.lb17a.Location = New System.Drawing.Point(509, 3)
        Me.lb17a.Name = "lb17a"
        Me.lb17a.Size = New System.Drawing.Size(84, 50)
        Me.lb17a.TabIndex = 2447
        Me.lb17a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb18a.BackColor = System.Drawing.Color.Aqua
        Me.lb18a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb18a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18a.ForeColor = System.Drawing.Color.Red
        Me.lb18a.Location = New System.Drawing.Point(593, 3)
        Me.lb18a.Name = "lb18a"
        Me.lb18a.Size = New System.Drawing.Size(84, 50)
        Me.lb18a.TabIndex = 2446
        Me.lb18a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb19a.BackColor = System.Drawing.Color.Aqua
        Me.lb19a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb19a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19a.ForeColor = System.Drawing.Color.Red
        Me.lb19a.Location = New System.Drawing.Point(678, 3)
        Me.lb19a.Name = "lb19a"
        Me.lb19a.Size = New System.Drawing.Size(84, 50)
        Me.lb19a.TabIndex = 2445
        Me.lb19a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel1b.Controls.Add(Me.lb10a)
        Me.Panel1b.Controls.Add(Me.lb1a)
        Me.Panel1b.Controls.Add(Me.lb2a)
        Me.Panel1b.Controls.Add(Me.lb3a)
        Me.Panel1b.Controls.Add(Me.lb4a)
        Me.Panel1b.Controls.Add(Me.lb5a)
        Me.Panel1b.Controls.Add(Me.lb6a)
        Me.Panel1b.Controls.Add(Me.lb7a)
        Me.Panel1b.Controls.Add(Me.lb8a)
        Me.Panel1b.Controls.Add(Me.lb9a)
        Me.Panel1b.Location = New System.Drawing.Point(67, 1)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(850, 60)
        Me.Panel1b.TabIndex = 5146
        Me.lb10a.BackColor = System.Drawing.Color.Aqua
        Me.lb10a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb10a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Red
        Me.lb10a.Location = New System.Drawing.Point(760, 9)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(84, 50)
        Me.lb10a.TabIndex = 2443
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb1a.BackColor = System.Drawing.Color.Aqua
        Me.lb1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Red
        Me.lb1a.Location = New System.Drawing.Point(3, 9)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(84, 50)
        Me.lb1a.TabIndex = 2442
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb2a.BackColor = System.Drawing.Color.Aqua
        Me.lb2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Red
        Me.lb2a.Location = New System.Drawing.Point(87, 9)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(84, 50)
        Me.lb2a.TabIndex = 2441
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb3a.BackColor = System.Drawing.Color.Aqua
        Me.lb3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Red
        Me.lb3a.Location = New System.Drawing.Point(171, 9)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(84, 50)
        Me.lb3a.TabIndex = 2440
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb4a.BackColor = System.Drawing.Color.Aqua
        Me.lb4a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Red
        Me.lb4a.Location = New System.Drawing.Point(255, 9)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(84, 50)
        Me.lb4a.TabIndex = 2439
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb5a.BackColor = System.Drawing.Color.Aqua
        Me.lb5a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Red
        Me.lb5a.Location = New System.Drawing.Point(339, 9)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(84, 50)
        Me.lb5a.TabIndex = 2438
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb6a.BackColor = System.Drawing.Color.Aqua
        Me.lb6a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb6a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Red
        Me.lb6a.Location = New System.Drawing.Point(423, 9)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(84, 50)
        Me.lb6a.TabIndex = 2437
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb7a.BackColor = System.Drawing.Color.Aqua
        Me.lb7a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb7a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Red
        Me.lb7a.Location = New System.Drawing.Point(507, 9)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(84, 50)
        Me.lb7a.TabIndex = 2436
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb8a.BackColor = System.Drawing.Color.Aqua
        Me.lb8a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb8a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Red
        Me.lb8a.Location = New System.Drawing.Point(591, 9)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(84, 50)
        Me.lb8a.TabIndex = 2435
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb9a.BackColor = System.Drawing.Color.Aqua
        Me.lb9a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb9a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Red
        Me.lb9a.Location = New System.Drawing.Point(675, 9)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(84, 50)
        Me.lb9a.TabIndex = 2434
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.hulp.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.hulp.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.hulp.Location = New System.Drawing.Point(69, 124)
        Me.hulp.Name = "hulp"
        Me.hulp.Size = New System.Drawing.Size(840, 76)
        Me.hulp.TabIndex = 5145
        Me.hulp.Text = "    20  >  19  >  18  >  17  >  16  >  15  >  14  >  13  >  12  >  11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   10  >     9  >     8  >   7  >    6  >    5  >    4  >    3  >    2  >   1"
        Me.hulp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp.Visible = False
        Me.Panel1g.BackColor = System.Drawing.Color.Blue
        Me.Panel1g.Controls.Add(Me.eenheid)
        Me.Panel1g.Controls.Add(Me.tiental)
        Me.Panel1g.Location = New System.Drawing.Point(454, 12)
        Me.Panel1g.Name = "Panel1g"
        Me.Panel1g.Size = New System.Drawing.Size(63, 47)
        Me.Panel1g.TabIndex = 3004
        Me.Panel1g.Visible = False
        Me.eenheid.BackColor = System.Drawing.Color.Aqua
        Me.eenheid.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eenheid.ForeColor = System.Drawing.Color.Black
        Me.eenheid.Location = New System.Drawing.Point(32, 2)
        Me.eenheid.Name = "eenheid"
        Me.eenheid.Size = New System.Drawing.Size(29, 43)
        Me.eenheid.TabIndex = 2969
        Me.eenheid.Text = "0"
        Me.eenheid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tiental.BackColor = System.Drawing.Color.Aqua
        Me.tiental.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiental.ForeColor = System.Drawing.Color.Red
        Me.tiental.Location = New System.Drawing.Point(2, 2)
        Me.tiental.Name = "tiental"
        Me.tiental.Size = New System.Drawing.Size(30, 43)
        Me.tiental.TabIndex = 2968
        Me.tiental.Text = "2"
        Me.tiental.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bthulp.AutoSize = True
        Me.bthulp.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.bthulp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bthulp.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bthulp.ForeColor = System.Drawing.Color.Red
        Me.bthulp.Location = New System.Drawing.Point(429, 381)
        Me.bthulp.Name = "bthulp"
        Me.bthulp.Size = New System.Drawing.Size(120, 45)
        Me.bthulp.TabIndex = 1898
        Me.bthulp.Text = "h u l p"
        Me.bthulp.UseVisualStyleBackColor = False
        Me.bthulp.Visible = False
        Me.getal.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.getal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.getal.Cursor = System.Windows.Forms.Cursors.No
        Me.getal.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getal.ForeColor = System.Drawing.Color.White
        Me.getal.Location = New System.Drawing.Point(457, 95)
        Me.getal.Name = "getal"
        Me.getal.Size = New System.Drawing.Size(64, 48)
        Me.getal.TabIndex = 5135
        Me.getal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.getal.Visible = False
        Me.fout1.BackColor = System.Drawing.Color.LightGreen
        Me.fout1.Cursor = System.Windows.Forms.Cursors.No
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(468, 154)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 5134
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        Me.goed1.BackColor = System.Drawing.Color.LightGreen
        Me.goed1.Cursor = System.Windows.Forms.Cursors.No
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(275, 86)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 5132
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        Me.goed2.BackColor = System.Drawing.Color.LightGreen
        Me.goed2.Cursor = System.Windows.Forms.Cursors.No
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(646, 86)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 5131
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        Me.Panel2a.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2a.Controls.Add(Me.tb29)
        Me.Panel2a.Controls.Add(Me.tb17x)
        Me.Panel2a.Controls.Add(Me.tb30)
        Me.Panel2a.Controls.Add(Me.tb26)
        Me.Panel2a.Controls.Add(Me.tb19x)
        Me.Panel2a.Controls.Add(Me.tb28)
        Me.Panel2a.Controls.Add(Me.tb20)
        Me.Panel2a.Controls.Add(Me.tb16x)
        Me.Panel2a.Controls.Add(Me.tb23)
        Me.Panel2a.Controls.Add(Me.tb22)
        Me.Panel2a.Controls.Add(Me.tb21)
        Me.Panel2a.Controls.Add(Me.tb25)
        Me.Panel2a.Controls.Add(Me.tb18x)
        Me.Panel2a.Controls.Add(Me.tb24)
        Me.Panel2a.Controls.Add(Me.tb27)
        Me.Panel2a.Controls.Add(Me.tb19)
        Me.Panel2a.Controls.Add(Me.tb18)
        Me.Panel2a.Controls.Add(Me.tb15x)
        Me.Panel2a.Controls.Add(Me.tb17)
        Me.Panel2a.Controls.Add(Me.tb14x)
        Me.Panel2a.Controls.Add(Me.tb15)
        Me.Panel2a.Controls.Add(Me.tb14)
        Me.Panel2a.Controls.Add(Me.tb11x)
        Me.Panel2a.Controls.Add(Me.tb10x)
        Me.Panel2a.Controls.Add(Me.tb13)
        Me.Panel2a.Controls.Add(Me.tb12)
        Me.Panel2a.Controls.Add(Me.tb13x)
        Me.Panel2a.Controls.Add(Me.tb16)
        Me.Panel2a.Controls.Add(Me.tb12x)
        Me.Panel2a.Controls.Add(Me.tb9x)
        Me.Panel2a.Controls.Add(Me.tb11)
        Me.Panel2a.Controls.Add(Me.tb10)
        Me.Panel2a.Controls.Add(Me.tb8x)
        Me.Panel2a.Controls.Add(Me.tb9)
        Me.Panel2a.Controls.Add(Me.tb8)
        Me.Panel2a.Controls.Add(Me.tb7x)
        Me.Panel2a.Controls.Add(Me.tb6x)
        Me.Panel2a.Controls.Add(Me.tb7)
        Me.Panel2a.Controls.Add(Me.tb6)
        Me.Panel2a.Controls.Add(Me.tb5)
        Me.Panel2a.Controls.Add(Me.tb5x)
        Me.Panel2a.Controls.Add(Me.tb4)
        Me.Panel2a.Controls.Add(Me.tb4x)
        Me.Panel2a.Controls.Add(Me.tb3)
        Me.Panel2a.Controls.Add(Me.tb3x)
        Me.Panel2a.Controls.Add(Me.tb2)
        Me.Panel2a.Controls.Add(Me.tb2x)
        Me.Panel2a.Controls.Add(Me.tb1x)
        Me.Panel2a.Controls.Add(Me.tb1)
        Me.Panel2a.Location = New System.Drawing.Point(3, 74)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(972, 458)
        Me.Panel2a.TabIndex = 5130
        Me.tb29.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb29.ForeColor = System.Drawing.Color.Red
        Me.tb29.Location = New System.Drawing.Point(848, 369)
        Me.tb29.Name = "tb29"
        Me.tb29.Size = New System.Drawing.Size(50, 32)
        Me.tb29.TabIndex = 2507
        Me.tb29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb17x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb17x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17x.ForeColor = System.Drawing.Color.Blue
        Me.tb17x.Location = New System.Drawing.Point(848, 263)
        Me.tb17x.Name = "tb17x"
        Me.tb17x.Size = New System.Drawing.Size(50, 32)
        Me.tb17x.TabIndex = 2506
        Me.tb17x.Text = "18"
        Me.tb17x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb30.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb30.ForeColor = System.Drawing.Color.Red
        Me.tb30.Location = New System.Drawing.Point(898, 369)
        Me.tb30.Name = "tb30"
        Me.tb30.Size = New System.Drawing.Size(50, 32)
        Me.tb30.TabIndex = 2505
        Me.tb30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb26.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb26.ForeColor = System.Drawing.Color.Red
        Me.tb26.Location = New System.Drawing.Point(848, 317)
        Me.tb26.Name = "tb26"
        Me.tb26.Size = New System.Drawing.Size(50, 32)
        Me.tb26.TabIndex = 2504
        Me.tb26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb19x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb19x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19x.ForeColor = System.Drawing.Color.Blue
        Me.tb19x.Location = New System.Drawing.Point(798, 369)
        Me.tb19x.Name = "tb19x"
        Me.tb19x.Size = New System.Drawing.Size(50, 32)
        Me.tb19x.TabIndex = 2503
        Me.tb19x.Text = "14"
        Me.tb19x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb28.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb28.ForeColor = System.Drawing.Color.Red
        Me.tb28.Location = New System.Drawing.Point(748, 369)
        Me.tb28.Name = "tb28"
        Me.tb28.Size = New System.Drawing.Size(50, 32)
        Me.tb28.TabIndex = 2502
        Me.tb28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20.ForeColor = System.Drawing.Color.Red
        Me.tb20.Location = New System.Drawing.Point(848, 207)
        Me.tb20.Name = "tb20"
        Me.tb20.Size = New System.Drawing.Size(50, 32)
        Me.tb20.TabIndex = 2501
        Me.tb20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb16x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb16x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16x.ForeColor = System.Drawing.Color.Blue
        Me.tb16x.Location = New System.Drawing.Point(798, 207)
        Me.tb16x.Name = "tb16x"
        Me.tb16x.Size = New System.Drawing.Size(50, 32)
        Me.tb16x.TabIndex = 2500
        Me.tb16x.Text = "16"
        Me.tb16x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb23.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb23.ForeColor = System.Drawing.Color.Red
        Me.tb23.Location = New System.Drawing.Point(798, 263)
        Me.tb23.Name = "tb23"
        Me.tb23.Size = New System.Drawing.Size(50, 32)
        Me.tb23.TabIndex = 2499
        Me.tb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb22.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb22.ForeColor = System.Drawing.Color.Red
        Me.tb22.Location = New System.Drawing.Point(748, 263)
        Me.tb22.Name = "tb22"
        Me.tb22.Size = New System.Drawing.Size(50, 32)
        Me.tb22.TabIndex = 2498
        Me.tb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb21.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb21.ForeColor = System.Drawing.Color.Red
        Me.tb21.Location = New System.Drawing.Point(698, 263)
        Me.tb21.Name = "tb21"
        Me.tb21.Size = New System.Drawing.Size(50, 32)
        Me.tb21.TabIndex = 2497
        Me.tb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb25.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb25.ForeColor = System.Drawing.Color.Red
        Me.tb25.Location = New System.Drawing.Point(798, 317)
        Me.tb25.Name = "tb25"
        Me.tb25.Size = New System.Drawing.Size(50, 32)
        Me.tb25.TabIndex = 2496
        Me.tb25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb18x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb18x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18x.ForeColor = System.Drawing.Color.Blue
        Me.tb18x.Location = New System.Drawing.Point(748, 317)
        Me.tb18x.Name = "tb18x"
        Me.tb18x.Size = New System.Drawing.Size(50, 32)
        Me.tb18x.TabIndex = 2495
        Me.tb18x.Text = "17"
        Me.tb18x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb24.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb24.ForeColor = System.Drawing.Color.Red
        Me.tb24.Location = New System.Drawing.Point(698, 317)
        Me.tb24.Name = "tb24"
        Me.tb24.Size = New System.Drawing.Size(50, 32)
        Me.tb24.TabIndex = 2494
        Me.tb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb27.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb27.ForeColor = System.Drawing.Color.Red
        Me.tb27.Location = New System.Drawing.Point(698, 369)
        Me.tb27.Name = "tb27"
        Me.tb27.Size = New System.Drawing.Size(50, 32)
        Me.tb27.TabIndex = 2493
        Me.tb27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19.ForeColor = System.Drawing.Color.Red
        Me.tb19.Location = New System.Drawing.Point(748, 207)
        Me.tb19.Name = "tb19"
        Me.tb19.Size = New System.Drawing.Size(50, 32)
        Me.tb19.TabIndex = 2492
        Me.tb19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18.ForeColor = System.Drawing.Color.Red
        Me.tb18.Location = New System.Drawing.Point(698, 207)
        Me.tb18.Name = "tb18"
        Me.tb18.Size = New System.Drawing.Size(50, 32)
        Me.tb18.TabIndex = 2491
        Me.tb18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb15x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb15x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15x.ForeColor = System.Drawing.Color.Blue
        Me.tb15x.Location = New System.Drawing.Point(798, 153)
        Me.tb15x.Name = "tb15x"
        Me.tb15x.Size = New System.Drawing.Size(50, 32)
        Me.tb15x.TabIndex = 2490
        Me.tb15x.Text = "20"
        Me.tb15x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17.ForeColor = System.Drawing.Color.Red
        Me.tb17.Location = New System.Drawing.Point(748, 153)
        Me.tb17.Name = "tb17"
        Me.tb17.Size = New System.Drawing.Size(50, 32)
        Me.tb17.TabIndex = 2489
        Me.tb17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb14x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb14x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14x.ForeColor = System.Drawing.Color.Blue
        Me.tb14x.Location = New System.Drawing.Point(698, 153)
        Me.tb14x.Name = "tb14x"
        Me.tb14x.Size = New System.Drawing.Size(50, 32)
        Me.tb14x.TabIndex = 2488
        Me.tb14x.Text = "18"
        Me.tb14x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15.ForeColor = System.Drawing.Color.Red
        Me.tb15.Location = New System.Drawing.Point(458, 369)
        Me.tb15.Name = "tb15"
        Me.tb15.Size = New System.Drawing.Size(50, 32)
        Me.tb15.TabIndex = 2487
        Me.tb15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14.ForeColor = System.Drawing.Color.Red
        Me.tb14.Location = New System.Drawing.Point(408, 369)
        Me.tb14.Name = "tb14"
        Me.tb14.Size = New System.Drawing.Size(50, 32)
        Me.tb14.TabIndex = 2486
        Me.tb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb11x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb11x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11x.ForeColor = System.Drawing.Color.Blue
        Me.tb11x.Location = New System.Drawing.Point(358, 369)
        Me.tb11x.Name = "tb11x"
        Me.tb11x.Size = New System.Drawing.Size(50, 32)
        Me.tb11x.TabIndex = 2485
        Me.tb11x.Text = "15"
        Me.tb11x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb10x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10x.ForeColor = System.Drawing.Color.Blue
        Me.tb10x.Location = New System.Drawing.Point(460, 317)
        Me.tb10x.Name = "tb10x"
        Me.tb10x.Size = New System.Drawing.Size(50, 32)
        Me.tb10x.TabIndex = 2484
        Me.tb10x.Text = "15"
        Me.tb10x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13.ForeColor = System.Drawing.Color.Red
        Me.tb13.Location = New System.Drawing.Point(410, 317)
        Me.tb13.Name = "tb13"
        Me.tb13.Size = New System.Drawing.Size(50, 32)
        Me.tb13.TabIndex = 2483
        Me.tb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12.ForeColor = System.Drawing.Color.Red
        Me.tb12.Location = New System.Drawing.Point(360, 317)
        Me.tb12.Name = "tb12"
        Me.tb12.Size = New System.Drawing.Size(50, 32)
        Me.tb12.TabIndex = 2482
        Me.tb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb13x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb13x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13x.ForeColor = System.Drawing.Color.Blue
        Me.tb13x.Location = New System.Drawing.Point(798, 99)
        Me.tb13x.Name = "tb13x"
        Me.tb13x.Size = New System.Drawing.Size(50, 32)
        Me.tb13x.TabIndex = 2481
        Me.tb13x.Text = "18"
        Me.tb13x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16.ForeColor = System.Drawing.Color.Red
        Me.tb16.Location = New System.Drawing.Point(748, 99)
        Me.tb16.Name = "tb16"
        Me.tb16.Size = New System.Drawing.Size(50, 32)
        Me.tb16.TabIndex = 2480
        Me.tb16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb12x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb12x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12x.ForeColor = System.Drawing.Color.Blue
        Me.tb12x.Location = New System.Drawing.Point(698, 99)
        Me.tb12x.Name = "tb12x"
        Me.tb12x.Size = New System.Drawing.Size(50, 32)
        Me.tb12x.TabIndex = 2479
        Me.tb12x.Text = "16"
        Me.tb12x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9x.ForeColor = System.Drawing.Color.Blue
        Me.tb9x.Location = New System.Drawing.Point(410, 263)
        Me.tb9x.Name = "tb9x"
        Me.tb9x.Size = New System.Drawing.Size(50, 32)
        Me.tb9x.TabIndex = 2478
        Me.tb9x.Text = "19"
        Me.tb9x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11.ForeColor = System.Drawing.Color.Red
        Me.tb11.Location = New System.Drawing.Point(360, 263)
        Me.tb11.Name = "tb11"
        Me.tb11.Size = New System.Drawing.Size(50, 32)
        Me.tb11.TabIndex = 2477
        Me.tb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10.ForeColor = System.Drawing.Color.Red
        Me.tb10.Location = New System.Drawing.Point(410, 207)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(50, 32)
        Me.tb10.TabIndex = 2476
        Me.tb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8x.ForeColor = System.Drawing.Color.Blue
        Me.tb8x.Location = New System.Drawing.Point(360, 207)
        Me.tb8x.Name = "tb8x"
        Me.tb8x.Size = New System.Drawing.Size(50, 32)
        Me.tb8x.TabIndex = 2475
        Me.tb8x.Text = "19"
        Me.tb8x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9.ForeColor = System.Drawing.Color.Red
        Me.tb9.Location = New System.Drawing.Point(113, 371)
        Me.tb9.Name = "tb9"
        Me.tb9.Size = New System.Drawing.Size(50, 32)
        Me.tb9.TabIndex = 2474
        Me.tb9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8.ForeColor = System.Drawing.Color.Red
        Me.tb8.Location = New System.Drawing.Point(63, 371)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(50, 32)
        Me.tb8.TabIndex = 2473
        Me.tb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7x.ForeColor = System.Drawing.Color.Blue
        Me.tb7x.Location = New System.Drawing.Point(13, 371)
        Me.tb7x.Name = "tb7x"
        Me.tb7x.Size = New System.Drawing.Size(50, 32)
        Me.tb7x.TabIndex = 2472
        Me.tb7x.Text = "18"
        Me.tb7x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6x.ForeColor = System.Drawing.Color.Blue
        Me.tb6x.Location = New System.Drawing.Point(113, 317)
        Me.tb6x.Name = "tb6x"
        Me.tb6x.Size = New System.Drawing.Size(50, 32)
        Me.tb6x.TabIndex = 2471
        Me.tb6x.Text = "18"
        Me.tb6x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7.ForeColor = System.Drawing.Color.Red
        Me.tb7.Location = New System.Drawing.Point(63, 317)
        Me.tb7.Name = "tb7"
        Me.tb7.Size = New System.Drawing.Size(50, 32)
        Me.tb7.TabIndex = 2470
        Me.tb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6.ForeColor = System.Drawing.Color.Red
        Me.tb6.Location = New System.Drawing.Point(13, 317)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(50, 32)
        Me.tb6.TabIndex = 2469
        Me.tb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5.ForeColor = System.Drawing.Color.Red
        Me.tb5.Location = New System.Drawing.Point(113, 261)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(50, 32)
        Me.tb5.TabIndex = 2468
        Me.tb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5x.ForeColor = System.Drawing.Color.Blue
        Me.tb5x.Location = New System.Drawing.Point(63, 261)
        Me.tb5x.Name = "tb5x"
        Me.tb5x.Size = New System.Drawing.Size(50, 32)
        Me.tb5x.TabIndex = 2467
        Me.tb5x.Text = "16"
        Me.tb5x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.ForeColor = System.Drawing.Color.Red
        Me.tb4.Location = New System.Drawing.Point(13, 261)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(50, 32)
        Me.tb4.TabIndex = 2466
        Me.tb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4x.ForeColor = System.Drawing.Color.Blue
        Me.tb4x.Location = New System.Drawing.Point(113, 207)
        Me.tb4x.Name = "tb4x"
        Me.tb4x.Size = New System.Drawing.Size(50, 32)
        Me.tb4x.TabIndex = 2465
        Me.tb4x.Text = "19"
        Me.tb4x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3.ForeColor = System.Drawing.Color.Red
        Me.tb3.Location = New System.Drawing.Point(63, 207)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(50, 32)
        Me.tb3.TabIndex = 2464
        Me.tb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3x.ForeColor = System.Drawing.Color.Blue
        Me.tb3x.Location = New System.Drawing.Point(13, 207)
        Me.tb3x.Name = "tb3x"
        Me.tb3x.Size = New System.Drawing.Size(50, 32)
        Me.tb3x.TabIndex = 2463
        Me.tb3x.Text = "17"
        Me.tb3x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.ForeColor = System.Drawing.Color.Red
        Me.tb2.Location = New System.Drawing.Point(63, 153)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(50, 32)
        Me.tb2.TabIndex = 2462
        Me.tb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2x.ForeColor = System.Drawing.Color.Blue
        Me.tb2x.Location = New System.Drawing.Point(13, 153)
        Me.tb2x.Name = "tb2x"
        Me.tb2x.Size = New System.Drawing.Size(50, 32)
        Me.tb2x.TabIndex = 2461
        Me.tb2x.Text = "17"
        Me.tb2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb1x.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1x.ForeColor = System.Drawing.Color.Blue
        Me.tb1x.Location = New System.Drawing.Point(63, 99)
        Me.tb1x.Name = "tb1x"
        Me.tb1x.Size = New System.Drawing.Size(50, 32)
        Me.tb1x.TabIndex = 2460
        Me.tb1x.Text = "17"
        Me.tb1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.Color.Red
        Me.tb1.Location = New System.Drawing.Point(13, 99)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(50, 32)
        Me.tb1.TabIndex = 2459
        Me.tb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel5.BackColor = System.Drawing.Color.LightGreen
        Me.Panel5.Controls.Add(Me.Titel)
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(972, 72)
        Me.Panel5.TabIndex = 5129
        Me.Titel.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Titel.Cursor = System.Windows.Forms.Cursors.No
        Me.Titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titel.ForeColor = System.Drawing.Color.White
        Me.Titel.Location = New System.Drawing.Point(280, 10)
        Me.Titel.Name = "Titel"
        Me.Titel.Size = New System.Drawing.Size(416, 45)
        Me.Titel.TabIndex = 5126
        Me.Titel.Text = "Welk cijfer is het minst waard ?"
        Me.Titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3a.BackColor = System.Drawing.Color.LightGreen
        Me.Panel3a.Controls.Add(Me.goed3)
        Me.Panel3a.Controls.Add(Me.v0b)
        Me.Panel3a.Controls.Add(Me.v10)
        Me.Panel3a.Controls.Add(Me.v10d)
        Me.Panel3a.Controls.Add(Me.v0d)
        Me.Panel3a.Controls.Add(Me.v0c)
        Me.Panel3a.Controls.Add(Me.tbx)
        Me.Panel3a.Controls.Add(Me.v10c)
        Me.Panel3a.Controls.Add(Me.v0x)
        Me.Panel3a.Controls.Add(Me.v0)
        Me.Panel3a.Controls.Add(Me.as1b)
        Me.Panel3a.Controls.Add(Me.btOef)
        Me.Panel3a.Controls.Add(Me.v0a)
        Me.Panel3a.Controls.Add(Me.v11b)
        Me.Panel3a.Controls.Add(Me.v11a)
        Me.Panel3a.Controls.Add(Me.pijl1d)
        Me.Panel3a.Controls.Add(Me.as1a)
        Me.Panel3a.Controls.Add(Me.pijl1c)
        Me.Panel3a.Controls.Add(Me.tb5a)
        Me.Panel3a.Controls.Add(Me.tb10a)
        Me.Panel3a.Controls.Add(Me.tb9a)
        Me.Panel3a.Controls.Add(Me.tb8a)
        Me.Panel3a.Controls.Add(Me.tb7a)
        Me.Panel3a.Controls.Add(Me.tb6a)
        Me.Panel3a.Controls.Add(Me.v10b)
        Me.Panel3a.Controls.Add(Me.v9b)
        Me.Panel3a.Controls.Add(Me.v8b)
        Me.Panel3a.Controls.Add(Me.v7b)
        Me.Panel3a.Controls.Add(Me.v6b)
        Me.Panel3a.Controls.Add(Me.v5b)
        Me.Panel3a.Controls.Add(Me.v4b)
        Me.Panel3a.Controls.Add(Me.v3b)
        Me.Panel3a.Controls.Add(Me.v2b)
        Me.Panel3a.Controls.Add(Me.v1b)
        Me.Panel3a.Controls.Add(Me.pijl1b)
        Me.Panel3a.Controls.Add(Me.tb4a)
        Me.Panel3a.Controls.Add(Me.tb3a)
        Me.Panel3a.Controls.Add(Me.tb2a)
        Me.Panel3a.Controls.Add(Me.tb1a)
        Me.Panel3a.Controls.Add(Me.v10a)
        Me.Panel3a.Controls.Add(Me.v9a)
        Me.Panel3a.Controls.Add(Me.v8a)
        Me.Panel3a.Controls.Add(Me.v7a)
        Me.Panel3a.Controls.Add(Me.v6a)
        Me.Panel3a.Controls.Add(Me.v5a)
        Me.Panel3a.Controls.Add(Me.v4a)
        Me.Panel3a.Controls.Add(Me.v3a)
        Me.Panel3a.Controls.Add(Me.v2a)
        Me.Panel3a.Controls.Add(Me.v1a)
        Me.Panel3a.Controls.Add(Me.pijl1a)
        Me.Panel3a.Location = New System.Drawing.Point(3, 74)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(972, 458)
        Me.Panel3a.TabIndex = 1
        Me.goed3.BackColor = System.Drawing.Color.LightGreen
        Me.goed3.Cursor = System.Windows.Forms.Cursors.No
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(454, 12)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 5134
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        Me.v0b.BackColor = System.Drawing.Color.Red
        Me.v0b.Location = New System.Drawing.Point(30, 290)
        Me.v0b.Name = "v0b"
        Me.v0b.Size = New System.Drawing.Size(3, 20)
        Me.v0b.TabIndex = 2604
        Me.v10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v10.ForeColor = System.Drawing.Color.Red
        Me.v10.Location = New System.Drawing.Point(813, 152)
        Me.v10.Name = "v10"
        Me.v10.Size = New System.Drawing.Size(36, 25)
        Me.v10.TabIndex = 2603
        Me.v10.Text = "20"
        Me.v10d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v10d.ForeColor = System.Drawing.Color.Red
        Me.v10d.Location = New System.Drawing.Point(94, 266)
        Me.v10d.Name = "v10d"
        Me.v10d.Size = New System.Drawing.Size(36, 25)
        Me.v10d.TabIndex = 2602
        Me.v10d.Text = "20"
        Me.v0d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v0d.ForeColor = System.Drawing.Color.Red
        Me.v0d.Location = New System.Drawing.Point(892, 266)
        Me.v0d.Name = "v0d"
        Me.v0d.Size = New System.Drawing.Size(34, 25)
        Me.v0d.TabIndex = 2601
        Me.v0d.Text = "10"
        Me.v0c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v0c.ForeColor = System.Drawing.Color.Red
        Me.v0c.Location = New System.Drawing.Point(892, 152)
        Me.v0c.Name = "v0c"
        Me.v0c.Size = New System.Drawing.Size(34, 25)
        Me.v0c.TabIndex = 2600
        Me.v0c.Text = "10"
        Me.tbx.BackColor = System.Drawing.Color.LemonChiffon
        Me.tbx.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx.ForeColor = System.Drawing.Color.Red
        Me.tbx.Location = New System.Drawing.Point(288, 13)
        Me.tbx.Name = "tbx"
        Me.tbx.Size = New System.Drawing.Size(50, 32)
        Me.tbx.TabIndex = 5125
        Me.tbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tbx.Visible = False
        Me.v10c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v10c.ForeColor = System.Drawing.Color.Red
        Me.v10c.Location = New System.Drawing.Point(94, 152)
        Me.v10c.Name = "v10c"
        Me.v10c.Size = New System.Drawing.Size(36, 25)
        Me.v10c.TabIndex = 2599
        Me.v10c.Text = "20"
        Me.v0x.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v0x.ForeColor = System.Drawing.Color.Red
        Me.v0x.Location = New System.Drawing.Point(0, 266)
        Me.v0x.Name = "v0x"
        Me.v0x.Size = New System.Drawing.Size(34, 25)
        Me.v0x.TabIndex = 2598
        Me.v0x.Text = "10"
        Me.v0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v0.ForeColor = System.Drawing.Color.Red
        Me.v0.Location = New System.Drawing.Point(14, 152)
        Me.v0.Name = "v0"
        Me.v0.Size = New System.Drawing.Size(34, 25)
        Me.v0.TabIndex = 2597
        Me.v0.Text = "10"
        Me.as1b.BackColor = System.Drawing.Color.Black
        Me.as1b.Location = New System.Drawing.Point(16, 299)
        Me.as1b.Name = "as1b"
        Me.as1b.Size = New System.Drawing.Size(920, 3)
        Me.as1b.TabIndex = 2588
        Me.btOef.AutoSize = True
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.ForeColor = System.Drawing.Color.Blue
        Me.btOef.Location = New System.Drawing.Point(370, 388)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(230, 40)
        Me.btOef.TabIndex = 4365
        Me.btOef.Text = "&Volgende  oefening"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        Me.v0a.BackColor = System.Drawing.Color.Red
        Me.v0a.Location = New System.Drawing.Point(30, 178)
        Me.v0a.Name = "v0a"
        Me.v0a.Size = New System.Drawing.Size(3, 20)
        Me.v0a.TabIndex = 2585
        Me.v11b.BackColor = System.Drawing.Color.Red
        Me.v11b.Location = New System.Drawing.Point(910, 290)
        Me.v11b.Name = "v11b"
        Me.v11b.Size = New System.Drawing.Size(3, 20)
        Me.v11b.TabIndex = 2580
        Me.v11b.Visible = False
        Me.v11a.BackColor = System.Drawing.Color.Red
        Me.v11a.Location = New System.Drawing.Point(910, 178)
        Me.v11a.Name = "v11a"
        Me.v11a.Size = New System.Drawing.Size(3, 20)
        Me.v11a.TabIndex = 2579
        Me.v11a.Visible = False
        Me.pijl1d.BackColor = System.Drawing.Color.LightGreen
        Me.pijl1d.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pijl1d.ForeColor = System.Drawing.Color.Black
        Me.pijl1d.Location = New System.Drawing.Point(8, 279)
        Me.pijl1d.Name = "pijl1d"
        Me.pijl1d.Size = New System.Drawing.Size(38, 34)
        Me.pijl1d.TabIndex = 2578
        Me.pijl1d.Text = "<"
        Me.pijl1d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pijl1d.Visible = False
        Me.as1a.BackColor = System.Drawing.Color.Black
        Me.as1a.Location = New System.Drawing.Point(17, 186)
        Me.as1a.Name = "as1a"
        Me.as1a.Size = New System.Drawing.Size(920, 3)
        Me.as1a.TabIndex = 2577
        Me.pijl1c.BackColor = System.Drawing.Color.LightGreen
        Me.pijl1c.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pijl1c.ForeColor = System.Drawing.Color.Black
        Me.pijl1c.Location = New System.Drawing.Point(8, 166)
        Me.pijl1c.Name = "pijl1c"
        Me.pijl1c.Size = New System.Drawing.Size(38, 34)
        Me.pijl1c.TabIndex = 2576
        Me.pijl1c.Text = "<"
        Me.pijl1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pijl1c.Visible = False
        Me.tb5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5a.ForeColor = System.Drawing.Color.Blue
        Me.tb5a.Location = New System.Drawing.Point(833, 96)
        Me.tb5a.Name = "tb5a"
        Me.tb5a.Size = New System.Drawing.Size(30, 32)
        Me.tb5a.TabIndex = 2575
        Me.tb5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5a.Visible = False
        Me.tb10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10a.ForeColor = System.Drawing.Color.Blue
        Me.tb10a.Location = New System.Drawing.Point(736, 258)
        Me.tb10a.Name = "tb10a"
        Me.tb10a.Size = New System.Drawing.Size(30, 32)
        Me.tb10a.TabIndex = 2574
        Me.tb10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9a.ForeColor = System.Drawing.Color.Blue
        Me.tb9a.Location = New System.Drawing.Point(585, 217)
        Me.tb9a.Name = "tb9a"
        Me.tb9a.Size = New System.Drawing.Size(30, 32)
        Me.tb9a.TabIndex = 2573
        Me.tb9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8a.ForeColor = System.Drawing.Color.Blue
        Me.tb8a.Location = New System.Drawing.Point(499, 258)
        Me.tb8a.Name = "tb8a"
        Me.tb8a.Size = New System.Drawing.Size(30, 32)
        Me.tb8a.TabIndex = 2572
        Me.tb8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7a.ForeColor = System.Drawing.Color.Blue
        Me.tb7a.Location = New System.Drawing.Point(257, 255)
        Me.tb7a.Name = "tb7a"
        Me.tb7a.Size = New System.Drawing.Size(30, 32)
        Me.tb7a.TabIndex = 2571
        Me.tb7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6a.ForeColor = System.Drawing.Color.Blue
        Me.tb6a.Location = New System.Drawing.Point(98, 255)
        Me.tb6a.Name = "tb6a"
        Me.tb6a.Size = New System.Drawing.Size(30, 32)
        Me.tb6a.TabIndex = 2570
        Me.tb6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.v10b.BackColor = System.Drawing.Color.Red
        Me.v10b.Location = New System.Drawing.Point(830, 290)
        Me.v10b.Name = "v10b"
        Me.v10b.Size = New System.Drawing.Size(3, 20)
        Me.v10b.TabIndex = 2568
        Me.v9b.BackColor = System.Drawing.Color.Black
        Me.v9b.Location = New System.Drawing.Point(750, 290)
        Me.v9b.Name = "v9b"
        Me.v9b.Size = New System.Drawing.Size(3, 20)
        Me.v9b.TabIndex = 2567
        Me.v8b.BackColor = System.Drawing.Color.Black
        Me.v8b.Location = New System.Drawing.Point(670, 290)
        Me.v8b.Name = "v8b"
        Me.v8b.Size = New System.Drawing.Size(3, 20)
        Me.v8b.TabIndex = 2566
        Me.v7b.BackColor = System.Drawing.Color.Black
        Me.v7b.Location = New System.Drawing.Point(590, 290)
        Me.v7b.Name = "v7b"
        Me.v7b.Size = New System.Drawing.Size(3, 20)
        Me.v7b.TabIndex = 2565
        Me.v6b.BackColor = System.Drawing.Color.Black
        Me.v6b.Location = New System.Drawing.Point(510, 290)
        Me.v6b.Name = "v6b"
        Me.v6b.Size = New System.Drawing.Size(3, 20)
        Me.v6b.TabIndex = 2564
        Me.v5b.BackColor = System.Drawing.Color.Red
        Me.v5b.Location = New System.Drawing.Point(430, 290)
        Me.v5b.Name = "v5b"
        Me.v5b.Size = New System.Drawing.Size(3, 20)
        Me.v5b.TabIndex = 2563
        Me.v4b.BackColor = System.Drawing.Color.Black
        Me.v4b.Location = New System.Drawing.Point(350, 290)
        Me.v4b.Name = "v4b"
        Me.v4b.Size = New System.Drawing.Size(3, 20)
        Me.v4b.TabIndex = 2562
        Me.v3b.BackColor = System.Drawing.Color.Black
        Me.v3b.Location = New System.Drawing.Point(270, 290)
        Me.v3b.Name = "v3b"
        Me.v3b.Size = New System.Drawing.Size(3, 20)
        Me.v3b.TabIndex = 2561
        Me.v2b.BackColor = System.Drawing.Color.Black
        Me.v2b.Location = New System.Drawing.Point(190, 290)
        Me.v2b.Name = "v2b"
        Me.v2b.Size = New System.Drawing.Size(3, 20)
        Me.v2b.TabIndex = 2560
        Me.v1b.BackColor = System.Drawing.Color.Black
        Me.v1b.Location = New System.Drawing.Point(110, 290)
        Me.v1b.Name = "v1b"
        Me.v1b.Size = New System.Drawing.Size(3, 20)
        Me.v1b.TabIndex = 2559
        Me.pijl1b.BackColor = System.Drawing.Color.LightGreen
        Me.pijl1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pijl1b.ForeColor = System.Drawing.Color.Black
        Me.pijl1b.Location = New System.Drawing.Point(914, 278)
        Me.pijl1b.Name = "pijl1b"
        Me.pijl1b.Size = New System.Drawing.Size(38, 34)
        Me.pijl1b.TabIndex = 2558
        Me.pijl1b.Text = ">"
        Me.pijl1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tb4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4a.ForeColor = System.Drawing.Color.Blue
        Me.tb4a.Location = New System.Drawing.Point(673, 102)
        Me.tb4a.Name = "tb4a"
        Me.tb4a.Size = New System.Drawing.Size(30, 32)
        Me.tb4a.TabIndex = 2556
        Me.tb4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3a.ForeColor = System.Drawing.Color.Blue
        Me.tb3a.Location = New System.Drawing.Point(657, 149)
        Me.tb3a.Name = "tb3a"
        Me.tb3a.Size = New System.Drawing.Size(30, 32)
        Me.tb3a.TabIndex = 2555
        Me.tb3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2a.ForeColor = System.Drawing.Color.Blue
        Me.tb2a.Location = New System.Drawing.Point(351, 149)
        Me.tb2a.Name = "tb2a"
        Me.tb2a.Size = New System.Drawing.Size(30, 32)
        Me.tb2a.TabIndex = 2554
        Me.tb2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1a.ForeColor = System.Drawing.Color.Blue
        Me.tb1a.Location = New System.Drawing.Point(178, 146)
        Me.tb1a.Name = "tb1a"
        Me.tb1a.Size = New System.Drawing.Size(30, 32)
        Me.tb1a.TabIndex = 2553
        Me.tb1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.v10a.BackColor = System.Drawing.Color.Red
        Me.v10a.Location = New System.Drawing.Point(830, 178)
        Me.v10a.Name = "v10a"
        Me.v10a.Size = New System.Drawing.Size(3, 20)
        Me.v10a.TabIndex = 2551
        Me.v9a.BackColor = System.Drawing.Color.Black
        Me.v9a.Location = New System.Drawing.Point(750, 178)
        Me.v9a.Name = "v9a"
        Me.v9a.Size = New System.Drawing.Size(3, 20)
        Me.v9a.TabIndex = 2550
        Me.v8a.BackColor = System.Drawing.Color.Black
        Me.v8a.Location = New System.Drawing.Point(670, 178)
        Me.v8a.Name = "v8a"
        Me.v8a.Size = New System.Drawing.Size(3, 20)
        Me.v8a.TabIndex = 2549
        Me.v7a.BackColor = System.Drawing.Color.Black
        Me.v7a.Location = New System.Drawing.Point(590, 178)
        Me.v7a.Name = "v7a"
        Me.v7a.Size = New System.Drawing.Size(3, 20)
        Me.v7a.TabIndex = 2548
        Me.v6a.BackColor = System.Drawing.Color.Black
        Me.v6a.Location = New System.Drawing.Point(510, 178)
        Me.v6a.Name = "v6a"
        Me.v6a.Size = New System.Drawing.Size(3, 20)
        Me.v6a.TabIndex = 2547
        Me.v5a.BackColor = System.Drawing.Color.Red
        Me.v5a.Location = New System.Drawing.Point(430, 178)
        Me.v5a.Name = "v5a"
        Me.v5a.Size = New System.Drawing.Size(3, 20)
        Me.v5a.TabIndex = 2546
        Me.v4a.BackColor = System.Drawing.Color.Black
        Me.v4a.Location = New System.Drawing.Point(362, 178)
        Me.v4a.Name = "v4a"
        Me.v4a.Size = New System.Drawing.Size(3, 20)
        Me.v4a.TabIndex = 2545
        Me.v3a.BackColor = System.Drawing.Color.Black
        Me.v3a.Location = New System.Drawing.Point(270, 178)
        Me.v3a.Name = "v3a"
        Me.v3a.Size = New System.Drawing.Size(3, 20)
        Me.v3a.TabIndex = 2544
        Me.v2a.BackColor = System.Drawing.Color.Black
        Me.v2a.Location = New System.Drawing.Point(190, 178)
        Me.v2a.Name = "v2a"
        Me.v2a.Size = New System.Drawing.Size(3, 20)
        Me.v2a.TabIndex = 2543
        Me.v1a.BackColor = System.Drawing.Color.Black
        Me.v1a.Location = New System.Drawing.Point(110, 178)
        Me.v1a.Name = "v1a"
        Me.v1a.Size = New System.Drawing.Size(3, 20)
        Me.v1a.TabIndex = 2542
        Me.pijl1a.BackColor = System.Drawing.Color.LightGreen
        Me.pijl1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pijl1a.ForeColor = System.Drawing.Color.Black
        Me.pijl1a.Location = New System.Drawing.Point(914, 165)
        Me.pijl1a.Name = "pijl1a"
        Me.pijl1a.Size = New System.Drawing.Size(38, 34)
        Me.pijl1a.TabIndex = 2541
        Me.pijl1a.Text = ">"
        Me.pijl1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4356
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Purple
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4355
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4354
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4353
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4352
        Me.raad0.Text = "Klik op het passende gele vakje."
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4370
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        Me.aan.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4369
        Me.aan.TabStop = False
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4368
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4367
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        Me.Timer80.Interval = 80
        Me.punten.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel9)
        Me.punten.Controls.Add(Me.Label1)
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
        Me.punten.TabIndex = 5128
        Me.lbTel8.AutoSize = True
        Me.lbTel8.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel8.Location = New System.Drawing.Point(448, 9)
        Me.lbTel8.Name = "lbTel8"
        Me.lbTel8.Size = New System.Drawing.Size(15, 16)
        Me.lbTel8.TabIndex = 3702
        Me.lbTel8.Text = "0"
        Me.lbTel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel8.Visible = False
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(488, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 15)
        Me.Label1.TabIndex = 3703
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        Me.lbTel5.AutoSize = True
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel5.Location = New System.Drawing.Point(246, 9)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Size = New System.Drawing.Size(15, 16)
        Me.lbTel5.TabIndex = 3701
        Me.lbTel5.Text = "0"
        Me.lbTel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel5.Visible = False
        Me.lbTel6.AutoSize = True
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel6.Location = New System.Drawing.Point(348, 9)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Size = New System.Drawing.Size(15, 16)
        Me.lbTel6.TabIndex = 3700
        Me.lbTel6.Text = "0"
        Me.lbTel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel6.Visible = False
        Me.lbTel7.AutoSize = True
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel7.Location = New System.Drawing.Point(398, 9)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Size = New System.Drawing.Size(15, 16)
        Me.lbTel7.TabIndex = 3699
        Me.lbTel7.Text = "0"
        Me.lbTel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel7.Visible = False
        Me.lbTel4.AutoSize = True
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel4.Location = New System.Drawing.Point(196, 9)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Size = New System.Drawing.Size(15, 16)
        Me.lbTel4.TabIndex = 3698
        Me.lbTel4.Text = "0"
        Me.lbTel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel4.Visible = False
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(776, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.AutoSize = True
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel1.Location = New System.Drawing.Point(0, 9)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Size = New System.Drawing.Size(15, 16)
        Me.lbTel1.TabIndex = 3697
        Me.lbTel1.Text = "0"
        Me.lbTel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel1.Visible = False
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(729, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.AutoSize = True
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel2.Location = New System.Drawing.Point(50, 9)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Size = New System.Drawing.Size(15, 16)
        Me.lbTel2.TabIndex = 3696
        Me.lbTel2.Text = "0"
        Me.lbTel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel2.Visible = False
        Me.lbTel3.AutoSize = True
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.lbTel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel3.Location = New System.Drawing.Point(146, 9)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Size = New System.Drawing.Size(15, 16)
        Me.lbTel3.TabIndex = 3695
        Me.lbTel3.Text = "0"
        Me.lbTel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel3.Visible = False
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lbGoed.Location = New System.Drawing.Point(125, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(514, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(369, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.evaluatiepanel.TabIndex = 5129
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = False
        Me.picBlij.Visible = False
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = False
        Me.picFier.Visible = False
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = False
        Me.picSip.Visible = False
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Location = New System.Drawing.Point(585, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(378, 300)
        Me.lbEv1.TabIndex = 3646
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Location = New System.Drawing.Point(599, 302)
        Me.lbEv2.Name = "lbEv2"
        Me.lbEv2.Size = New System.Drawing.Size(378, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-939, 550)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5130
        Me.webpanel.Visible = False
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://users.isp.example/cyrono/"
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        Me.naampanel.Controls.Add(Me.tijd)
        Me.naampanel.Controls.Add(Me.tempo)
        Me.naampanel.Controls.Add(Me.Label2)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 588)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5131
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(73, 679)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(47, 679)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 677)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 5126
        Me.Label2.Text = "+"
        Me.Label2.Visible = False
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
        Me.Raad.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam4.ForeColor = System.Drawing.Color.Blue
        Me.Naam4.Location = New System.Drawing.Point(2, 365)
        Me.Naam4.Name = "Naam4"
        Me.Naam4.Size = New System.Drawing.Size(360, 88)
        Me.Naam4.TabIndex = 3709
        Me.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam0.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Naam0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam0.ForeColor = System.Drawing.Color.Black
        Me.Naam0.Location = New System.Drawing.Point(2, 532)
        Me.Naam0.Name = "Naam0"
        Me.Naam0.Size = New System.Drawing.Size(180, 40)
        Me.Naam0.TabIndex = 3710
        Me.Naam0.Text = "roepnaam :"
        Me.Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbNaam.BackColor = System.Drawing.Color.Silver
        Me.tbNaam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Name = "tbNaam"
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.TabIndex = 3711
        Me.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(183, 532)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 40)
        Me.Label4.TabIndex = 3718
        Me.Label4.Text = "familienaam :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knippert  je  familienaam."
        Me.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Name = "Naam5"
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TabIndex = 3713
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam2.ForeColor = System.Drawing.Color.Blue
        Me.Naam2.Location = New System.Drawing.Point(2, 111)
        Me.Naam2.Name = "Naam2"
        Me.Naam2.Size = New System.Drawing.Size(360, 102)
        Me.Naam2.TabIndex = 3714
        Me.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Controls.Add(Me.pic)
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 3667
        Me.pic.TabStop = False
        Me.voldoende.AutoSize = True
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = False
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-859, 628)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5132
        Me.auteurspanel.Visible = False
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
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Piet  Peeters ontworpen  met    V i s u a l    B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 263)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.peeters@mail.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo2.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo2.Location = New System.Drawing.Point(3, 152)
        Me.lbInfo2.Name = "lbInfo2"
        Me.lbInfo2.Size = New System.Drawing.Size(597, 113)
        Me.lbInfo2.TabIndex = 3692
        Me.lbInfo2.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden."
        Me.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4366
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
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "twintigreeks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Getallenkennis :  de reeks tot en met 20"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        Me.Panel1a.PerformLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1h.ResumeLayout(False)
        Me.Panel1f.ResumeLayout(False)
        Me.Panel1f.PerformLayout()
        Me.Panel1e.ResumeLayout(False)
        Me.Panel1d.ResumeLayout(False)
        Me.Panel1c.ResumeLayout(False)
        Me.Panel1b.ResumeLayout(False)
        Me.Panel1g.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2a.ResumeLayout(False)
        Me.Panel2a.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3a.ResumeLayout(False)
        Me.Panel3a.PerformLayout()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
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
