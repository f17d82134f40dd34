Partial Class deelwoord1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deelwoord1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.raad4b = New System.Windows.Forms.Label()
        Me.raad4a = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.auteur2 = New System.Windows.Forms.Label()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.btWissen = New System.Windows.Forms.Button()
        Me.btVerbeter = New System.Windows.Forms.Button()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btUitleg = New System.Windows.Forms.Button()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel3a = New System.Windows.Forms.Panel()
        Me.infinitief = New System.Windows.Forms.Label()
        Me.pv2 = New System.Windows.Forms.Label()
        Me.pv3 = New System.Windows.Forms.Label()
        Me.pv1 = New System.Windows.Forms.Label()
        Me.tb10 = New System.Windows.Forms.TextBox()
        Me.tb9 = New System.Windows.Forms.TextBox()
        Me.tb8 = New System.Windows.Forms.TextBox()
        Me.tb7 = New System.Windows.Forms.TextBox()
        Me.tb6 = New System.Windows.Forms.TextBox()
        Me.tb5 = New System.Windows.Forms.TextBox()
        Me.tb4 = New System.Windows.Forms.TextBox()
        Me.tb3 = New System.Windows.Forms.TextBox()
        Me.tb2 = New System.Windows.Forms.TextBox()
        Me.tb1 = New System.Windows.Forms.TextBox()
        Me.lb10b = New System.Windows.Forms.Label()
        Me.lb9b = New System.Windows.Forms.Label()
        Me.lb8b = New System.Windows.Forms.Label()
        Me.lb7b = New System.Windows.Forms.Label()
        Me.lb6b = New System.Windows.Forms.Label()
        Me.lb5b = New System.Windows.Forms.Label()
        Me.lb4b = New System.Windows.Forms.Label()
        Me.lb3b = New System.Windows.Forms.Label()
        Me.lb1b = New System.Windows.Forms.Label()
        Me.lb00 = New System.Windows.Forms.Label()
        Me.lb2b = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.vorm3d = New System.Windows.Forms.Label()
        Me.vorm2d = New System.Windows.Forms.Label()
        Me.vorm1d = New System.Windows.Forms.Label()
        Me.vorm3c = New System.Windows.Forms.Label()
        Me.vorm2c = New System.Windows.Forms.Label()
        Me.vorm1c = New System.Windows.Forms.Label()
        Me.vorm2b = New System.Windows.Forms.Label()
        Me.vorm3b = New System.Windows.Forms.Label()
        Me.vorm1b = New System.Windows.Forms.Label()
        Me.vorm3a = New System.Windows.Forms.Label()
        Me.vorm2a = New System.Windows.Forms.Label()
        Me.vorm1a = New System.Windows.Forms.Label()
        Me.ik2 = New System.Windows.Forms.Label()
        Me.ik1 = New System.Windows.Forms.Label()
        Me.uitgang2x = New System.Windows.Forms.Label()
        Me.stam2x = New System.Windows.Forms.Label()
        Me.stam3x = New System.Windows.Forms.Label()
        Me.uitgang2a = New System.Windows.Forms.TextBox()
        Me.stam3a = New System.Windows.Forms.TextBox()
        Me.infini = New System.Windows.Forms.Label()
        Me.stam1a = New System.Windows.Forms.TextBox()
        Me.deelwoord = New System.Windows.Forms.Label()
        Me.gisteren = New System.Windows.Forms.Label()
        Me.vandaag = New System.Windows.Forms.Label()
        Me.plus = New System.Windows.Forms.Label()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.uitgang1x = New System.Windows.Forms.Label()
        Me.uitgang1a = New System.Windows.Forms.TextBox()
        Me.punt = New System.Windows.Forms.Label()
        Me.pv1a = New System.Windows.Forms.TextBox()
        Me.zin = New System.Windows.Forms.Label()
        Me.stam2a = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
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
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.fout0 = New System.Windows.Forms.PictureBox()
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
        Me.uitleg = New System.Windows.Forms.Panel()
        Me.btgesloten = New System.Windows.Forms.Button()
        Me.uit8 = New System.Windows.Forms.Label()
        Me.uit7 = New System.Windows.Forms.Label()
        Me.uit6 = New System.Windows.Forms.Label()
        Me.uit4 = New System.Windows.Forms.Label()
        Me.uit2 = New System.Windows.Forms.Label()
        Me.uit3 = New System.Windows.Forms.Label()
        Me.uit1 = New System.Windows.Forms.Label()
        Me.uit5 = New System.Windows.Forms.Label()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel3a.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel2a.SuspendLayout()
        Me.Panel2b.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout0, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uitleg.SuspendLayout()
        Me.infopanel.SuspendLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(859, 22)
        Me.mn1.Text = "1. Bij twintig zinnen telkens op het voltooid deelwoord klikken van werkwoorden z" & _
            "oals   v e r s i e r e n  en  b e s l i s s e n."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(859, 22)
        Me.mn2.Text = "2. Bij tien zinnen  het voltooid deelwoord samenstellen  - ik-vorm -  van werkwo" & _
            "orden zoals   b e a n t w o o r d e n   en   v e r w a c h t e n."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(859, 22)
        Me.mn3.Text = "3. Bij tien zinnen het voltooid deelwoord samenstellen  - ik-vorm + d/t -   van w" & _
            "erkwoorden zoals   o v e r t u i g e n   en   o n t s n a p p e n."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(859, 22)
        Me.mn4.Text = "4. In twintig zinnen het voltooid deelwoord typen van werkwoorden zoals   d o o r " & _
            "w e k e n   en   v o o r s p e l l e n."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(859, 22)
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
        Me.mnWebstek.Text = "Webstek  TAALWERK"
        '
        'raad4b
        '
        Me.raad4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4b.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4b.ForeColor = System.Drawing.Color.Red
        Me.raad4b.Location = New System.Drawing.Point(805, 575)
        Me.raad4b.Name = "raad4b"
        Me.raad4b.Size = New System.Drawing.Size(180, 50)
        Me.raad4b.TabIndex = 4309
        Me.raad4b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.raad4b.Visible = False
        '
        'raad4a
        '
        Me.raad4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4a.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad4a.Location = New System.Drawing.Point(507, 575)
        Me.raad4a.Name = "raad4a"
        Me.raad4a.Size = New System.Drawing.Size(300, 50)
        Me.raad4a.TabIndex = 4308
        Me.raad4a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.raad4a.Visible = False
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Purple
        Me.raad4.Location = New System.Drawing.Point(10, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(500, 50)
        Me.raad4.TabIndex = 4306
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Maroon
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
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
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
        Me.goedx.Location = New System.Drawing.Point(888, 651)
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
        Me.foutx.Location = New System.Drawing.Point(918, 651)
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
        'auteur2
        '
        Me.auteur2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auteur2.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur2.ForeColor = System.Drawing.Color.White
        Me.auteur2.Location = New System.Drawing.Point(885, 2)
        Me.auteur2.Name = "auteur2"
        Me.auteur2.Size = New System.Drawing.Size(100, 24)
        Me.auteur2.TabIndex = 4318
        Me.auteur2.Text = "Piet Janssen"
        Me.auteur2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(15, 580)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(40, 40)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4320
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.Panel6)
        Me.Panel0.Controls.Add(Me.Panel5)
        Me.Panel0.Controls.Add(Me.Panel3)
        Me.Panel0.Controls.Add(Me.Panel2)
        Me.Panel0.Controls.Add(Me.Panel7)
        Me.Panel0.Controls.Add(Me.Panel1)
        Me.Panel0.Location = New System.Drawing.Point(10, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(978, 535)
        Me.Panel0.TabIndex = 1
        Me.Panel0.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel6.Controls.Add(Me.goed3)
        Me.Panel6.Controls.Add(Me.btWissen)
        Me.Panel6.Controls.Add(Me.btVerbeter)
        Me.Panel6.Controls.Add(Me.goed2)
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel6.Location = New System.Drawing.Point(836, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(139, 529)
        Me.Panel6.TabIndex = 4303
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed3.Cursor = System.Windows.Forms.Cursors.No
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(21, 243)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(100, 100)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 5128
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'btWissen
        '
        Me.btWissen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWissen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWissen.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWissen.ForeColor = System.Drawing.Color.Blue
        Me.btWissen.Location = New System.Drawing.Point(16, 50)
        Me.btWissen.Name = "btWissen"
        Me.btWissen.Size = New System.Drawing.Size(112, 91)
        Me.btWissen.TabIndex = 5127
        Me.btWissen.Text = "&Gekleurd vak leeg maken"
        Me.btWissen.UseVisualStyleBackColor = False
        '
        'btVerbeter
        '
        Me.btVerbeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVerbeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btVerbeter.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVerbeter.ForeColor = System.Drawing.Color.Blue
        Me.btVerbeter.Location = New System.Drawing.Point(14, 8)
        Me.btVerbeter.Name = "btVerbeter"
        Me.btVerbeter.Size = New System.Drawing.Size(112, 32)
        Me.btVerbeter.TabIndex = 5126
        Me.btVerbeter.Text = "&Verbeter"
        Me.btVerbeter.UseVisualStyleBackColor = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed2.Cursor = System.Windows.Forms.Cursors.No
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(44, 243)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(56, 56)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4301
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel5.Controls.Add(Me.btUitleg)
        Me.Panel5.Controls.Add(Me.goed1)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(136, 529)
        Me.Panel5.TabIndex = 4302
        '
        'btUitleg
        '
        Me.btUitleg.AutoSize = True
        Me.btUitleg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btUitleg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUitleg.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUitleg.ForeColor = System.Drawing.Color.Black
        Me.btUitleg.Location = New System.Drawing.Point(32, 8)
        Me.btUitleg.Name = "btUitleg"
        Me.btUitleg.Size = New System.Drawing.Size(72, 34)
        Me.btUitleg.TabIndex = 4874
        Me.btUitleg.Text = "Uitleg"
        Me.btUitleg.UseVisualStyleBackColor = False
        Me.btUitleg.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed1.Cursor = System.Windows.Forms.Cursors.No
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(38, 243)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(56, 56)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4300
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Panel3a)
        Me.Panel3.Controls.Add(Me.tb10)
        Me.Panel3.Controls.Add(Me.tb9)
        Me.Panel3.Controls.Add(Me.tb8)
        Me.Panel3.Controls.Add(Me.tb7)
        Me.Panel3.Controls.Add(Me.tb6)
        Me.Panel3.Controls.Add(Me.tb5)
        Me.Panel3.Controls.Add(Me.tb4)
        Me.Panel3.Controls.Add(Me.tb3)
        Me.Panel3.Controls.Add(Me.tb2)
        Me.Panel3.Controls.Add(Me.tb1)
        Me.Panel3.Controls.Add(Me.lb10b)
        Me.Panel3.Controls.Add(Me.lb9b)
        Me.Panel3.Controls.Add(Me.lb8b)
        Me.Panel3.Controls.Add(Me.lb7b)
        Me.Panel3.Controls.Add(Me.lb6b)
        Me.Panel3.Controls.Add(Me.lb5b)
        Me.Panel3.Controls.Add(Me.lb4b)
        Me.Panel3.Controls.Add(Me.lb3b)
        Me.Panel3.Controls.Add(Me.lb1b)
        Me.Panel3.Controls.Add(Me.lb00)
        Me.Panel3.Controls.Add(Me.lb2b)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel3.Location = New System.Drawing.Point(139, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(697, 531)
        Me.Panel3.TabIndex = 4301
        '
        'Panel3a
        '
        Me.Panel3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel3a.Controls.Add(Me.infinitief)
        Me.Panel3a.Controls.Add(Me.pv2)
        Me.Panel3a.Controls.Add(Me.pv3)
        Me.Panel3a.Controls.Add(Me.pv1)
        Me.Panel3a.Location = New System.Drawing.Point(2, 2)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(693, 56)
        Me.Panel3a.TabIndex = 2832
        '
        'infinitief
        '
        Me.infinitief.BackColor = System.Drawing.Color.Navy
        Me.infinitief.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infinitief.ForeColor = System.Drawing.Color.White
        Me.infinitief.Location = New System.Drawing.Point(308, 5)
        Me.infinitief.Name = "infinitief"
        Me.infinitief.Size = New System.Drawing.Size(378, 45)
        Me.infinitief.TabIndex = 2947
        Me.infinitief.Text = "ontvreemden"
        Me.infinitief.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pv2
        '
        Me.pv2.BackColor = System.Drawing.Color.Black
        Me.pv2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv2.ForeColor = System.Drawing.Color.White
        Me.pv2.Location = New System.Drawing.Point(63, 5)
        Me.pv2.Name = "pv2"
        Me.pv2.Size = New System.Drawing.Size(198, 45)
        Me.pv2.TabIndex = 2949
        Me.pv2.Text = "getoon"
        Me.pv2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pv3
        '
        Me.pv3.BackColor = System.Drawing.Color.Black
        Me.pv3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv3.ForeColor = System.Drawing.Color.Yellow
        Me.pv3.Location = New System.Drawing.Point(254, 5)
        Me.pv3.Name = "pv3"
        Me.pv3.Size = New System.Drawing.Size(50, 45)
        Me.pv3.TabIndex = 2948
        Me.pv3.Text = "d"
        Me.pv3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pv1
        '
        Me.pv1.BackColor = System.Drawing.Color.Black
        Me.pv1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv1.ForeColor = System.Drawing.Color.Blue
        Me.pv1.Location = New System.Drawing.Point(5, 5)
        Me.pv1.Name = "pv1"
        Me.pv1.Size = New System.Drawing.Size(60, 45)
        Me.pv1.TabIndex = 2947
        Me.pv1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tb10
        '
        Me.tb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10.ForeColor = System.Drawing.Color.Red
        Me.tb10.Location = New System.Drawing.Point(251, 54)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(20, 25)
        Me.tb10.TabIndex = 2830
        Me.tb10.Text = "10"
        Me.tb10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9
        '
        Me.tb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9.ForeColor = System.Drawing.Color.Red
        Me.tb9.Location = New System.Drawing.Point(226, 57)
        Me.tb9.Name = "tb9"
        Me.tb9.Size = New System.Drawing.Size(20, 25)
        Me.tb9.TabIndex = 2829
        Me.tb9.Text = "9"
        Me.tb9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb8
        '
        Me.tb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8.ForeColor = System.Drawing.Color.Red
        Me.tb8.Location = New System.Drawing.Point(202, 55)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(20, 25)
        Me.tb8.TabIndex = 2828
        Me.tb8.Text = "8"
        Me.tb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb7
        '
        Me.tb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7.ForeColor = System.Drawing.Color.Red
        Me.tb7.Location = New System.Drawing.Point(179, 54)
        Me.tb7.Name = "tb7"
        Me.tb7.Size = New System.Drawing.Size(20, 25)
        Me.tb7.TabIndex = 2827
        Me.tb7.Text = "7"
        Me.tb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6
        '
        Me.tb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6.ForeColor = System.Drawing.Color.Red
        Me.tb6.Location = New System.Drawing.Point(155, 57)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(20, 25)
        Me.tb6.TabIndex = 2826
        Me.tb6.Text = "6"
        Me.tb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb5
        '
        Me.tb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5.ForeColor = System.Drawing.Color.Red
        Me.tb5.Location = New System.Drawing.Point(128, 57)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(20, 25)
        Me.tb5.TabIndex = 2825
        Me.tb5.Text = "5"
        Me.tb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4
        '
        Me.tb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.ForeColor = System.Drawing.Color.Red
        Me.tb4.Location = New System.Drawing.Point(104, 55)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(20, 25)
        Me.tb4.TabIndex = 2824
        Me.tb4.Text = "4"
        Me.tb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3
        '
        Me.tb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3.ForeColor = System.Drawing.Color.Red
        Me.tb3.Location = New System.Drawing.Point(84, 57)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(20, 25)
        Me.tb3.TabIndex = 2823
        Me.tb3.Text = "3"
        Me.tb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2
        '
        Me.tb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.ForeColor = System.Drawing.Color.Red
        Me.tb2.Location = New System.Drawing.Point(60, 56)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(20, 25)
        Me.tb2.TabIndex = 2822
        Me.tb2.Text = "2"
        Me.tb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1
        '
        Me.tb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.Color.Red
        Me.tb1.Location = New System.Drawing.Point(23, 57)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(28, 25)
        Me.tb1.TabIndex = 2821
        Me.tb1.Text = "1"
        Me.tb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb10b
        '
        Me.lb10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.ForeColor = System.Drawing.Color.Blue
        Me.lb10b.Location = New System.Drawing.Point(2, 485)
        Me.lb10b.Name = "lb10b"
        Me.lb10b.Size = New System.Drawing.Size(693, 46)
        Me.lb10b.TabIndex = 2820
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9b
        '
        Me.lb9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.ForeColor = System.Drawing.Color.Blue
        Me.lb9b.Location = New System.Drawing.Point(2, 440)
        Me.lb9b.Name = "lb9b"
        Me.lb9b.Size = New System.Drawing.Size(693, 45)
        Me.lb9b.TabIndex = 2819
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8b
        '
        Me.lb8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.ForeColor = System.Drawing.Color.Blue
        Me.lb8b.Location = New System.Drawing.Point(2, 395)
        Me.lb8b.Name = "lb8b"
        Me.lb8b.Size = New System.Drawing.Size(693, 45)
        Me.lb8b.TabIndex = 2818
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7b
        '
        Me.lb7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.ForeColor = System.Drawing.Color.Blue
        Me.lb7b.Location = New System.Drawing.Point(2, 350)
        Me.lb7b.Name = "lb7b"
        Me.lb7b.Size = New System.Drawing.Size(693, 45)
        Me.lb7b.TabIndex = 2817
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6b
        '
        Me.lb6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.ForeColor = System.Drawing.Color.Blue
        Me.lb6b.Location = New System.Drawing.Point(2, 305)
        Me.lb6b.Name = "lb6b"
        Me.lb6b.Size = New System.Drawing.Size(693, 45)
        Me.lb6b.TabIndex = 2816
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5b
        '
        Me.lb5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.ForeColor = System.Drawing.Color.Blue
        Me.lb5b.Location = New System.Drawing.Point(2, 260)
        Me.lb5b.Name = "lb5b"
        Me.lb5b.Size = New System.Drawing.Size(693, 45)
        Me.lb5b.TabIndex = 2815
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4b
        '
        Me.lb4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.ForeColor = System.Drawing.Color.Blue
        Me.lb4b.Location = New System.Drawing.Point(2, 215)
        Me.lb4b.Name = "lb4b"
        Me.lb4b.Size = New System.Drawing.Size(693, 45)
        Me.lb4b.TabIndex = 2814
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3b
        '
        Me.lb3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.ForeColor = System.Drawing.Color.Blue
        Me.lb3b.Location = New System.Drawing.Point(2, 170)
        Me.lb3b.Name = "lb3b"
        Me.lb3b.Size = New System.Drawing.Size(693, 45)
        Me.lb3b.TabIndex = 2813
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1b
        '
        Me.lb1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.ForeColor = System.Drawing.Color.Blue
        Me.lb1b.Location = New System.Drawing.Point(2, 80)
        Me.lb1b.Name = "lb1b"
        Me.lb1b.Size = New System.Drawing.Size(693, 45)
        Me.lb1b.TabIndex = 2812
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb00
        '
        Me.lb00.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb00.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb00.ForeColor = System.Drawing.Color.Blue
        Me.lb00.Location = New System.Drawing.Point(2, 59)
        Me.lb00.Name = "lb00"
        Me.lb00.Size = New System.Drawing.Size(693, 22)
        Me.lb00.TabIndex = 2811
        Me.lb00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2b
        '
        Me.lb2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.ForeColor = System.Drawing.Color.Blue
        Me.lb2b.Location = New System.Drawing.Point(2, 125)
        Me.lb2b.Name = "lb2b"
        Me.lb2b.Size = New System.Drawing.Size(693, 45)
        Me.lb2b.TabIndex = 2810
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.ik2)
        Me.Panel2.Controls.Add(Me.ik1)
        Me.Panel2.Controls.Add(Me.uitgang2x)
        Me.Panel2.Controls.Add(Me.stam2x)
        Me.Panel2.Controls.Add(Me.stam3x)
        Me.Panel2.Controls.Add(Me.uitgang2a)
        Me.Panel2.Controls.Add(Me.stam3a)
        Me.Panel2.Controls.Add(Me.infini)
        Me.Panel2.Controls.Add(Me.stam1a)
        Me.Panel2.Controls.Add(Me.deelwoord)
        Me.Panel2.Controls.Add(Me.gisteren)
        Me.Panel2.Controls.Add(Me.vandaag)
        Me.Panel2.Controls.Add(Me.plus)
        Me.Panel2.Controls.Add(Me.Panel2b)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(139, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(697, 531)
        Me.Panel2.TabIndex = 4287
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2a.Controls.Add(Me.vorm3d)
        Me.Panel2a.Controls.Add(Me.vorm2d)
        Me.Panel2a.Controls.Add(Me.vorm1d)
        Me.Panel2a.Controls.Add(Me.vorm3c)
        Me.Panel2a.Controls.Add(Me.vorm2c)
        Me.Panel2a.Controls.Add(Me.vorm1c)
        Me.Panel2a.Controls.Add(Me.vorm2b)
        Me.Panel2a.Controls.Add(Me.vorm3b)
        Me.Panel2a.Controls.Add(Me.vorm1b)
        Me.Panel2a.Controls.Add(Me.vorm3a)
        Me.Panel2a.Controls.Add(Me.vorm2a)
        Me.Panel2a.Controls.Add(Me.vorm1a)
        Me.Panel2a.Location = New System.Drawing.Point(2, 2)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(693, 134)
        Me.Panel2a.TabIndex = 3004
        '
        'vorm3d
        '
        Me.vorm3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.vorm3d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm3d.ForeColor = System.Drawing.Color.Blue
        Me.vorm3d.Location = New System.Drawing.Point(151, 91)
        Me.vorm3d.Name = "vorm3d"
        Me.vorm3d.Size = New System.Drawing.Size(535, 35)
        Me.vorm3d.TabIndex = 2818
        Me.vorm3d.Text = "Ik ben  o n t s n a p t.  Is de boef weer   o n t s n a p t ?"
        Me.vorm3d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vorm2d
        '
        Me.vorm2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm2d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm2d.ForeColor = System.Drawing.Color.Blue
        Me.vorm2d.Location = New System.Drawing.Point(151, 49)
        Me.vorm2d.Name = "vorm2d"
        Me.vorm2d.Size = New System.Drawing.Size(535, 35)
        Me.vorm2d.TabIndex = 2817
        Me.vorm2d.Text = "Ik heb mijn werk v e r b e t e r d. Is het v e r b e t e r d ?"
        Me.vorm2d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vorm1d
        '
        Me.vorm1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm1d.ForeColor = System.Drawing.Color.Blue
        Me.vorm1d.Location = New System.Drawing.Point(151, 6)
        Me.vorm1d.Name = "vorm1d"
        Me.vorm1d.Size = New System.Drawing.Size(535, 35)
        Me.vorm1d.TabIndex = 2816
        Me.vorm1d.Text = "Ik heb mijn voet  v e r b r a n d.  Ben jij  v e r b r a n d ?"
        Me.vorm1d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vorm3c
        '
        Me.vorm3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.vorm3c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm3c.ForeColor = System.Drawing.Color.Red
        Me.vorm3c.Location = New System.Drawing.Point(127, 91)
        Me.vorm3c.Name = "vorm3c"
        Me.vorm3c.Size = New System.Drawing.Size(20, 35)
        Me.vorm3c.TabIndex = 2815
        Me.vorm3c.Text = "t"
        Me.vorm3c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vorm2c
        '
        Me.vorm2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm2c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm2c.ForeColor = System.Drawing.Color.Red
        Me.vorm2c.Location = New System.Drawing.Point(127, 49)
        Me.vorm2c.Name = "vorm2c"
        Me.vorm2c.Size = New System.Drawing.Size(20, 35)
        Me.vorm2c.TabIndex = 2814
        Me.vorm2c.Text = "d"
        Me.vorm2c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vorm1c
        '
        Me.vorm1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm1c.ForeColor = System.Drawing.Color.Red
        Me.vorm1c.Location = New System.Drawing.Point(127, 6)
        Me.vorm1c.Name = "vorm1c"
        Me.vorm1c.Size = New System.Drawing.Size(20, 35)
        Me.vorm1c.TabIndex = 2813
        Me.vorm1c.Text = "/"
        Me.vorm1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vorm2b
        '
        Me.vorm2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm2b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm2b.ForeColor = System.Drawing.Color.Black
        Me.vorm2b.Location = New System.Drawing.Point(105, 49)
        Me.vorm2b.Name = "vorm2b"
        Me.vorm2b.Size = New System.Drawing.Size(20, 35)
        Me.vorm2b.TabIndex = 2812
        Me.vorm2b.Text = "+"
        Me.vorm2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vorm3b
        '
        Me.vorm3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.vorm3b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm3b.ForeColor = System.Drawing.Color.Black
        Me.vorm3b.Location = New System.Drawing.Point(105, 91)
        Me.vorm3b.Name = "vorm3b"
        Me.vorm3b.Size = New System.Drawing.Size(20, 35)
        Me.vorm3b.TabIndex = 2811
        Me.vorm3b.Text = "+"
        Me.vorm3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vorm1b
        '
        Me.vorm1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm1b.ForeColor = System.Drawing.Color.Black
        Me.vorm1b.Location = New System.Drawing.Point(105, 6)
        Me.vorm1b.Name = "vorm1b"
        Me.vorm1b.Size = New System.Drawing.Size(20, 35)
        Me.vorm1b.TabIndex = 2810
        Me.vorm1b.Text = "+"
        Me.vorm1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vorm3a
        '
        Me.vorm3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.vorm3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm3a.ForeColor = System.Drawing.Color.Blue
        Me.vorm3a.Location = New System.Drawing.Point(6, 91)
        Me.vorm3a.Name = "vorm3a"
        Me.vorm3a.Size = New System.Drawing.Size(96, 35)
        Me.vorm3a.TabIndex = 2809
        Me.vorm3a.Text = "ontsnap"
        Me.vorm3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vorm2a
        '
        Me.vorm2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm2a.ForeColor = System.Drawing.Color.Blue
        Me.vorm2a.Location = New System.Drawing.Point(6, 49)
        Me.vorm2a.Name = "vorm2a"
        Me.vorm2a.Size = New System.Drawing.Size(96, 35)
        Me.vorm2a.TabIndex = 2808
        Me.vorm2a.Text = "verbeter"
        Me.vorm2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vorm1a
        '
        Me.vorm1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vorm1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vorm1a.ForeColor = System.Drawing.Color.Blue
        Me.vorm1a.Location = New System.Drawing.Point(6, 6)
        Me.vorm1a.Name = "vorm1a"
        Me.vorm1a.Size = New System.Drawing.Size(96, 35)
        Me.vorm1a.TabIndex = 2807
        Me.vorm1a.Text = "verbrand"
        Me.vorm1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ik2
        '
        Me.ik2.BackColor = System.Drawing.Color.LemonChiffon
        Me.ik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ik2.Cursor = System.Windows.Forms.Cursors.No
        Me.ik2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ik2.ForeColor = System.Drawing.Color.Blue
        Me.ik2.Location = New System.Drawing.Point(511, 320)
        Me.ik2.Name = "ik2"
        Me.ik2.Size = New System.Drawing.Size(58, 34)
        Me.ik2.TabIndex = 3002
        Me.ik2.Text = "ik."
        Me.ik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ik1
        '
        Me.ik1.BackColor = System.Drawing.Color.LemonChiffon
        Me.ik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ik1.Cursor = System.Windows.Forms.Cursors.No
        Me.ik1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ik1.ForeColor = System.Drawing.Color.Blue
        Me.ik1.Location = New System.Drawing.Point(420, 250)
        Me.ik1.Name = "ik1"
        Me.ik1.Size = New System.Drawing.Size(58, 34)
        Me.ik1.TabIndex = 3001
        Me.ik1.Text = "ik."
        Me.ik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uitgang2x
        '
        Me.uitgang2x.BackColor = System.Drawing.Color.Silver
        Me.uitgang2x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uitgang2x.Cursor = System.Windows.Forms.Cursors.No
        Me.uitgang2x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uitgang2x.ForeColor = System.Drawing.Color.Blue
        Me.uitgang2x.Location = New System.Drawing.Point(420, 390)
        Me.uitgang2x.Name = "uitgang2x"
        Me.uitgang2x.Size = New System.Drawing.Size(60, 35)
        Me.uitgang2x.TabIndex = 3000
        Me.uitgang2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stam2x
        '
        Me.stam2x.BackColor = System.Drawing.Color.Silver
        Me.stam2x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stam2x.Cursor = System.Windows.Forms.Cursors.No
        Me.stam2x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stam2x.ForeColor = System.Drawing.Color.Blue
        Me.stam2x.Location = New System.Drawing.Point(208, 320)
        Me.stam2x.Name = "stam2x"
        Me.stam2x.Size = New System.Drawing.Size(210, 35)
        Me.stam2x.TabIndex = 2999
        Me.stam2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stam3x
        '
        Me.stam3x.BackColor = System.Drawing.Color.Silver
        Me.stam3x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stam3x.Cursor = System.Windows.Forms.Cursors.No
        Me.stam3x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stam3x.ForeColor = System.Drawing.Color.Blue
        Me.stam3x.Location = New System.Drawing.Point(210, 390)
        Me.stam3x.Name = "stam3x"
        Me.stam3x.Size = New System.Drawing.Size(210, 35)
        Me.stam3x.TabIndex = 2998
        Me.stam3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uitgang2a
        '
        Me.uitgang2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.uitgang2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.uitgang2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uitgang2a.ForeColor = System.Drawing.Color.Red
        Me.uitgang2a.Location = New System.Drawing.Point(420, 390)
        Me.uitgang2a.Name = "uitgang2a"
        Me.uitgang2a.Size = New System.Drawing.Size(60, 35)
        Me.uitgang2a.TabIndex = 2997
        '
        'stam3a
        '
        Me.stam3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.stam3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stam3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stam3a.ForeColor = System.Drawing.Color.Red
        Me.stam3a.Location = New System.Drawing.Point(210, 390)
        Me.stam3a.Name = "stam3a"
        Me.stam3a.Size = New System.Drawing.Size(210, 35)
        Me.stam3a.TabIndex = 2996
        Me.stam3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'infini
        '
        Me.infini.BackColor = System.Drawing.Color.Navy
        Me.infini.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.infini.Cursor = System.Windows.Forms.Cursors.No
        Me.infini.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infini.ForeColor = System.Drawing.Color.White
        Me.infini.Location = New System.Drawing.Point(209, 177)
        Me.infini.Name = "infini"
        Me.infini.Size = New System.Drawing.Size(270, 50)
        Me.infini.TabIndex = 2988
        Me.infini.Text = "verwonderen"
        Me.infini.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stam1a
        '
        Me.stam1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.stam1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stam1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stam1a.ForeColor = System.Drawing.Color.Red
        Me.stam1a.Location = New System.Drawing.Point(210, 250)
        Me.stam1a.Name = "stam1a"
        Me.stam1a.Size = New System.Drawing.Size(210, 35)
        Me.stam1a.TabIndex = 2994
        Me.stam1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'deelwoord
        '
        Me.deelwoord.BackColor = System.Drawing.Color.LemonChiffon
        Me.deelwoord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deelwoord.Cursor = System.Windows.Forms.Cursors.No
        Me.deelwoord.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deelwoord.ForeColor = System.Drawing.Color.Blue
        Me.deelwoord.Location = New System.Drawing.Point(100, 390)
        Me.deelwoord.Name = "deelwoord"
        Me.deelwoord.Size = New System.Drawing.Size(110, 34)
        Me.deelwoord.TabIndex = 2993
        Me.deelwoord.Text = "Ik heb"
        Me.deelwoord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gisteren
        '
        Me.gisteren.BackColor = System.Drawing.Color.LemonChiffon
        Me.gisteren.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.gisteren.Cursor = System.Windows.Forms.Cursors.No
        Me.gisteren.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gisteren.ForeColor = System.Drawing.Color.Blue
        Me.gisteren.Location = New System.Drawing.Point(100, 320)
        Me.gisteren.Name = "gisteren"
        Me.gisteren.Size = New System.Drawing.Size(110, 34)
        Me.gisteren.TabIndex = 2992
        Me.gisteren.Text = "Gisteren"
        Me.gisteren.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vandaag
        '
        Me.vandaag.BackColor = System.Drawing.Color.LemonChiffon
        Me.vandaag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vandaag.Cursor = System.Windows.Forms.Cursors.No
        Me.vandaag.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vandaag.ForeColor = System.Drawing.Color.Blue
        Me.vandaag.Location = New System.Drawing.Point(100, 250)
        Me.vandaag.Name = "vandaag"
        Me.vandaag.Size = New System.Drawing.Size(110, 34)
        Me.vandaag.TabIndex = 2991
        Me.vandaag.Text = "Vandaag"
        Me.vandaag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus
        '
        Me.plus.BackColor = System.Drawing.Color.LightGreen
        Me.plus.Cursor = System.Windows.Forms.Cursors.No
        Me.plus.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus.ForeColor = System.Drawing.Color.Blue
        Me.plus.Location = New System.Drawing.Point(424, 323)
        Me.plus.Name = "plus"
        Me.plus.Size = New System.Drawing.Size(28, 35)
        Me.plus.TabIndex = 2990
        Me.plus.Text = "+"
        Me.plus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2b.Controls.Add(Me.uitgang1x)
        Me.Panel2b.Controls.Add(Me.uitgang1a)
        Me.Panel2b.Controls.Add(Me.punt)
        Me.Panel2b.Controls.Add(Me.pv1a)
        Me.Panel2b.Controls.Add(Me.zin)
        Me.Panel2b.Controls.Add(Me.stam2a)
        Me.Panel2b.Location = New System.Drawing.Point(2, 137)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(693, 394)
        Me.Panel2b.TabIndex = 1
        '
        'uitgang1x
        '
        Me.uitgang1x.BackColor = System.Drawing.Color.Silver
        Me.uitgang1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uitgang1x.Cursor = System.Windows.Forms.Cursors.No
        Me.uitgang1x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uitgang1x.ForeColor = System.Drawing.Color.Blue
        Me.uitgang1x.Location = New System.Drawing.Point(450, 183)
        Me.uitgang1x.Name = "uitgang1x"
        Me.uitgang1x.Size = New System.Drawing.Size(60, 35)
        Me.uitgang1x.TabIndex = 3005
        Me.uitgang1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uitgang1a
        '
        Me.uitgang1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.uitgang1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.uitgang1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uitgang1a.ForeColor = System.Drawing.Color.Red
        Me.uitgang1a.Location = New System.Drawing.Point(449, 183)
        Me.uitgang1a.Name = "uitgang1a"
        Me.uitgang1a.Size = New System.Drawing.Size(60, 35)
        Me.uitgang1a.TabIndex = 3004
        '
        'punt
        '
        Me.punt.BackColor = System.Drawing.Color.LemonChiffon
        Me.punt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.punt.Cursor = System.Windows.Forms.Cursors.No
        Me.punt.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punt.ForeColor = System.Drawing.Color.Blue
        Me.punt.Location = New System.Drawing.Point(478, 253)
        Me.punt.Name = "punt"
        Me.punt.Size = New System.Drawing.Size(16, 34)
        Me.punt.TabIndex = 3003
        Me.punt.Text = "."
        Me.punt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pv1a
        '
        Me.pv1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.pv1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.pv1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pv1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv1a.ForeColor = System.Drawing.Color.Red
        Me.pv1a.Location = New System.Drawing.Point(363, 330)
        Me.pv1a.Name = "pv1a"
        Me.pv1a.Size = New System.Drawing.Size(93, 25)
        Me.pv1a.TabIndex = 2969
        Me.pv1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zin
        '
        Me.zin.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.zin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.zin.Cursor = System.Windows.Forms.Cursors.No
        Me.zin.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zin.ForeColor = System.Drawing.Color.Blue
        Me.zin.Location = New System.Drawing.Point(11, 320)
        Me.zin.Name = "zin"
        Me.zin.Size = New System.Drawing.Size(675, 45)
        Me.zin.TabIndex = 2961
        Me.zin.Text = " 20.  De grootouders werden hartelijk  omhelsd  door hun kleinkinderen."
        Me.zin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stam2a
        '
        Me.stam2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.stam2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stam2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stam2a.ForeColor = System.Drawing.Color.Red
        Me.stam2a.Location = New System.Drawing.Point(208, 183)
        Me.stam2a.Name = "stam2a"
        Me.stam2a.Size = New System.Drawing.Size(210, 35)
        Me.stam2a.TabIndex = 2995
        Me.stam2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel7.Controls.Add(Me.titel)
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel7.Location = New System.Drawing.Point(141, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(693, 55)
        Me.Panel7.TabIndex = 4286
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(153, 9)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(389, 40)
        Me.titel.TabIndex = 4285
        Me.titel.Text = "Klik op het voltooid deelwoord."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(141, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(697, 477)
        Me.Panel1.TabIndex = 4285
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1a.Controls.Add(Me.lb10a)
        Me.Panel1a.Controls.Add(Me.lb9a)
        Me.Panel1a.Controls.Add(Me.lb8a)
        Me.Panel1a.Controls.Add(Me.lb7a)
        Me.Panel1a.Controls.Add(Me.lb6a)
        Me.Panel1a.Controls.Add(Me.lb5a)
        Me.Panel1a.Controls.Add(Me.lb4a)
        Me.Panel1a.Controls.Add(Me.lb3a)
        Me.Panel1a.Controls.Add(Me.lb2a)
        Me.Panel1a.Controls.Add(Me.lb1a)
        Me.Panel1a.Controls.Add(Me.lb10)
        Me.Panel1a.Controls.Add(Me.lb9)
        Me.Panel1a.Controls.Add(Me.lb8)
        Me.Panel1a.Controls.Add(Me.lb7)
        Me.Panel1a.Controls.Add(Me.lb6)
        Me.Panel1a.Controls.Add(Me.lb5)
        Me.Panel1a.Controls.Add(Me.lb4)
        Me.Panel1a.Controls.Add(Me.lb3)
        Me.Panel1a.Controls.Add(Me.lb2)
        Me.Panel1a.Controls.Add(Me.lb1)
        Me.Panel1a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1a.Location = New System.Drawing.Point(0, 4)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(693, 473)
        Me.Panel1a.TabIndex = 0
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(298, -8)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(28, 24)
        Me.lb10a.TabIndex = 2865
        Me.lb10a.Text = "10"
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(272, -6)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(28, 24)
        Me.lb9a.TabIndex = 2864
        Me.lb9a.Text = "9"
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(242, -5)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(28, 24)
        Me.lb8a.TabIndex = 2863
        Me.lb8a.Text = "8"
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(218, -7)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(28, 24)
        Me.lb7a.TabIndex = 2862
        Me.lb7a.Text = "7"
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(194, -8)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(28, 24)
        Me.lb6a.TabIndex = 2861
        Me.lb6a.Text = "6"
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(164, -8)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(28, 24)
        Me.lb5a.TabIndex = 2860
        Me.lb5a.Text = "5"
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(141, -7)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(28, 24)
        Me.lb4a.TabIndex = 2859
        Me.lb4a.Text = "4"
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(119, -7)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(28, 24)
        Me.lb3a.TabIndex = 2858
        Me.lb3a.Text = "3"
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(93, -8)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(28, 24)
        Me.lb2a.TabIndex = 2857
        Me.lb2a.Text = "2"
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(80, -4)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(18, 24)
        Me.lb1a.TabIndex = 2856
        Me.lb1a.Text = "1"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Location = New System.Drawing.Point(0, 405)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(693, 45)
        Me.lb10.TabIndex = 2853
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Location = New System.Drawing.Point(0, 360)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(693, 45)
        Me.lb9.TabIndex = 2849
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Location = New System.Drawing.Point(0, 315)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(693, 45)
        Me.lb8.TabIndex = 2845
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Location = New System.Drawing.Point(0, 270)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(693, 45)
        Me.lb7.TabIndex = 2841
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Location = New System.Drawing.Point(0, 225)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(693, 45)
        Me.lb6.TabIndex = 2837
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Location = New System.Drawing.Point(0, 180)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(693, 45)
        Me.lb5.TabIndex = 2833
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Location = New System.Drawing.Point(0, 135)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(693, 45)
        Me.lb4.TabIndex = 2829
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Location = New System.Drawing.Point(0, 90)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(693, 45)
        Me.lb3.TabIndex = 2825
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Location = New System.Drawing.Point(0, 45)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(693, 45)
        Me.lb2.TabIndex = 2821
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Location = New System.Drawing.Point(0, 0)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(693, 45)
        Me.lb1.TabIndex = 2817
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.uit.TabIndex = 4354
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
        Me.aan.TabIndex = 4353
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
        Me.btUit.TabIndex = 4352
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
        Me.btAan.TabIndex = 4351
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'Timer80
        '
        Me.Timer80.Interval = 80
        '
        'fout0
        '
        Me.fout0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout0.Cursor = System.Windows.Forms.Cursors.No
        Me.fout0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout0.Image = CType(resources.GetObject("fout0.Image"), System.Drawing.Image)
        Me.fout0.Location = New System.Drawing.Point(467, 580)
        Me.fout0.Name = "fout0"
        Me.fout0.Size = New System.Drawing.Size(40, 40)
        Me.fout0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout0.TabIndex = 5063
        Me.fout0.TabStop = False
        Me.fout0.Visible = False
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
        Me.punten.TabIndex = 5066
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
        Me.evaluatiepanel.TabIndex = 5133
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
        Me.lbEv1.Location = New System.Drawing.Point(585, 2)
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
        Me.webpanel.Location = New System.Drawing.Point(-944, 508)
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
        Me.tbCyrono.Text = "http://www.taalwerk.example/"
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
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-904, 558)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5135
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
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.uitleg)
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5136
        Me.auteurspanel.Visible = False
        '
        'uitleg
        '
        Me.uitleg.BackColor = System.Drawing.Color.Black
        Me.uitleg.Controls.Add(Me.btgesloten)
        Me.uitleg.Controls.Add(Me.uit8)
        Me.uitleg.Controls.Add(Me.uit7)
        Me.uitleg.Controls.Add(Me.uit6)
        Me.uitleg.Controls.Add(Me.uit4)
        Me.uitleg.Controls.Add(Me.uit2)
        Me.uitleg.Controls.Add(Me.uit3)
        Me.uitleg.Controls.Add(Me.uit1)
        Me.uitleg.Controls.Add(Me.uit5)
        Me.uitleg.Location = New System.Drawing.Point(110, 76)
        Me.uitleg.Name = "uitleg"
        Me.uitleg.Size = New System.Drawing.Size(775, 537)
        Me.uitleg.TabIndex = 5064
        Me.uitleg.Visible = False
        '
        'btgesloten
        '
        Me.btgesloten.AutoSize = True
        Me.btgesloten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btgesloten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btgesloten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btgesloten.ForeColor = System.Drawing.Color.Black
        Me.btgesloten.Location = New System.Drawing.Point(345, 492)
        Me.btgesloten.Name = "btgesloten"
        Me.btgesloten.Size = New System.Drawing.Size(83, 34)
        Me.btgesloten.TabIndex = 5006
        Me.btgesloten.Text = "Sluiten"
        Me.btgesloten.UseVisualStyleBackColor = False
        '
        'uit8
        '
        Me.uit8.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit8.ForeColor = System.Drawing.Color.Black
        Me.uit8.Location = New System.Drawing.Point(2, 486)
        Me.uit8.Name = "uit8"
        Me.uit8.Size = New System.Drawing.Size(771, 49)
        Me.uit8.TabIndex = 5005
        Me.uit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit7
        '
        Me.uit7.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit7.ForeColor = System.Drawing.Color.Black
        Me.uit7.Location = New System.Drawing.Point(2, 432)
        Me.uit7.Name = "uit7"
        Me.uit7.Size = New System.Drawing.Size(771, 54)
        Me.uit7.TabIndex = 5004
        Me.uit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit6
        '
        Me.uit6.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit6.ForeColor = System.Drawing.Color.Red
        Me.uit6.Location = New System.Drawing.Point(2, 357)
        Me.uit6.Name = "uit6"
        Me.uit6.Size = New System.Drawing.Size(771, 76)
        Me.uit6.TabIndex = 5002
        Me.uit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit4
        '
        Me.uit4.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit4.ForeColor = System.Drawing.Color.Red
        Me.uit4.Location = New System.Drawing.Point(2, 207)
        Me.uit4.Name = "uit4"
        Me.uit4.Size = New System.Drawing.Size(771, 74)
        Me.uit4.TabIndex = 5001
        Me.uit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit2
        '
        Me.uit2.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit2.ForeColor = System.Drawing.Color.Red
        Me.uit2.Location = New System.Drawing.Point(2, 60)
        Me.uit2.Name = "uit2"
        Me.uit2.Size = New System.Drawing.Size(771, 72)
        Me.uit2.TabIndex = 5000
        Me.uit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit3
        '
        Me.uit3.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit3.ForeColor = System.Drawing.Color.Blue
        Me.uit3.Location = New System.Drawing.Point(2, 132)
        Me.uit3.Name = "uit3"
        Me.uit3.Size = New System.Drawing.Size(771, 76)
        Me.uit3.TabIndex = 4999
        Me.uit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit1
        '
        Me.uit1.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit1.ForeColor = System.Drawing.Color.Blue
        Me.uit1.Location = New System.Drawing.Point(2, 2)
        Me.uit1.Name = "uit1"
        Me.uit1.Size = New System.Drawing.Size(771, 58)
        Me.uit1.TabIndex = 4998
        Me.uit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit5
        '
        Me.uit5.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit5.ForeColor = System.Drawing.Color.Blue
        Me.uit5.Location = New System.Drawing.Point(2, 281)
        Me.uit5.Name = "uit5"
        Me.uit5.Size = New System.Drawing.Size(771, 76)
        Me.uit5.TabIndex = 4997
        Me.uit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.infopanel.Visible = False
        '
        'btSluiten
        '
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(257, 446)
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
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Piet  Janssen ontworpen  met  V i s u a l   B a s i c" & _
            "  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.janssen@mail.example"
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
        Me.lbInfo2.Text = "Dit  taalsofwareprogramma  mag  vrij  gebruikt worden."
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
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(5, 29)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(75, 23)
        Me.audio1.TabIndex = 4322
        Me.audio1.Visible = False
        '
        'deelwoord1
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
        Me.Controls.Add(Me.fout0)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.fout1)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.auteur2)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad4b)
        Me.Controls.Add(Me.raad4a)
        Me.Controls.Add(Me.raad4)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "deelwoord1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Voltooide  deelwoorden van werkwoorden zoals    v e r s i e r e n,   b e s l i" & _
            "s s e n,   o v e r t u i g e n,   o n t s n a p p e n,    ..."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel0.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel3a.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel2a.ResumeLayout(False)
        Me.Panel2b.ResumeLayout(False)
        Me.Panel2b.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout0, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.uitleg.ResumeLayout(False)
        Me.uitleg.PerformLayout()
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
