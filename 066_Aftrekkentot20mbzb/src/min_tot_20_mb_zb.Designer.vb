Partial Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_mb_zb))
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel2a3 = New System.Windows.Forms.Panel()
        Me.is8 = New System.Windows.Forms.Label()
        Me.plus9 = New System.Windows.Forms.Label()
        Me.tb3c3 = New System.Windows.Forms.TextBox()
        Me.tb3c2 = New System.Windows.Forms.TextBox()
        Me.tb3c1 = New System.Windows.Forms.TextBox()
        Me.is7 = New System.Windows.Forms.Label()
        Me.plus8 = New System.Windows.Forms.Label()
        Me.tb2c3 = New System.Windows.Forms.TextBox()
        Me.tb2c2 = New System.Windows.Forms.TextBox()
        Me.tb2c1 = New System.Windows.Forms.TextBox()
        Me.is6 = New System.Windows.Forms.Label()
        Me.plus7 = New System.Windows.Forms.Label()
        Me.tb1c3 = New System.Windows.Forms.TextBox()
        Me.tb1c2 = New System.Windows.Forms.TextBox()
        Me.tb1c1 = New System.Windows.Forms.TextBox()
        Me.daarna = New System.Windows.Forms.Label()
        Me.eerst = New System.Windows.Forms.Label()
        Me.dus3 = New System.Windows.Forms.Label()
        Me.oef3 = New System.Windows.Forms.Label()
        Me.Panel2a2 = New System.Windows.Forms.Panel()
        Me.tb1b3 = New System.Windows.Forms.TextBox()
        Me.is5 = New System.Windows.Forms.Label()
        Me.plus6 = New System.Windows.Forms.Label()
        Me.tb3b3 = New System.Windows.Forms.TextBox()
        Me.tb3b2 = New System.Windows.Forms.TextBox()
        Me.tb3b1 = New System.Windows.Forms.TextBox()
        Me.is4 = New System.Windows.Forms.Label()
        Me.plus5 = New System.Windows.Forms.Label()
        Me.tb2b3 = New System.Windows.Forms.TextBox()
        Me.tb2b2 = New System.Windows.Forms.TextBox()
        Me.tb2b1 = New System.Windows.Forms.TextBox()
        Me.is3 = New System.Windows.Forms.Label()
        Me.plus3 = New System.Windows.Forms.Label()
        Me.tb1b2 = New System.Windows.Forms.TextBox()
        Me.tb1b1 = New System.Windows.Forms.TextBox()
        Me.en = New System.Windows.Forms.Label()
        Me.dus2 = New System.Windows.Forms.Label()
        Me.weet2 = New System.Windows.Forms.Label()
        Me.oef2 = New System.Windows.Forms.Label()
        Me.Panel2a1 = New System.Windows.Forms.Panel()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.goed3a = New System.Windows.Forms.PictureBox()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.vb = New System.Windows.Forms.Label()
        Me.is2 = New System.Windows.Forms.Label()
        Me.plus2 = New System.Windows.Forms.Label()
        Me.tb2a3 = New System.Windows.Forms.TextBox()
        Me.tb2a2 = New System.Windows.Forms.TextBox()
        Me.tb2a1 = New System.Windows.Forms.TextBox()
        Me.dus1 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.plus1 = New System.Windows.Forms.Label()
        Me.tb1a3 = New System.Windows.Forms.TextBox()
        Me.tb1a2 = New System.Windows.Forms.TextBox()
        Me.tb1a1 = New System.Windows.Forms.TextBox()
        Me.weet1 = New System.Windows.Forms.Label()
        Me.oef1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.vb1 = New System.Windows.Forms.Label()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.info = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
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
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1200 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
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
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer2400 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(675, 22)
        Me.mn1.Text = "1.  Afdoen tot 10  of  10  afdoen : 17 - ?   =  10  --  17 - 10  =  ?"
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(675, 22)
        Me.mn2.Text = "2.  Minsommen die bij mekaar horen : 17 - 5  =  12  en  17 - 12  =  5."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(675, 22)
        Me.mn3.Text = "3.  Bij minsommen zoals  13 - 5  de passende stappen  (-3   -2)  aanklikken : 13 " & _
            "- 3 = 10  --  10 - 2 = 8."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(675, 22)
        Me.mn4.Text = "4.  Drie soorten minsommen zoals 17 - 5  --  17 - 13  --  17 - 9  in stappen opl" & _
            "ossen."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(675, 22)
        Me.mn5.Text = "5.  Bij drie soorten minsommen de uitkomsten aanklikken."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(675, 22)
        Me.mn6.Text = "6.  Bij  minsommen telkens de twee corresponderende plussommen vinden."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(675, 22)
        Me.mnStop.Text = "     Stoppen"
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel2a3)
        Me.Panel2.Controls.Add(Me.Panel2a2)
        Me.Panel2.Controls.Add(Me.Panel2a1)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(13, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(973, 527)
        Me.Panel2.TabIndex = 4284
        Me.Panel2.Visible = False
        '
        'Panel2a3
        '
        Me.Panel2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2a3.Controls.Add(Me.is8)
        Me.Panel2a3.Controls.Add(Me.plus9)
        Me.Panel2a3.Controls.Add(Me.tb3c3)
        Me.Panel2a3.Controls.Add(Me.tb3c2)
        Me.Panel2a3.Controls.Add(Me.tb3c1)
        Me.Panel2a3.Controls.Add(Me.is7)
        Me.Panel2a3.Controls.Add(Me.plus8)
        Me.Panel2a3.Controls.Add(Me.tb2c3)
        Me.Panel2a3.Controls.Add(Me.tb2c2)
        Me.Panel2a3.Controls.Add(Me.tb2c1)
        Me.Panel2a3.Controls.Add(Me.is6)
        Me.Panel2a3.Controls.Add(Me.plus7)
        Me.Panel2a3.Controls.Add(Me.tb1c3)
        Me.Panel2a3.Controls.Add(Me.tb1c2)
        Me.Panel2a3.Controls.Add(Me.tb1c1)
        Me.Panel2a3.Controls.Add(Me.daarna)
        Me.Panel2a3.Controls.Add(Me.eerst)
        Me.Panel2a3.Controls.Add(Me.dus3)
        Me.Panel2a3.Controls.Add(Me.oef3)
        Me.Panel2a3.Location = New System.Drawing.Point(649, 3)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(321, 521)
        Me.Panel2a3.TabIndex = 4
        '
        'is8
        '
        Me.is8.BackColor = System.Drawing.Color.LemonChiffon
        Me.is8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is8.ForeColor = System.Drawing.Color.Blue
        Me.is8.Location = New System.Drawing.Point(179, 406)
        Me.is8.Name = "is8"
        Me.is8.Size = New System.Drawing.Size(80, 43)
        Me.is8.TabIndex = 2390
        Me.is8.Text = "="
        Me.is8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus9
        '
        Me.plus9.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus9.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus9.ForeColor = System.Drawing.Color.Blue
        Me.plus9.Location = New System.Drawing.Point(78, 406)
        Me.plus9.Name = "plus9"
        Me.plus9.Size = New System.Drawing.Size(50, 43)
        Me.plus9.TabIndex = 2389
        Me.plus9.Text = "-"
        Me.plus9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb3c3
        '
        Me.tb3c3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3c3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3c3.ForeColor = System.Drawing.Color.Red
        Me.tb3c3.Location = New System.Drawing.Point(261, 406)
        Me.tb3c3.Name = "tb3c3"
        Me.tb3c3.Size = New System.Drawing.Size(50, 44)
        Me.tb3c3.TabIndex = 2388
        Me.tb3c3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3c2
        '
        Me.tb3c2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3c2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3c2.ForeColor = System.Drawing.Color.Magenta
        Me.tb3c2.Location = New System.Drawing.Point(129, 406)
        Me.tb3c2.Name = "tb3c2"
        Me.tb3c2.Size = New System.Drawing.Size(50, 44)
        Me.tb3c2.TabIndex = 2387
        Me.tb3c2.Text = "6"
        Me.tb3c2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3c1
        '
        Me.tb3c1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3c1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3c1.ForeColor = System.Drawing.Color.Magenta
        Me.tb3c1.Location = New System.Drawing.Point(28, 406)
        Me.tb3c1.Name = "tb3c1"
        Me.tb3c1.Size = New System.Drawing.Size(50, 44)
        Me.tb3c1.TabIndex = 2386
        Me.tb3c1.Text = "8"
        Me.tb3c1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'is7
        '
        Me.is7.BackColor = System.Drawing.Color.LemonChiffon
        Me.is7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is7.ForeColor = System.Drawing.Color.Blue
        Me.is7.Location = New System.Drawing.Point(177, 250)
        Me.is7.Name = "is7"
        Me.is7.Size = New System.Drawing.Size(80, 43)
        Me.is7.TabIndex = 2385
        Me.is7.Text = "="
        Me.is7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus8
        '
        Me.plus8.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus8.ForeColor = System.Drawing.Color.Blue
        Me.plus8.Location = New System.Drawing.Point(76, 250)
        Me.plus8.Name = "plus8"
        Me.plus8.Size = New System.Drawing.Size(50, 43)
        Me.plus8.TabIndex = 2384
        Me.plus8.Text = "-"
        Me.plus8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb2c3
        '
        Me.tb2c3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2c3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2c3.ForeColor = System.Drawing.Color.Red
        Me.tb2c3.Location = New System.Drawing.Point(259, 250)
        Me.tb2c3.Name = "tb2c3"
        Me.tb2c3.Size = New System.Drawing.Size(50, 44)
        Me.tb2c3.TabIndex = 2383
        Me.tb2c3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2c2
        '
        Me.tb2c2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2c2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2c2.ForeColor = System.Drawing.Color.Red
        Me.tb2c2.Location = New System.Drawing.Point(127, 250)
        Me.tb2c2.Name = "tb2c2"
        Me.tb2c2.Size = New System.Drawing.Size(50, 44)
        Me.tb2c2.TabIndex = 2382
        Me.tb2c2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2c1
        '
        Me.tb2c1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2c1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2c1.ForeColor = System.Drawing.Color.Red
        Me.tb2c1.Location = New System.Drawing.Point(26, 250)
        Me.tb2c1.Name = "tb2c1"
        Me.tb2c1.Size = New System.Drawing.Size(50, 44)
        Me.tb2c1.TabIndex = 2381
        Me.tb2c1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'is6
        '
        Me.is6.BackColor = System.Drawing.Color.LemonChiffon
        Me.is6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is6.ForeColor = System.Drawing.Color.Blue
        Me.is6.Location = New System.Drawing.Point(175, 112)
        Me.is6.Name = "is6"
        Me.is6.Size = New System.Drawing.Size(80, 43)
        Me.is6.TabIndex = 2380
        Me.is6.Text = "="
        Me.is6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus7
        '
        Me.plus7.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus7.ForeColor = System.Drawing.Color.Blue
        Me.plus7.Location = New System.Drawing.Point(74, 112)
        Me.plus7.Name = "plus7"
        Me.plus7.Size = New System.Drawing.Size(50, 43)
        Me.plus7.TabIndex = 2379
        Me.plus7.Text = "-"
        Me.plus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb1c3
        '
        Me.tb1c3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1c3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1c3.ForeColor = System.Drawing.Color.Red
        Me.tb1c3.Location = New System.Drawing.Point(257, 112)
        Me.tb1c3.Name = "tb1c3"
        Me.tb1c3.Size = New System.Drawing.Size(50, 44)
        Me.tb1c3.TabIndex = 2378
        Me.tb1c3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1c2
        '
        Me.tb1c2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1c2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1c2.ForeColor = System.Drawing.Color.Red
        Me.tb1c2.Location = New System.Drawing.Point(125, 112)
        Me.tb1c2.Name = "tb1c2"
        Me.tb1c2.Size = New System.Drawing.Size(50, 44)
        Me.tb1c2.TabIndex = 2377
        Me.tb1c2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1c1
        '
        Me.tb1c1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1c1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1c1.ForeColor = System.Drawing.Color.Magenta
        Me.tb1c1.Location = New System.Drawing.Point(24, 112)
        Me.tb1c1.Name = "tb1c1"
        Me.tb1c1.Size = New System.Drawing.Size(50, 44)
        Me.tb1c1.TabIndex = 2376
        Me.tb1c1.Text = "8"
        Me.tb1c1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'daarna
        '
        Me.daarna.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.daarna.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daarna.ForeColor = System.Drawing.Color.Black
        Me.daarna.Location = New System.Drawing.Point(17, 204)
        Me.daarna.Name = "daarna"
        Me.daarna.Size = New System.Drawing.Size(130, 38)
        Me.daarna.TabIndex = 2375
        Me.daarna.Text = "Daarna :"
        Me.daarna.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'eerst
        '
        Me.eerst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eerst.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eerst.ForeColor = System.Drawing.Color.Black
        Me.eerst.Location = New System.Drawing.Point(17, 70)
        Me.eerst.Name = "eerst"
        Me.eerst.Size = New System.Drawing.Size(106, 38)
        Me.eerst.TabIndex = 2374
        Me.eerst.Text = "Eerst :"
        Me.eerst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dus3
        '
        Me.dus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dus3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus3.ForeColor = System.Drawing.Color.Black
        Me.dus3.Location = New System.Drawing.Point(17, 362)
        Me.dus3.Name = "dus3"
        Me.dus3.Size = New System.Drawing.Size(90, 38)
        Me.dus3.TabIndex = 2373
        Me.dus3.Text = "Dus :"
        Me.dus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef3
        '
        Me.oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef3.ForeColor = System.Drawing.Color.White
        Me.oef3.Location = New System.Drawing.Point(100, 18)
        Me.oef3.Name = "oef3"
        Me.oef3.Size = New System.Drawing.Size(120, 45)
        Me.oef3.TabIndex = 2372
        Me.oef3.Text = "8 + 6"
        Me.oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a2
        '
        Me.Panel2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2a2.Controls.Add(Me.tb1b3)
        Me.Panel2a2.Controls.Add(Me.is5)
        Me.Panel2a2.Controls.Add(Me.plus6)
        Me.Panel2a2.Controls.Add(Me.tb3b3)
        Me.Panel2a2.Controls.Add(Me.tb3b2)
        Me.Panel2a2.Controls.Add(Me.tb3b1)
        Me.Panel2a2.Controls.Add(Me.is4)
        Me.Panel2a2.Controls.Add(Me.plus5)
        Me.Panel2a2.Controls.Add(Me.tb2b3)
        Me.Panel2a2.Controls.Add(Me.tb2b2)
        Me.Panel2a2.Controls.Add(Me.tb2b1)
        Me.Panel2a2.Controls.Add(Me.is3)
        Me.Panel2a2.Controls.Add(Me.plus3)
        Me.Panel2a2.Controls.Add(Me.tb1b2)
        Me.Panel2a2.Controls.Add(Me.tb1b1)
        Me.Panel2a2.Controls.Add(Me.en)
        Me.Panel2a2.Controls.Add(Me.dus2)
        Me.Panel2a2.Controls.Add(Me.weet2)
        Me.Panel2a2.Controls.Add(Me.oef2)
        Me.Panel2a2.Location = New System.Drawing.Point(326, 3)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(321, 521)
        Me.Panel2a2.TabIndex = 3
        '
        'tb1b3
        '
        Me.tb1b3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1b3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1b3.ForeColor = System.Drawing.Color.Red
        Me.tb1b3.Location = New System.Drawing.Point(258, 114)
        Me.tb1b3.Name = "tb1b3"
        Me.tb1b3.Size = New System.Drawing.Size(50, 44)
        Me.tb1b3.TabIndex = 2393
        Me.tb1b3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'is5
        '
        Me.is5.BackColor = System.Drawing.Color.LemonChiffon
        Me.is5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is5.ForeColor = System.Drawing.Color.Blue
        Me.is5.Location = New System.Drawing.Point(178, 408)
        Me.is5.Name = "is5"
        Me.is5.Size = New System.Drawing.Size(80, 43)
        Me.is5.TabIndex = 2392
        Me.is5.Text = "="
        Me.is5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus6
        '
        Me.plus6.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus6.ForeColor = System.Drawing.Color.Blue
        Me.plus6.Location = New System.Drawing.Point(77, 408)
        Me.plus6.Name = "plus6"
        Me.plus6.Size = New System.Drawing.Size(50, 43)
        Me.plus6.TabIndex = 2391
        Me.plus6.Text = "-"
        Me.plus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb3b3
        '
        Me.tb3b3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3b3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3b3.ForeColor = System.Drawing.Color.Red
        Me.tb3b3.Location = New System.Drawing.Point(258, 408)
        Me.tb3b3.Name = "tb3b3"
        Me.tb3b3.Size = New System.Drawing.Size(50, 44)
        Me.tb3b3.TabIndex = 2390
        Me.tb3b3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3b2
        '
        Me.tb3b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3b2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3b2.ForeColor = System.Drawing.Color.Magenta
        Me.tb3b2.Location = New System.Drawing.Point(128, 408)
        Me.tb3b2.Name = "tb3b2"
        Me.tb3b2.Size = New System.Drawing.Size(50, 44)
        Me.tb3b2.TabIndex = 2389
        Me.tb3b2.Text = "13"
        Me.tb3b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3b1
        '
        Me.tb3b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3b1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3b1.ForeColor = System.Drawing.Color.Magenta
        Me.tb3b1.Location = New System.Drawing.Point(27, 408)
        Me.tb3b1.Name = "tb3b1"
        Me.tb3b1.Size = New System.Drawing.Size(50, 44)
        Me.tb3b1.TabIndex = 2388
        Me.tb3b1.Text = "6"
        Me.tb3b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'is4
        '
        Me.is4.BackColor = System.Drawing.Color.LemonChiffon
        Me.is4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is4.ForeColor = System.Drawing.Color.Blue
        Me.is4.Location = New System.Drawing.Point(178, 252)
        Me.is4.Name = "is4"
        Me.is4.Size = New System.Drawing.Size(80, 43)
        Me.is4.TabIndex = 2387
        Me.is4.Text = "="
        Me.is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus5
        '
        Me.plus5.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus5.ForeColor = System.Drawing.Color.Blue
        Me.plus5.Location = New System.Drawing.Point(77, 252)
        Me.plus5.Name = "plus5"
        Me.plus5.Size = New System.Drawing.Size(50, 43)
        Me.plus5.TabIndex = 2386
        Me.plus5.Text = "-"
        Me.plus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb2b3
        '
        Me.tb2b3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2b3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2b3.ForeColor = System.Drawing.Color.Red
        Me.tb2b3.Location = New System.Drawing.Point(258, 252)
        Me.tb2b3.Name = "tb2b3"
        Me.tb2b3.Size = New System.Drawing.Size(50, 44)
        Me.tb2b3.TabIndex = 2385
        Me.tb2b3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2b2
        '
        Me.tb2b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2b2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2b2.ForeColor = System.Drawing.Color.Red
        Me.tb2b2.Location = New System.Drawing.Point(128, 252)
        Me.tb2b2.Name = "tb2b2"
        Me.tb2b2.Size = New System.Drawing.Size(50, 44)
        Me.tb2b2.TabIndex = 2384
        Me.tb2b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2b1
        '
        Me.tb2b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2b1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2b1.ForeColor = System.Drawing.Color.Red
        Me.tb2b1.Location = New System.Drawing.Point(27, 252)
        Me.tb2b1.Name = "tb2b1"
        Me.tb2b1.Size = New System.Drawing.Size(50, 44)
        Me.tb2b1.TabIndex = 2383
        Me.tb2b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'is3
        '
        Me.is3.BackColor = System.Drawing.Color.LemonChiffon
        Me.is3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3.ForeColor = System.Drawing.Color.Blue
        Me.is3.Location = New System.Drawing.Point(178, 114)
        Me.is3.Name = "is3"
        Me.is3.Size = New System.Drawing.Size(80, 43)
        Me.is3.TabIndex = 2382
        Me.is3.Text = "="
        Me.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus3
        '
        Me.plus3.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3.ForeColor = System.Drawing.Color.Blue
        Me.plus3.Location = New System.Drawing.Point(77, 114)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(50, 43)
        Me.plus3.TabIndex = 2381
        Me.plus3.Text = "-"
        Me.plus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb1b2
        '
        Me.tb1b2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1b2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1b2.ForeColor = System.Drawing.Color.Magenta
        Me.tb1b2.Location = New System.Drawing.Point(128, 114)
        Me.tb1b2.Name = "tb1b2"
        Me.tb1b2.Size = New System.Drawing.Size(50, 44)
        Me.tb1b2.TabIndex = 2379
        Me.tb1b2.Text = "13"
        Me.tb1b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1b1
        '
        Me.tb1b1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1b1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1b1.ForeColor = System.Drawing.Color.Magenta
        Me.tb1b1.Location = New System.Drawing.Point(27, 114)
        Me.tb1b1.Name = "tb1b1"
        Me.tb1b1.Size = New System.Drawing.Size(50, 44)
        Me.tb1b1.TabIndex = 2378
        Me.tb1b1.Text = "6"
        Me.tb1b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'en
        '
        Me.en.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.en.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en.ForeColor = System.Drawing.Color.Black
        Me.en.Location = New System.Drawing.Point(15, 206)
        Me.en.Name = "en"
        Me.en.Size = New System.Drawing.Size(126, 38)
        Me.en.TabIndex = 2377
        Me.en.Text = "Daarna :"
        Me.en.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dus2
        '
        Me.dus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dus2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus2.ForeColor = System.Drawing.Color.Black
        Me.dus2.Location = New System.Drawing.Point(15, 364)
        Me.dus2.Name = "dus2"
        Me.dus2.Size = New System.Drawing.Size(90, 38)
        Me.dus2.TabIndex = 2376
        Me.dus2.Text = "Dus :"
        Me.dus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'weet2
        '
        Me.weet2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.weet2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weet2.ForeColor = System.Drawing.Color.Black
        Me.weet2.Location = New System.Drawing.Point(15, 72)
        Me.weet2.Name = "weet2"
        Me.weet2.Size = New System.Drawing.Size(106, 38)
        Me.weet2.TabIndex = 2375
        Me.weet2.Text = "Eerst :"
        Me.weet2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef2
        '
        Me.oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef2.ForeColor = System.Drawing.Color.White
        Me.oef2.Location = New System.Drawing.Point(103, 18)
        Me.oef2.Name = "oef2"
        Me.oef2.Size = New System.Drawing.Size(120, 45)
        Me.oef2.TabIndex = 2374
        Me.oef2.Text = "19 - 13"
        Me.oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2a1
        '
        Me.Panel2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2a1.Controls.Add(Me.fout1a)
        Me.Panel2a1.Controls.Add(Me.goed3a)
        Me.Panel2a1.Controls.Add(Me.goed2a)
        Me.Panel2a1.Controls.Add(Me.goed1a)
        Me.Panel2a1.Controls.Add(Me.vb)
        Me.Panel2a1.Controls.Add(Me.is2)
        Me.Panel2a1.Controls.Add(Me.plus2)
        Me.Panel2a1.Controls.Add(Me.tb2a3)
        Me.Panel2a1.Controls.Add(Me.tb2a2)
        Me.Panel2a1.Controls.Add(Me.tb2a1)
        Me.Panel2a1.Controls.Add(Me.dus1)
        Me.Panel2a1.Controls.Add(Me.is1)
        Me.Panel2a1.Controls.Add(Me.plus1)
        Me.Panel2a1.Controls.Add(Me.tb1a3)
        Me.Panel2a1.Controls.Add(Me.tb1a2)
        Me.Panel2a1.Controls.Add(Me.tb1a1)
        Me.Panel2a1.Controls.Add(Me.weet1)
        Me.Panel2a1.Controls.Add(Me.oef1)
        Me.Panel2a1.Location = New System.Drawing.Point(3, 3)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(321, 521)
        Me.Panel2a1.TabIndex = 2
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(143, 319)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 2397
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'goed3a
        '
        Me.goed3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(131, 327)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(64, 64)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 2396
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(211, 325)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 2395
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(47, 325)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 2394
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'vb
        '
        Me.vb.BackColor = System.Drawing.Color.Maroon
        Me.vb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb.Location = New System.Drawing.Point(24, 408)
        Me.vb.Name = "vb"
        Me.vb.Size = New System.Drawing.Size(275, 50)
        Me.vb.TabIndex = 2393
        Me.vb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.LemonChiffon
        Me.is2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Blue
        Me.is2.Location = New System.Drawing.Point(173, 260)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(80, 43)
        Me.is2.TabIndex = 2392
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus2
        '
        Me.plus2.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Blue
        Me.plus2.Location = New System.Drawing.Point(73, 260)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(50, 43)
        Me.plus2.TabIndex = 2391
        Me.plus2.Text = "-"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb2a3
        '
        Me.tb2a3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2a3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2a3.ForeColor = System.Drawing.Color.Red
        Me.tb2a3.Location = New System.Drawing.Point(253, 260)
        Me.tb2a3.Name = "tb2a3"
        Me.tb2a3.Size = New System.Drawing.Size(50, 44)
        Me.tb2a3.TabIndex = 2390
        Me.tb2a3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2a2
        '
        Me.tb2a2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2a2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2a2.ForeColor = System.Drawing.Color.Magenta
        Me.tb2a2.Location = New System.Drawing.Point(123, 260)
        Me.tb2a2.Name = "tb2a2"
        Me.tb2a2.Size = New System.Drawing.Size(50, 44)
        Me.tb2a2.TabIndex = 2389
        Me.tb2a2.Text = "3"
        Me.tb2a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2a1
        '
        Me.tb2a1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2a1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2a1.ForeColor = System.Drawing.Color.Magenta
        Me.tb2a1.Location = New System.Drawing.Point(24, 260)
        Me.tb2a1.Name = "tb2a1"
        Me.tb2a1.Size = New System.Drawing.Size(50, 44)
        Me.tb2a1.TabIndex = 2388
        Me.tb2a1.Text = "15"
        Me.tb2a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dus1
        '
        Me.dus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dus1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus1.ForeColor = System.Drawing.Color.Black
        Me.dus1.Location = New System.Drawing.Point(14, 206)
        Me.dus1.Name = "dus1"
        Me.dus1.Size = New System.Drawing.Size(90, 38)
        Me.dus1.TabIndex = 2387
        Me.dus1.Text = "Dus :"
        Me.dus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.LemonChiffon
        Me.is1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.is1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Blue
        Me.is1.Location = New System.Drawing.Point(173, 112)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(80, 43)
        Me.is1.TabIndex = 2386
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus1
        '
        Me.plus1.BackColor = System.Drawing.Color.LemonChiffon
        Me.plus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Blue
        Me.plus1.Location = New System.Drawing.Point(73, 112)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(50, 43)
        Me.plus1.TabIndex = 2385
        Me.plus1.Text = "-"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb1a3
        '
        Me.tb1a3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1a3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1a3.ForeColor = System.Drawing.Color.Red
        Me.tb1a3.Location = New System.Drawing.Point(253, 112)
        Me.tb1a3.Name = "tb1a3"
        Me.tb1a3.Size = New System.Drawing.Size(50, 44)
        Me.tb1a3.TabIndex = 2384
        Me.tb1a3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1a2
        '
        Me.tb1a2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1a2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1a2.ForeColor = System.Drawing.Color.Red
        Me.tb1a2.Location = New System.Drawing.Point(123, 112)
        Me.tb1a2.Name = "tb1a2"
        Me.tb1a2.Size = New System.Drawing.Size(50, 44)
        Me.tb1a2.TabIndex = 2383
        Me.tb1a2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1a1
        '
        Me.tb1a1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1a1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1a1.ForeColor = System.Drawing.Color.Red
        Me.tb1a1.Location = New System.Drawing.Point(24, 112)
        Me.tb1a1.Name = "tb1a1"
        Me.tb1a1.Size = New System.Drawing.Size(50, 44)
        Me.tb1a1.TabIndex = 2382
        Me.tb1a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'weet1
        '
        Me.weet1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.weet1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weet1.ForeColor = System.Drawing.Color.Black
        Me.weet1.Location = New System.Drawing.Point(16, 70)
        Me.weet1.Name = "weet1"
        Me.weet1.Size = New System.Drawing.Size(122, 38)
        Me.weet1.TabIndex = 2381
        Me.weet1.Text = "Ik weet :"
        Me.weet1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef1
        '
        Me.oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef1.ForeColor = System.Drawing.Color.White
        Me.oef1.Location = New System.Drawing.Point(99, 18)
        Me.oef1.Name = "oef1"
        Me.oef1.Size = New System.Drawing.Size(120, 45)
        Me.oef1.TabIndex = 2380
        Me.oef1.Text = "15 + 3"
        Me.oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Controls.Add(Me.lb16)
        Me.Panel1.Controls.Add(Me.info)
        Me.Panel1.Controls.Add(Me.lb7)
        Me.Panel1.Controls.Add(Me.lb14)
        Me.Panel1.Controls.Add(Me.lb6)
        Me.Panel1.Controls.Add(Me.lb8)
        Me.Panel1.Controls.Add(Me.lb9)
        Me.Panel1.Controls.Add(Me.lb15)
        Me.Panel1.Controls.Add(Me.lb2)
        Me.Panel1.Controls.Add(Me.lb10)
        Me.Panel1.Controls.Add(Me.lb11)
        Me.Panel1.Controls.Add(Me.lb3)
        Me.Panel1.Controls.Add(Me.lb4)
        Me.Panel1.Controls.Add(Me.lb5)
        Me.Panel1.Controls.Add(Me.lb12)
        Me.Panel1.Controls.Add(Me.lb13)
        Me.Panel1.Controls.Add(Me.lb1)
        Me.Panel1.Controls.Add(Me.lb10a2)
        Me.Panel1.Controls.Add(Me.lb10a3)
        Me.Panel1.Controls.Add(Me.lb10a1)
        Me.Panel1.Controls.Add(Me.lb9a2)
        Me.Panel1.Controls.Add(Me.lb9a3)
        Me.Panel1.Controls.Add(Me.lb9a1)
        Me.Panel1.Controls.Add(Me.lb8a2)
        Me.Panel1.Controls.Add(Me.lb8a3)
        Me.Panel1.Controls.Add(Me.lb8a1)
        Me.Panel1.Controls.Add(Me.lb7a2)
        Me.Panel1.Controls.Add(Me.lb7a3)
        Me.Panel1.Controls.Add(Me.lb7a1)
        Me.Panel1.Controls.Add(Me.lb6a2)
        Me.Panel1.Controls.Add(Me.lb6a3)
        Me.Panel1.Controls.Add(Me.lb6a1)
        Me.Panel1.Controls.Add(Me.lb5a2)
        Me.Panel1.Controls.Add(Me.lb5a3)
        Me.Panel1.Controls.Add(Me.lb5a1)
        Me.Panel1.Controls.Add(Me.lb4a2)
        Me.Panel1.Controls.Add(Me.lb4a3)
        Me.Panel1.Controls.Add(Me.lb4a1)
        Me.Panel1.Controls.Add(Me.lb3a2)
        Me.Panel1.Controls.Add(Me.lb3a3)
        Me.Panel1.Controls.Add(Me.lb3a1)
        Me.Panel1.Controls.Add(Me.lb2a2)
        Me.Panel1.Controls.Add(Me.lb2a3)
        Me.Panel1.Controls.Add(Me.lb2a1)
        Me.Panel1.Controls.Add(Me.lb1a2)
        Me.Panel1.Controls.Add(Me.lb1a3)
        Me.Panel1.Controls.Add(Me.lb1a1)
        Me.Panel1.Controls.Add(Me.lb4a)
        Me.Panel1.Controls.Add(Me.lb3a)
        Me.Panel1.Controls.Add(Me.lb6a)
        Me.Panel1.Controls.Add(Me.lb5a)
        Me.Panel1.Controls.Add(Me.lb10a)
        Me.Panel1.Controls.Add(Me.lb9a)
        Me.Panel1.Controls.Add(Me.lb8a)
        Me.Panel1.Controls.Add(Me.lb7a)
        Me.Panel1.Controls.Add(Me.lb2a)
        Me.Panel1.Controls.Add(Me.lb1a)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(973, 527)
        Me.Panel1.TabIndex = 4285
        Me.Panel1.Visible = False
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.Controls.Add(Me.vb1)
        Me.Panel1a.Controls.Add(Me.fout1)
        Me.Panel1a.Controls.Add(Me.goed3)
        Me.Panel1a.Controls.Add(Me.goed2)
        Me.Panel1a.Controls.Add(Me.goed1)
        Me.Panel1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1a.Location = New System.Drawing.Point(526, 3)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(125, 521)
        Me.Panel1a.TabIndex = 2363
        '
        'vb1
        '
        Me.vb1.BackColor = System.Drawing.Color.Black
        Me.vb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb1.Location = New System.Drawing.Point(29, 8)
        Me.vb1.Name = "vb1"
        Me.vb1.Size = New System.Drawing.Size(68, 112)
        Me.vb1.TabIndex = 2387
        Me.vb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb1.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(42, 266)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2386
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(29, 253)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 2384
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(29, 170)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 2383
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(29, 337)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 2382
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(811, 475)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(160, 50)
        Me.lb16.TabIndex = 2362
        Me.lb16.Text = "16"
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'info
        '
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.ForeColor = System.Drawing.Color.Blue
        Me.info.Location = New System.Drawing.Point(652, 2)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(319, 130)
        Me.info.TabIndex = 2361
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(652, 426)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(160, 50)
        Me.lb7.TabIndex = 2360
        Me.lb7.Text = "7"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(811, 377)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(160, 50)
        Me.lb14.TabIndex = 2359
        Me.lb14.Text = "14"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(652, 377)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(160, 50)
        Me.lb6.TabIndex = 2358
        Me.lb6.Text = "6"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(652, 475)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(160, 50)
        Me.lb8.TabIndex = 2357
        Me.lb8.Text = "8"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(811, 132)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(160, 50)
        Me.lb9.TabIndex = 2356
        Me.lb9.Text = "9"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(811, 426)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(160, 50)
        Me.lb15.TabIndex = 2355
        Me.lb15.Text = "15"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(652, 181)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(160, 50)
        Me.lb2.TabIndex = 2354
        Me.lb2.Text = "2"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(811, 181)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(160, 50)
        Me.lb10.TabIndex = 2353
        Me.lb10.Text = "10"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(811, 230)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(160, 50)
        Me.lb11.TabIndex = 2352
        Me.lb11.Text = "11"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(652, 230)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(160, 50)
        Me.lb3.TabIndex = 2351
        Me.lb3.Text = "3"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(652, 279)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(160, 50)
        Me.lb4.TabIndex = 2350
        Me.lb4.Text = "4"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(652, 328)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(160, 50)
        Me.lb5.TabIndex = 2349
        Me.lb5.Text = "5"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(811, 279)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(160, 50)
        Me.lb12.TabIndex = 2348
        Me.lb12.Text = "12"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(811, 328)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(160, 50)
        Me.lb13.TabIndex = 2347
        Me.lb13.Text = "13"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(652, 132)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(160, 50)
        Me.lb1.TabIndex = 2346
        Me.lb1.Text = "1"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10a2
        '
        Me.lb10a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a2.ForeColor = System.Drawing.Color.Black
        Me.lb10a2.Location = New System.Drawing.Point(264, 454)
        Me.lb10a2.Name = "lb10a2"
        Me.lb10a2.Size = New System.Drawing.Size(260, 34)
        Me.lb10a2.TabIndex = 2345
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.Visible = False
        '
        'lb10a3
        '
        Me.lb10a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a3.ForeColor = System.Drawing.Color.Red
        Me.lb10a3.Location = New System.Drawing.Point(264, 488)
        Me.lb10a3.Name = "lb10a3"
        Me.lb10a3.Size = New System.Drawing.Size(260, 36)
        Me.lb10a3.TabIndex = 2344
        Me.lb10a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a3.Visible = False
        '
        'lb10a1
        '
        Me.lb10a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a1.ForeColor = System.Drawing.Color.Black
        Me.lb10a1.Location = New System.Drawing.Point(264, 420)
        Me.lb10a1.Name = "lb10a1"
        Me.lb10a1.Size = New System.Drawing.Size(260, 34)
        Me.lb10a1.TabIndex = 2343
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.Visible = False
        '
        'lb9a2
        '
        Me.lb9a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a2.ForeColor = System.Drawing.Color.Black
        Me.lb9a2.Location = New System.Drawing.Point(3, 454)
        Me.lb9a2.Name = "lb9a2"
        Me.lb9a2.Size = New System.Drawing.Size(260, 34)
        Me.lb9a2.TabIndex = 2342
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.Visible = False
        '
        'lb9a3
        '
        Me.lb9a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a3.ForeColor = System.Drawing.Color.Red
        Me.lb9a3.Location = New System.Drawing.Point(3, 488)
        Me.lb9a3.Name = "lb9a3"
        Me.lb9a3.Size = New System.Drawing.Size(260, 36)
        Me.lb9a3.TabIndex = 2341
        Me.lb9a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a3.Visible = False
        '
        'lb9a1
        '
        Me.lb9a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a1.ForeColor = System.Drawing.Color.Black
        Me.lb9a1.Location = New System.Drawing.Point(3, 420)
        Me.lb9a1.Name = "lb9a1"
        Me.lb9a1.Size = New System.Drawing.Size(260, 34)
        Me.lb9a1.TabIndex = 2340
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.Visible = False
        '
        'lb8a2
        '
        Me.lb8a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a2.ForeColor = System.Drawing.Color.Black
        Me.lb8a2.Location = New System.Drawing.Point(264, 350)
        Me.lb8a2.Name = "lb8a2"
        Me.lb8a2.Size = New System.Drawing.Size(260, 34)
        Me.lb8a2.TabIndex = 2339
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.Visible = False
        '
        'lb8a3
        '
        Me.lb8a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a3.ForeColor = System.Drawing.Color.Red
        Me.lb8a3.Location = New System.Drawing.Point(264, 384)
        Me.lb8a3.Name = "lb8a3"
        Me.lb8a3.Size = New System.Drawing.Size(260, 35)
        Me.lb8a3.TabIndex = 2338
        Me.lb8a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a3.Visible = False
        '
        'lb8a1
        '
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Location = New System.Drawing.Point(264, 316)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(260, 34)
        Me.lb8a1.TabIndex = 2337
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = False
        '
        'lb7a2
        '
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a2.ForeColor = System.Drawing.Color.Black
        Me.lb7a2.Location = New System.Drawing.Point(3, 350)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(260, 34)
        Me.lb7a2.TabIndex = 2336
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = False
        '
        'lb7a3
        '
        Me.lb7a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a3.ForeColor = System.Drawing.Color.Red
        Me.lb7a3.Location = New System.Drawing.Point(3, 384)
        Me.lb7a3.Name = "lb7a3"
        Me.lb7a3.Size = New System.Drawing.Size(260, 35)
        Me.lb7a3.TabIndex = 2335
        Me.lb7a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a3.Visible = False
        '
        'lb7a1
        '
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Location = New System.Drawing.Point(3, 316)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(260, 34)
        Me.lb7a1.TabIndex = 2334
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.Visible = False
        '
        'lb6a2
        '
        Me.lb6a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a2.ForeColor = System.Drawing.Color.Black
        Me.lb6a2.Location = New System.Drawing.Point(264, 246)
        Me.lb6a2.Name = "lb6a2"
        Me.lb6a2.Size = New System.Drawing.Size(260, 34)
        Me.lb6a2.TabIndex = 2333
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.Visible = False
        '
        'lb6a3
        '
        Me.lb6a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a3.ForeColor = System.Drawing.Color.Red
        Me.lb6a3.Location = New System.Drawing.Point(264, 280)
        Me.lb6a3.Name = "lb6a3"
        Me.lb6a3.Size = New System.Drawing.Size(260, 35)
        Me.lb6a3.TabIndex = 2332
        Me.lb6a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a3.Visible = False
        '
        'lb6a1
        '
        Me.lb6a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a1.ForeColor = System.Drawing.Color.Black
        Me.lb6a1.Location = New System.Drawing.Point(264, 212)
        Me.lb6a1.Name = "lb6a1"
        Me.lb6a1.Size = New System.Drawing.Size(260, 34)
        Me.lb6a1.TabIndex = 2331
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = False
        '
        'lb5a2
        '
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a2.ForeColor = System.Drawing.Color.Black
        Me.lb5a2.Location = New System.Drawing.Point(3, 246)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(260, 34)
        Me.lb5a2.TabIndex = 2330
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = False
        '
        'lb5a3
        '
        Me.lb5a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a3.ForeColor = System.Drawing.Color.Red
        Me.lb5a3.Location = New System.Drawing.Point(3, 280)
        Me.lb5a3.Name = "lb5a3"
        Me.lb5a3.Size = New System.Drawing.Size(260, 35)
        Me.lb5a3.TabIndex = 2329
        Me.lb5a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a3.Visible = False
        '
        'lb5a1
        '
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Location = New System.Drawing.Point(3, 212)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(260, 34)
        Me.lb5a1.TabIndex = 2328
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.Visible = False
        '
        'lb4a2
        '
        Me.lb4a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a2.ForeColor = System.Drawing.Color.Black
        Me.lb4a2.Location = New System.Drawing.Point(264, 142)
        Me.lb4a2.Name = "lb4a2"
        Me.lb4a2.Size = New System.Drawing.Size(260, 34)
        Me.lb4a2.TabIndex = 2327
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.Visible = False
        '
        'lb4a3
        '
        Me.lb4a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a3.ForeColor = System.Drawing.Color.Red
        Me.lb4a3.Location = New System.Drawing.Point(264, 176)
        Me.lb4a3.Name = "lb4a3"
        Me.lb4a3.Size = New System.Drawing.Size(260, 35)
        Me.lb4a3.TabIndex = 2326
        Me.lb4a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a3.Visible = False
        '
        'lb4a1
        '
        Me.lb4a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a1.ForeColor = System.Drawing.Color.Black
        Me.lb4a1.Location = New System.Drawing.Point(264, 108)
        Me.lb4a1.Name = "lb4a1"
        Me.lb4a1.Size = New System.Drawing.Size(260, 34)
        Me.lb4a1.TabIndex = 2325
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = False
        '
        'lb3a2
        '
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a2.ForeColor = System.Drawing.Color.Black
        Me.lb3a2.Location = New System.Drawing.Point(3, 142)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(260, 34)
        Me.lb3a2.TabIndex = 2324
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = False
        '
        'lb3a3
        '
        Me.lb3a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a3.ForeColor = System.Drawing.Color.Red
        Me.lb3a3.Location = New System.Drawing.Point(3, 176)
        Me.lb3a3.Name = "lb3a3"
        Me.lb3a3.Size = New System.Drawing.Size(260, 35)
        Me.lb3a3.TabIndex = 2323
        Me.lb3a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a3.Visible = False
        '
        'lb3a1
        '
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Location = New System.Drawing.Point(3, 108)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(260, 34)
        Me.lb3a1.TabIndex = 2322
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.Visible = False
        '
        'lb2a2
        '
        Me.lb2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a2.ForeColor = System.Drawing.Color.Black
        Me.lb2a2.Location = New System.Drawing.Point(264, 38)
        Me.lb2a2.Name = "lb2a2"
        Me.lb2a2.Size = New System.Drawing.Size(260, 34)
        Me.lb2a2.TabIndex = 2321
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.Visible = False
        '
        'lb2a3
        '
        Me.lb2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a3.ForeColor = System.Drawing.Color.Red
        Me.lb2a3.Location = New System.Drawing.Point(264, 72)
        Me.lb2a3.Name = "lb2a3"
        Me.lb2a3.Size = New System.Drawing.Size(260, 35)
        Me.lb2a3.TabIndex = 2320
        Me.lb2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a3.Visible = False
        '
        'lb2a1
        '
        Me.lb2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a1.ForeColor = System.Drawing.Color.Black
        Me.lb2a1.Location = New System.Drawing.Point(264, 3)
        Me.lb2a1.Name = "lb2a1"
        Me.lb2a1.Size = New System.Drawing.Size(260, 35)
        Me.lb2a1.TabIndex = 2319
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = False
        '
        'lb1a2
        '
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a2.ForeColor = System.Drawing.Color.Black
        Me.lb1a2.Location = New System.Drawing.Point(3, 38)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(260, 34)
        Me.lb1a2.TabIndex = 2318
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = False
        '
        'lb1a3
        '
        Me.lb1a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a3.ForeColor = System.Drawing.Color.Red
        Me.lb1a3.Location = New System.Drawing.Point(3, 72)
        Me.lb1a3.Name = "lb1a3"
        Me.lb1a3.Size = New System.Drawing.Size(260, 35)
        Me.lb1a3.TabIndex = 2317
        Me.lb1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a3.Visible = False
        '
        'lb1a1
        '
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Location = New System.Drawing.Point(3, 3)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(260, 35)
        Me.lb1a1.TabIndex = 2316
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.Visible = False
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(264, 108)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(260, 103)
        Me.lb4a.TabIndex = 2294
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(3, 108)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(260, 103)
        Me.lb3a.TabIndex = 2293
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(264, 212)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(260, 103)
        Me.lb6a.TabIndex = 2292
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(3, 212)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(260, 103)
        Me.lb5a.TabIndex = 2291
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(264, 420)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(260, 104)
        Me.lb10a.TabIndex = 2290
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(3, 420)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(260, 104)
        Me.lb9a.TabIndex = 2289
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(264, 316)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(260, 103)
        Me.lb8a.TabIndex = 2288
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 316)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(260, 103)
        Me.lb7a.TabIndex = 2287
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(264, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(260, 104)
        Me.lb2a.TabIndex = 2286
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(260, 104)
        Me.lb1a.TabIndex = 2285
        Me.lb1a.Text = "10 + ?   =    20"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.Location = New System.Drawing.Point(10, 570)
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
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 570)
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
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(10, 570)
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
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 570)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.goedx.Location = New System.Drawing.Point(892, 646)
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
        Me.foutx.Location = New System.Drawing.Point(922, 646)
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
        Me.webstek.Text = "Piet Janssens"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 570)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4320
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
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
        'Timer80
        '
        Me.Timer80.Interval = 80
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
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 4382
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
        Me.evaluatiepanel.TabIndex = 5130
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
        Me.webpanel.TabIndex = 5131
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
        Me.tbCyrono.Text = "http://www.wiskunde.example/"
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
        Me.naampanel.TabIndex = 5132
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 676)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 5126
        Me.Label4.Text = "+"
        Me.Label4.Visible = False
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin " & _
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
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor kni" & _
            "ppert  je  familienaam."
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
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5133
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
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(97, 37)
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
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Piet  Janssens ontworpen  met    V i s u a l   " & _
            " B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Mic" & _
            "rosoft."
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via auteur@wiskunde.example"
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
        Me.audio.TabIndex = 4321
        '
        'Timer2400
        '
        Me.Timer2400.Interval = 2400
        '
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
        '
        'min_tot_20_mb_zb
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
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "min_tot_20_mb_zb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aftrekken tot 20 met en zonder brug"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2a3.ResumeLayout(False)
        Me.Panel2a3.PerformLayout()
        Me.Panel2a2.ResumeLayout(False)
        Me.Panel2a2.PerformLayout()
        Me.Panel2a1.ResumeLayout(False)
        Me.Panel2a1.PerformLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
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
