Partial Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    'NOTA: De volgende procedure is vereist voor de Windows Form Designer
    'Deze kan worden gewijzigd in de Windows Form Designer.  
    'Wijzig deze niet met de code-editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.spelgroep4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.groep = New System.Windows.Forms.Label()
        Me.tb20e = New System.Windows.Forms.TextBox()
        Me.tb19e = New System.Windows.Forms.TextBox()
        Me.lb10e = New System.Windows.Forms.Label()
        Me.tb18e = New System.Windows.Forms.TextBox()
        Me.tb17e = New System.Windows.Forms.TextBox()
        Me.lb9e = New System.Windows.Forms.Label()
        Me.tb16e = New System.Windows.Forms.TextBox()
        Me.tb15e = New System.Windows.Forms.TextBox()
        Me.lb8e = New System.Windows.Forms.Label()
        Me.tb14e = New System.Windows.Forms.TextBox()
        Me.tb13e = New System.Windows.Forms.TextBox()
        Me.lb7e = New System.Windows.Forms.Label()
        Me.tb12e = New System.Windows.Forms.TextBox()
        Me.tb11e = New System.Windows.Forms.TextBox()
        Me.lb6e = New System.Windows.Forms.Label()
        Me.tb10e = New System.Windows.Forms.TextBox()
        Me.tb9e = New System.Windows.Forms.TextBox()
        Me.lb5e = New System.Windows.Forms.Label()
        Me.tb8e = New System.Windows.Forms.TextBox()
        Me.tb7e = New System.Windows.Forms.TextBox()
        Me.lb4e = New System.Windows.Forms.Label()
        Me.tb6e = New System.Windows.Forms.TextBox()
        Me.tb5e = New System.Windows.Forms.TextBox()
        Me.lb3e = New System.Windows.Forms.Label()
        Me.tb4e = New System.Windows.Forms.TextBox()
        Me.tb3e = New System.Windows.Forms.TextBox()
        Me.lb2e = New System.Windows.Forms.Label()
        Me.tb2e = New System.Windows.Forms.TextBox()
        Me.tb1e = New System.Windows.Forms.TextBox()
        Me.lb1e = New System.Windows.Forms.Label()
        Me.groep4b = New System.Windows.Forms.Panel()
        Me.spelgroep3 = New System.Windows.Forms.Panel()
        Me.woord2 = New System.Windows.Forms.Label()
        Me.woord1 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.tb20d = New System.Windows.Forms.TextBox()
        Me.lb20 = New System.Windows.Forms.Label()
        Me.tb19d = New System.Windows.Forms.TextBox()
        Me.lb19 = New System.Windows.Forms.Label()
        Me.tb18d = New System.Windows.Forms.TextBox()
        Me.lb18 = New System.Windows.Forms.Label()
        Me.tb17d = New System.Windows.Forms.TextBox()
        Me.lb17 = New System.Windows.Forms.Label()
        Me.tb16d = New System.Windows.Forms.TextBox()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.tb15d = New System.Windows.Forms.TextBox()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.tb14d = New System.Windows.Forms.TextBox()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.tb13d = New System.Windows.Forms.TextBox()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.tb12d = New System.Windows.Forms.TextBox()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.tb11d = New System.Windows.Forms.TextBox()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.tb10d = New System.Windows.Forms.TextBox()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.tb9d = New System.Windows.Forms.TextBox()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.tb8d = New System.Windows.Forms.TextBox()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.tb7d = New System.Windows.Forms.TextBox()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.tb6d = New System.Windows.Forms.TextBox()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.tb5d = New System.Windows.Forms.TextBox()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.tb4d = New System.Windows.Forms.TextBox()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.tb3d = New System.Windows.Forms.TextBox()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.tb2d = New System.Windows.Forms.TextBox()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.tb1d = New System.Windows.Forms.TextBox()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.spelgroep2 = New System.Windows.Forms.Panel()
        Me.hulp2 = New System.Windows.Forms.Panel()
        Me.l12 = New System.Windows.Forms.Label()
        Me.l11 = New System.Windows.Forms.Label()
        Me.l13 = New System.Windows.Forms.Label()
        Me.l14 = New System.Windows.Forms.Label()
        Me.raad6c = New System.Windows.Forms.Label()
        Me.l18 = New System.Windows.Forms.Label()
        Me.l16 = New System.Windows.Forms.Label()
        Me.l15 = New System.Windows.Forms.Label()
        Me.l17 = New System.Windows.Forms.Label()
        Me.raad6d = New System.Windows.Forms.Label()
        Me.hulp1 = New System.Windows.Forms.Panel()
        Me.l10 = New System.Windows.Forms.Label()
        Me.l9 = New System.Windows.Forms.Label()
        Me.l8 = New System.Windows.Forms.Label()
        Me.l7 = New System.Windows.Forms.Label()
        Me.raad6b = New System.Windows.Forms.Label()
        Me.l5 = New System.Windows.Forms.Label()
        Me.l6 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l4 = New System.Windows.Forms.Label()
        Me.l1 = New System.Windows.Forms.Label()
        Me.raad6a = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.tb20 = New System.Windows.Forms.TextBox()
        Me.lb10d = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lb10c = New System.Windows.Forms.Label()
        Me.tb19 = New System.Windows.Forms.TextBox()
        Me.lb9d = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lb9c = New System.Windows.Forms.Label()
        Me.tb18 = New System.Windows.Forms.TextBox()
        Me.lb8d = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lb8c = New System.Windows.Forms.Label()
        Me.tb17 = New System.Windows.Forms.TextBox()
        Me.lb7d = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lb7c = New System.Windows.Forms.Label()
        Me.tb16 = New System.Windows.Forms.TextBox()
        Me.lb6d = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb6c = New System.Windows.Forms.Label()
        Me.tb15 = New System.Windows.Forms.TextBox()
        Me.lb5d = New System.Windows.Forms.Label()
        Me.lb5c = New System.Windows.Forms.Label()
        Me.tb14 = New System.Windows.Forms.TextBox()
        Me.lb4d = New System.Windows.Forms.Label()
        Me.lb4c = New System.Windows.Forms.Label()
        Me.tb13 = New System.Windows.Forms.TextBox()
        Me.lb3d = New System.Windows.Forms.Label()
        Me.lb3c = New System.Windows.Forms.Label()
        Me.tb12 = New System.Windows.Forms.TextBox()
        Me.lb2d = New System.Windows.Forms.Label()
        Me.lb2c = New System.Windows.Forms.Label()
        Me.tb11 = New System.Windows.Forms.TextBox()
        Me.lb1d = New System.Windows.Forms.Label()
        Me.lb1c = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.tb10 = New System.Windows.Forms.TextBox()
        Me.lb10b = New System.Windows.Forms.Label()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.tb9 = New System.Windows.Forms.TextBox()
        Me.lb9b = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.tb8 = New System.Windows.Forms.TextBox()
        Me.lb8b = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.tb7 = New System.Windows.Forms.TextBox()
        Me.lb7b = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.tb6 = New System.Windows.Forms.TextBox()
        Me.lb6b = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.tb5 = New System.Windows.Forms.TextBox()
        Me.lb5b = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.tb4 = New System.Windows.Forms.TextBox()
        Me.lb4b = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.tb3 = New System.Windows.Forms.TextBox()
        Me.lb3b = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.tb2 = New System.Windows.Forms.TextBox()
        Me.lb2b = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.tb1 = New System.Windows.Forms.TextBox()
        Me.lb1b = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.spelgroep1 = New System.Windows.Forms.Panel()
        Me.uitleggroep1 = New System.Windows.Forms.Panel()
        Me.foutgroep1 = New System.Windows.Forms.Panel()
        Me.raad3d = New System.Windows.Forms.Label()
        Me.raad3c = New System.Windows.Forms.Label()
        Me.raad3b = New System.Windows.Forms.Label()
        Me.info4 = New System.Windows.Forms.Label()
        Me.info3 = New System.Windows.Forms.Label()
        Me.info2 = New System.Windows.Forms.Label()
        Me.info1 = New System.Windows.Forms.Label()
        Me.lk1b = New System.Windows.Forms.Label()
        Me.lk1a = New System.Windows.Forms.Label()
        Me.kk1b = New System.Windows.Forms.Label()
        Me.kk1a = New System.Windows.Forms.Label()
        Me.woord = New System.Windows.Forms.Label()
        Me.lk = New System.Windows.Forms.Label()
        Me.kk = New System.Windows.Forms.Label()
        Me.groep3a = New System.Windows.Forms.Panel()
        Me.tb9c = New System.Windows.Forms.TextBox()
        Me.tb8c = New System.Windows.Forms.TextBox()
        Me.tb7c = New System.Windows.Forms.TextBox()
        Me.tb6c = New System.Windows.Forms.TextBox()
        Me.tb5c = New System.Windows.Forms.TextBox()
        Me.tb4c = New System.Windows.Forms.TextBox()
        Me.tb3c = New System.Windows.Forms.TextBox()
        Me.tb2c = New System.Windows.Forms.TextBox()
        Me.tb1c = New System.Windows.Forms.TextBox()
        Me.groep2a = New System.Windows.Forms.Panel()
        Me.tb11b = New System.Windows.Forms.TextBox()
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
        Me.groep1a = New System.Windows.Forms.Panel()
        Me.tb11a = New System.Windows.Forms.TextBox()
        Me.tb10a = New System.Windows.Forms.TextBox()
        Me.tb9a = New System.Windows.Forms.TextBox()
        Me.tb8a = New System.Windows.Forms.TextBox()
        Me.tb7a = New System.Windows.Forms.TextBox()
        Me.tb6a = New System.Windows.Forms.TextBox()
        Me.tb5a = New System.Windows.Forms.TextBox()
        Me.tb4a = New System.Windows.Forms.TextBox()
        Me.tb3a = New System.Windows.Forms.TextBox()
        Me.tb2a = New System.Windows.Forms.TextBox()
        Me.tb1a = New System.Windows.Forms.TextBox()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.btUitleg = New System.Windows.Forms.Button()
        Me.btWissen = New System.Windows.Forms.Button()
        Me.btVerbeter = New System.Windows.Forms.Button()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.tbx = New System.Windows.Forms.TextBox()
        Me.btStop = New System.Windows.Forms.Button()
        Me.auteur2 = New System.Windows.Forms.Label()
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
        Me.naampanel = New System.Windows.Forms.Panel()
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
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
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.uitleg = New System.Windows.Forms.Panel()
        Me.btgesloten = New System.Windows.Forms.Button()
        Me.uit8 = New System.Windows.Forms.Label()
        Me.uit5 = New System.Windows.Forms.Label()
        Me.uit4 = New System.Windows.Forms.Label()
        Me.uit2 = New System.Windows.Forms.Label()
        Me.uit3 = New System.Windows.Forms.Label()
        Me.uit1 = New System.Windows.Forms.Label()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.spelgroep4.SuspendLayout()
        Me.spelgroep3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.spelgroep2.SuspendLayout()
        Me.hulp2.SuspendLayout()
        Me.hulp1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.spelgroep1.SuspendLayout()
        Me.uitleggroep1.SuspendLayout()
        Me.foutgroep1.SuspendLayout()
        Me.groep3a.SuspendLayout()
        Me.groep2a.SuspendLayout()
        Me.groep1a.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.auteurspanel.SuspendLayout()
        Me.uitleg.SuspendLayout()
        Me.infopanel.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo, Me.mnAudio})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'mn0
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        'mn1
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(830, 22)
        Me.mn1.Text = "1. Twintig tweelettergrepige woorden gesplitst in twee kolommen typen : korte  of " & _
    " lange klinker."
        'mn2
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(830, 22)
        Me.mn2.Text = "2. Twintig tweelettergr. woorden met a gesplitst in drie kolommen typen : korte k" & _
    "linker of lange klinker dubbel of enkel geschreven."
        'mn3
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(830, 22)
        Me.mn3.Text = "3. Twintig tweelettergr. woorden met o gesplitst in drie kolommen typen : korte k" & _
    "linker of lange klinker dubbel of enkel geschreven."
        'mn4
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(830, 22)
        Me.mn4.Text = "4. Twintig éénlettergrepige woorden gesplitst in het meervoud typen, bijvoorbeeld " & _
    " stop  --  stoppen     en     brood  --  broden ."
        'mn5
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(830, 22)
        Me.mn5.Text = "5. Tien tweelettergrepige woorden  in het enkelvoud typen  en  tien éénlettergre" & _
    "pige woorden gesplitst in het meervoud typen."
        'mn6
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(830, 22)
        Me.mn6.Text = "6.  Van tien korte IK-ZINNEN  WIJ-ZINNEN  maken en omgekeerd, bijvoorbeeld  Ik tr" & _
    "ek. --  Wij trekken.  ----  Wij kopen. -- Ik koop. "
        'mn7
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(830, 22)
        Me.mn7.Text = "7. Uit woordparen zoals  VLAGEN -- VLAGGEN  het passende woord kiezen om in te vu" & _
    "llen in 20 zinnen."
        'mn8
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(830, 22)
        Me.mn8.Text = "8. Uit letterkoppels zoals  ""k - kk""  het passende kiezen om in te vullen in tie" & _
    "n zinnen."
        'mnStop
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(830, 22)
        Me.mnStop.Text = "    Stoppen"
        'mnInfo
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.Rapport, Me.mnWebstek})
        Me.mnInfo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Size = New System.Drawing.Size(50, 23)
        Me.mnInfo.Text = "Info"
        'mnAuteur
        Me.mnAuteur.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Size = New System.Drawing.Size(188, 22)
        Me.mnAuteur.Text = "Auteur"
        'Rapport
        Me.Rapport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rapport.Name = "Rapport"
        Me.Rapport.Size = New System.Drawing.Size(188, 22)
        Me.Rapport.Text = "Rapport"
        'mnWebstek
        Me.mnWebstek.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Size = New System.Drawing.Size(188, 22)
        Me.mnWebstek.Text = "Webstek  CYRONO"
        'mnAudio
        Me.mnAudio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1a})
        Me.mnAudio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAudio.Name = "mnAudio"
        Me.mnAudio.Size = New System.Drawing.Size(63, 23)
        Me.mnAudio.Text = "Audio"
        'mn1a
        Me.mn1a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1a.Name = "mn1a"
        Me.mn1a.Size = New System.Drawing.Size(412, 22)
        Me.mn1a.Text = "Staan de luidsprekers aan  of  ligt de hoofdtelefoon klaar ?"
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.spelgroep4)
        Me.Panel1.Controls.Add(Me.spelgroep3)
        Me.Panel1.Controls.Add(Me.spelgroep2)
        Me.Panel1.Controls.Add(Me.spelgroep1)
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Location = New System.Drawing.Point(10, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 485)
        Me.Panel1.TabIndex = 4300
        Me.Panel1.Visible = False
        'spelgroep4
        Me.spelgroep4.BackColor = System.Drawing.Color.Black
        Me.spelgroep4.Controls.Add(Me.Panel2)
        Me.spelgroep4.Controls.Add(Me.groep)
        Me.spelgroep4.Controls.Add(Me.tb20e)
        Me.spelgroep4.Controls.Add(Me.tb19e)
        Me.spelgroep4.Controls.Add(Me.lb10e)
        Me.spelgroep4.Controls.Add(Me.tb18e)
        Me.spelgroep4.Controls.Add(Me.tb17e)
        Me.spelgroep4.Controls.Add(Me.lb9e)
        Me.spelgroep4.Controls.Add(Me.tb16e)
        Me.spelgroep4.Controls.Add(Me.tb15e)
        Me.spelgroep4.Controls.Add(Me.lb8e)
        Me.spelgroep4.Controls.Add(Me.tb14e)
        Me.spelgroep4.Controls.Add(Me.tb13e)
        Me.spelgroep4.Controls.Add(Me.lb7e)
        Me.spelgroep4.Controls.Add(Me.tb12e)
        Me.spelgroep4.Controls.Add(Me.tb11e)
        Me.spelgroep4.Controls.Add(Me.lb6e)
        Me.spelgroep4.Controls.Add(Me.tb10e)
        Me.spelgroep4.Controls.Add(Me.tb9e)
        Me.spelgroep4.Controls.Add(Me.lb5e)
        Me.spelgroep4.Controls.Add(Me.tb8e)
        Me.spelgroep4.Controls.Add(Me.tb7e)
        Me.spelgroep4.Controls.Add(Me.lb4e)
        Me.spelgroep4.Controls.Add(Me.tb6e)
        Me.spelgroep4.Controls.Add(Me.tb5e)
        Me.spelgroep4.Controls.Add(Me.lb3e)
        Me.spelgroep4.Controls.Add(Me.tb4e)
        Me.spelgroep4.Controls.Add(Me.tb3e)
        Me.spelgroep4.Controls.Add(Me.lb2e)
        Me.spelgroep4.Controls.Add(Me.tb2e)
        Me.spelgroep4.Controls.Add(Me.tb1e)
        Me.spelgroep4.Controls.Add(Me.lb1e)
        Me.spelgroep4.Controls.Add(Me.groep4b)
        Me.spelgroep4.Location = New System.Drawing.Point(0, 0)
        Me.spelgroep4.Name = "spelgroep4"
        Me.spelgroep4.Size = New System.Drawing.Size(852, 482)
        Me.spelgroep4.TabIndex = 4990
        Me.spelgroep4.Visible = False
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(852, 8)
        Me.Panel2.TabIndex = 4434
        'groep
        Me.groep.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.groep.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.groep.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groep.ForeColor = System.Drawing.Color.Red
        Me.groep.Location = New System.Drawing.Point(317, 418)
        Me.groep.Name = "groep"
        Me.groep.Size = New System.Drawing.Size(227, 46)
        Me.groep.TabIndex = 4433
        Me.groep.Text = "l     ll"
        Me.groep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.groep.Visible = False
        'tb20e
        Me.tb20e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb20e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb20e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20e.ForeColor = System.Drawing.Color.Red
        Me.tb20e.Location = New System.Drawing.Point(590, 378)
        Me.tb20e.Name = "tb20e"
        Me.tb20e.Size = New System.Drawing.Size(16, 28)
        Me.tb20e.TabIndex = 2644
        Me.tb20e.Text = "ff"
        Me.tb20e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb19e
        Me.tb19e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb19e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb19e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19e.ForeColor = System.Drawing.Color.Red
        Me.tb19e.Location = New System.Drawing.Point(396, 378)
        Me.tb19e.Name = "tb19e"
        Me.tb19e.Size = New System.Drawing.Size(16, 28)
        Me.tb19e.TabIndex = 2643
        Me.tb19e.Text = "ff"
        Me.tb19e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb10e
        Me.lb10e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10e.Location = New System.Drawing.Point(3, 370)
        Me.lb10e.Name = "lb10e"
        Me.lb10e.Size = New System.Drawing.Size(854, 40)
        Me.lb10e.TabIndex = 2642
        Me.lb10e.Text = "10.  Wij   horen   het   met   een   doffe   slag   neerploffen."
        Me.lb10e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb18e
        Me.tb18e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb18e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb18e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e.ForeColor = System.Drawing.Color.Red
        Me.tb18e.Location = New System.Drawing.Point(336, 337)
        Me.tb18e.Name = "tb18e"
        Me.tb18e.Size = New System.Drawing.Size(28, 28)
        Me.tb18e.TabIndex = 2641
        Me.tb18e.Text = "dd"
        Me.tb18e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb17e
        Me.tb17e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb17e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb17e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17e.ForeColor = System.Drawing.Color.Red
        Me.tb17e.Location = New System.Drawing.Point(209, 337)
        Me.tb17e.Name = "tb17e"
        Me.tb17e.Size = New System.Drawing.Size(28, 28)
        Me.tb17e.TabIndex = 2640
        Me.tb17e.Text = "dd"
        Me.tb17e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb9e
        Me.lb9e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9e.Location = New System.Drawing.Point(3, 330)
        Me.lb9e.Name = "lb9e"
        Me.lb9e.Size = New System.Drawing.Size(854, 40)
        Me.lb9e.TabIndex = 2639
        Me.lb9e.Text = "  9.  Met   ons   beidden   schudden   wij   veel   noten."
        Me.lb9e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb16e
        Me.tb16e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb16e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb16e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16e.ForeColor = System.Drawing.Color.Red
        Me.tb16e.Location = New System.Drawing.Point(355, 297)
        Me.tb16e.Name = "tb16e"
        Me.tb16e.Size = New System.Drawing.Size(28, 28)
        Me.tb16e.TabIndex = 2638
        Me.tb16e.Text = "bb"
        Me.tb16e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb15e
        Me.tb15e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb15e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb15e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15e.ForeColor = System.Drawing.Color.Red
        Me.tb15e.Location = New System.Drawing.Point(188, 297)
        Me.tb15e.Name = "tb15e"
        Me.tb15e.Size = New System.Drawing.Size(28, 28)
        Me.tb15e.TabIndex = 2637
        Me.tb15e.Text = "bb"
        Me.tb15e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb8e
        Me.lb8e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8e.Location = New System.Drawing.Point(3, 290)
        Me.lb8e.Name = "lb8e"
        Me.lb8e.Size = New System.Drawing.Size(854, 40)
        Me.lb8e.TabIndex = 2636
        Me.lb8e.Text = "  8.  Mag   jij   babbelen    en   kibbelen   in   de   klas ?"
        Me.lb8e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb14e
        Me.tb14e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb14e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb14e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14e.ForeColor = System.Drawing.Color.Red
        Me.tb14e.Location = New System.Drawing.Point(446, 257)
        Me.tb14e.Name = "tb14e"
        Me.tb14e.Size = New System.Drawing.Size(28, 28)
        Me.tb14e.TabIndex = 2635
        Me.tb14e.Text = "gg"
        Me.tb14e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb13e
        Me.tb13e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb13e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb13e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13e.ForeColor = System.Drawing.Color.Red
        Me.tb13e.Location = New System.Drawing.Point(199, 257)
        Me.tb13e.Name = "tb13e"
        Me.tb13e.Size = New System.Drawing.Size(28, 28)
        Me.tb13e.TabIndex = 2634
        Me.tb13e.Text = "gg"
        Me.tb13e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb7e
        Me.lb7e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7e.Location = New System.Drawing.Point(3, 250)
        Me.lb7e.Name = "lb7e"
        Me.lb7e.Size = New System.Drawing.Size(854, 40)
        Me.lb7e.TabIndex = 2633
        Me.lb7e.Text = "  7.  De   regenvlaggen   maken   de   vlaggen   nat."
        Me.lb7e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb12e
        Me.tb12e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb12e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb12e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12e.ForeColor = System.Drawing.Color.Red
        Me.tb12e.Location = New System.Drawing.Point(306, 217)
        Me.tb12e.Name = "tb12e"
        Me.tb12e.Size = New System.Drawing.Size(28, 28)
        Me.tb12e.TabIndex = 2632
        Me.tb12e.Text = "nn"
        Me.tb12e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb11e
        Me.tb11e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb11e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb11e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11e.ForeColor = System.Drawing.Color.Red
        Me.tb11e.Location = New System.Drawing.Point(216, 217)
        Me.tb11e.Name = "tb11e"
        Me.tb11e.Size = New System.Drawing.Size(28, 28)
        Me.tb11e.TabIndex = 2631
        Me.tb11e.Text = "nn"
        Me.tb11e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb6e
        Me.lb6e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6e.Location = New System.Drawing.Point(3, 210)
        Me.lb6e.Name = "lb6e"
        Me.lb6e.Size = New System.Drawing.Size(854, 40)
        Me.lb6e.TabIndex = 2630
        Me.lb6e.Text = "  6.  Wat   een   kleinne   dunne    blaadjes !"
        Me.lb6e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb10e
        Me.tb10e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb10e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10e.ForeColor = System.Drawing.Color.Red
        Me.tb10e.Location = New System.Drawing.Point(397, 177)
        Me.tb10e.Name = "tb10e"
        Me.tb10e.Size = New System.Drawing.Size(27, 28)
        Me.tb10e.TabIndex = 2629
        Me.tb10e.Text = "ss"
        Me.tb10e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb9e
        Me.tb9e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb9e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9e.ForeColor = System.Drawing.Color.Red
        Me.tb9e.Location = New System.Drawing.Point(295, 177)
        Me.tb9e.Name = "tb9e"
        Me.tb9e.Size = New System.Drawing.Size(27, 28)
        Me.tb9e.TabIndex = 2628
        Me.tb9e.Text = "ss"
        Me.tb9e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb5e
        Me.lb5e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5e.Location = New System.Drawing.Point(3, 170)
        Me.lb5e.Name = "lb5e"
        Me.lb5e.Size = New System.Drawing.Size(854, 40)
        Me.lb5e.TabIndex = 2627
        Me.lb5e.Text = "  5.  Moeder   zal   de   koussen   wassen."
        Me.lb5e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb8e
        Me.tb8e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb8e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8e.ForeColor = System.Drawing.Color.Red
        Me.tb8e.Location = New System.Drawing.Point(390, 137)
        Me.tb8e.Name = "tb8e"
        Me.tb8e.Size = New System.Drawing.Size(25, 28)
        Me.tb8e.TabIndex = 2626
        Me.tb8e.Text = "kk"
        Me.tb8e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb7e
        Me.tb7e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb7e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7e.ForeColor = System.Drawing.Color.Red
        Me.tb7e.Location = New System.Drawing.Point(144, 137)
        Me.tb7e.Name = "tb7e"
        Me.tb7e.Size = New System.Drawing.Size(25, 28)
        Me.tb7e.TabIndex = 2625
        Me.tb7e.Text = "kk"
        Me.tb7e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb4e
        Me.lb4e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4e.Location = New System.Drawing.Point(3, 130)
        Me.lb4e.Name = "lb4e"
        Me.lb4e.Size = New System.Drawing.Size(854, 40)
        Me.lb4e.TabIndex = 2624
        Me.lb4e.Text = "  4.  Wij   makken   twee   grote   pakken."
        Me.lb4e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb6e
        Me.tb6e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb6e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6e.ForeColor = System.Drawing.Color.Red
        Me.tb6e.Location = New System.Drawing.Point(431, 97)
        Me.tb6e.Name = "tb6e"
        Me.tb6e.Size = New System.Drawing.Size(18, 28)
        Me.tb6e.TabIndex = 2623
        Me.tb6e.Text = "rr"
        Me.tb6e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb5e
        Me.tb5e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb5e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5e.ForeColor = System.Drawing.Color.Red
        Me.tb5e.Location = New System.Drawing.Point(167, 97)
        Me.tb5e.Name = "tb5e"
        Me.tb5e.Size = New System.Drawing.Size(18, 28)
        Me.tb5e.TabIndex = 2622
        Me.tb5e.Text = "rr"
        Me.tb5e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb3e
        Me.lb3e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3e.Location = New System.Drawing.Point(3, 90)
        Me.lb3e.Name = "lb3e"
        Me.lb3e.Size = New System.Drawing.Size(854, 40)
        Me.lb3e.TabIndex = 2621
        Me.lb3e.Text = "  3.  Duiven   kirren   en   zwijntjes   knorren."
        Me.lb3e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb4e
        Me.tb4e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb4e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4e.ForeColor = System.Drawing.Color.Red
        Me.tb4e.Location = New System.Drawing.Point(464, 57)
        Me.tb4e.Name = "tb4e"
        Me.tb4e.Size = New System.Drawing.Size(38, 28)
        Me.tb4e.TabIndex = 2620
        Me.tb4e.Text = "mm"
        Me.tb4e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb3e
        Me.tb3e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb3e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3e.ForeColor = System.Drawing.Color.Red
        Me.tb3e.Location = New System.Drawing.Point(329, 57)
        Me.tb3e.Name = "tb3e"
        Me.tb3e.Size = New System.Drawing.Size(38, 28)
        Me.tb3e.TabIndex = 2619
        Me.tb3e.Text = "mm"
        Me.tb3e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb2e
        Me.lb2e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2e.Location = New System.Drawing.Point(3, 50)
        Me.lb2e.Name = "lb2e"
        Me.lb2e.Size = New System.Drawing.Size(854, 40)
        Me.lb2e.TabIndex = 2618
        Me.lb2e.Text = "  2.  Wanneer   ga  je   die   rommel   opruimmen ?"
        Me.lb2e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tb2e
        Me.tb2e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb2e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2e.ForeColor = System.Drawing.Color.Red
        Me.tb2e.Location = New System.Drawing.Point(353, 17)
        Me.tb2e.Name = "tb2e"
        Me.tb2e.Size = New System.Drawing.Size(12, 28)
        Me.tb2e.TabIndex = 2617
        Me.tb2e.Text = "ll"
        Me.tb2e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tb1e
        Me.tb1e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb1e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1e.ForeColor = System.Drawing.Color.Red
        Me.tb1e.Location = New System.Drawing.Point(140, 17)
        Me.tb1e.Name = "tb1e"
        Me.tb1e.Size = New System.Drawing.Size(12, 28)
        Me.tb1e.TabIndex = 2616
        Me.tb1e.Text = "ll"
        Me.tb1e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lb1e
        Me.lb1e.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1e.Location = New System.Drawing.Point(3, 10)
        Me.lb1e.Name = "lb1e"
        Me.lb1e.Size = New System.Drawing.Size(854, 40)
        Me.lb1e.TabIndex = 2615
        Me.lb1e.Text = "  1.  De   mollen   draait   op   volle   kracht."
        Me.lb1e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'groep4b
        Me.groep4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.groep4b.Location = New System.Drawing.Point(3, 412)
        Me.groep4b.Name = "groep4b"
        Me.groep4b.Size = New System.Drawing.Size(853, 77)
        Me.groep4b.TabIndex = 1
        'spelgroep3
        Me.spelgroep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spelgroep3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spelgroep3.Controls.Add(Me.woord2)
        Me.spelgroep3.Controls.Add(Me.woord1)
        Me.spelgroep3.Controls.Add(Me.Panel16)
        Me.spelgroep3.Controls.Add(Me.Panel15)
        Me.spelgroep3.Location = New System.Drawing.Point(2, 2)
        Me.spelgroep3.Name = "spelgroep3"
        Me.spelgroep3.Size = New System.Drawing.Size(851, 481)
        Me.spelgroep3.TabIndex = 4989
        Me.spelgroep3.Visible = False
        'woord2
        Me.woord2.BackColor = System.Drawing.Color.Black
        Me.woord2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woord2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woord2.Location = New System.Drawing.Point(427, 415)
        Me.woord2.Name = "woord2"
        Me.woord2.Size = New System.Drawing.Size(418, 60)
        Me.woord2.TabIndex = 4437
        Me.woord2.Text = "bommen   --   bomen"
        Me.woord2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'woord1
        Me.woord1.BackColor = System.Drawing.Color.Black
        Me.woord1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woord1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woord1.Location = New System.Drawing.Point(5, 415)
        Me.woord1.Name = "woord1"
        Me.woord1.Size = New System.Drawing.Size(418, 60)
        Me.woord1.TabIndex = 4429
        Me.woord1.Text = "vlagen  --  vlaggen"
        Me.woord1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel16
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.tb20d)
        Me.Panel16.Controls.Add(Me.lb20)
        Me.Panel16.Controls.Add(Me.tb19d)
        Me.Panel16.Controls.Add(Me.lb19)
        Me.Panel16.Controls.Add(Me.tb18d)
        Me.Panel16.Controls.Add(Me.lb18)
        Me.Panel16.Controls.Add(Me.tb17d)
        Me.Panel16.Controls.Add(Me.lb17)
        Me.Panel16.Controls.Add(Me.tb16d)
        Me.Panel16.Controls.Add(Me.lb16)
        Me.Panel16.Controls.Add(Me.tb15d)
        Me.Panel16.Controls.Add(Me.lb15)
        Me.Panel16.Controls.Add(Me.tb14d)
        Me.Panel16.Controls.Add(Me.lb14)
        Me.Panel16.Controls.Add(Me.tb13d)
        Me.Panel16.Controls.Add(Me.lb13)
        Me.Panel16.Controls.Add(Me.tb12d)
        Me.Panel16.Controls.Add(Me.lb12)
        Me.Panel16.Controls.Add(Me.tb11d)
        Me.Panel16.Controls.Add(Me.lb11)
        Me.Panel16.Location = New System.Drawing.Point(427, 4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(418, 404)
        Me.Panel16.TabIndex = 4374
        'tb20d
        Me.tb20d.BackColor = System.Drawing.Color.PaleGreen
        Me.tb20d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb20d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb20d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20d.ForeColor = System.Drawing.Color.Red
        Me.tb20d.Location = New System.Drawing.Point(236, 370)
        Me.tb20d.Name = "tb20d"
        Me.tb20d.Size = New System.Drawing.Size(110, 25)
        Me.tb20d.TabIndex = 2589
        'lb20
        Me.lb20.BackColor = System.Drawing.Color.PaleGreen
        Me.lb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Blue
        Me.lb20.Location = New System.Drawing.Point(2, 362)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(414, 40)
        Me.lb20.TabIndex = 2588
        Me.lb20.Text = " 20. Zus ligt in de tuin te"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
