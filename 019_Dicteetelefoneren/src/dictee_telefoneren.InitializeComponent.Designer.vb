Partial Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    'OPMERKING: De volgende procedure is vereist door de Windows Form-Ontwerper
    'Kan aangepast worden met behulp van de Windows Form-Ontwerper.  
    'Voer geen wijzingen in de code-editor aan.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dictee_telefoneren))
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
        Me.mn10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.btOef = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.puz1y = New System.Windows.Forms.Label()
        Me.klikX = New System.Windows.Forms.Label()
        Me.puz6a = New System.Windows.Forms.Label()
        Me.puz6 = New System.Windows.Forms.Label()
        Me.puz5 = New System.Windows.Forms.Label()
        Me.puz5a = New System.Windows.Forms.Label()
        Me.puz1x = New System.Windows.Forms.Label()
        Me.puz3a = New System.Windows.Forms.Label()
        Me.puz4a = New System.Windows.Forms.Label()
        Me.puz2 = New System.Windows.Forms.Label()
        Me.puz3 = New System.Windows.Forms.Label()
        Me.puz4 = New System.Windows.Forms.Label()
        Me.puz1a = New System.Windows.Forms.Label()
        Me.puz2a = New System.Windows.Forms.Label()
        Me.puz1 = New System.Windows.Forms.Label()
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
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.Timer5000 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.alfa = New System.Windows.Forms.Label()
        Me.pic10 = New System.Windows.Forms.PictureBox()
        Me.pic9 = New System.Windows.Forms.PictureBox()
        Me.pic8 = New System.Windows.Forms.PictureBox()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.pic7 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.tb5 = New System.Windows.Forms.Label()
        Me.tb4 = New System.Windows.Forms.Label()
        Me.tb3 = New System.Windows.Forms.Label()
        Me.tb2 = New System.Windows.Forms.Label()
        Me.tb1 = New System.Windows.Forms.Label()
        Me.btWoord1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.p = New System.Windows.Forms.Label()
        Me.l = New System.Windows.Forms.Label()
        Me.h = New System.Windows.Forms.Label()
        Me.z = New System.Windows.Forms.Label()
        Me.t = New System.Windows.Forms.Label()
        Me.d = New System.Windows.Forms.Label()
        Me.n = New System.Windows.Forms.Label()
        Me.k = New System.Windows.Forms.Label()
        Me.g = New System.Windows.Forms.Label()
        Me.w = New System.Windows.Forms.Label()
        Me.s = New System.Windows.Forms.Label()
        Me.c = New System.Windows.Forms.Label()
        Me.m = New System.Windows.Forms.Label()
        Me.j = New System.Windows.Forms.Label()
        Me.f = New System.Windows.Forms.Label()
        Me.v = New System.Windows.Forms.Label()
        Me.r = New System.Windows.Forms.Label()
        Me.b = New System.Windows.Forms.Label()
        Me.ij = New System.Windows.Forms.Label()
        Me.u = New System.Windows.Forms.Label()
        Me.o = New System.Windows.Forms.Label()
        Me.i = New System.Windows.Forms.Label()
        Me.e = New System.Windows.Forms.Label()
        Me.a = New System.Windows.Forms.Label()
        Me.btUitleg0 = New System.Windows.Forms.Button()
        Me.btVerbeter = New System.Windows.Forms.Button()
        Me.btUitleg = New System.Windows.Forms.Button()
        Me.btWoord = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.woordy = New System.Windows.Forms.Label()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.woord56 = New System.Windows.Forms.TextBox()
        Me.woord55 = New System.Windows.Forms.TextBox()
        Me.woord54 = New System.Windows.Forms.TextBox()
        Me.woord53 = New System.Windows.Forms.TextBox()
        Me.woord52 = New System.Windows.Forms.TextBox()
        Me.woord51 = New System.Windows.Forms.TextBox()
        Me.woord46 = New System.Windows.Forms.TextBox()
        Me.woord45 = New System.Windows.Forms.TextBox()
        Me.woord44 = New System.Windows.Forms.TextBox()
        Me.woord43 = New System.Windows.Forms.TextBox()
        Me.woord42 = New System.Windows.Forms.TextBox()
        Me.woord41 = New System.Windows.Forms.TextBox()
        Me.woord36 = New System.Windows.Forms.TextBox()
        Me.woord35 = New System.Windows.Forms.TextBox()
        Me.woord34 = New System.Windows.Forms.TextBox()
        Me.woord33 = New System.Windows.Forms.TextBox()
        Me.woord32 = New System.Windows.Forms.TextBox()
        Me.woord31 = New System.Windows.Forms.TextBox()
        Me.woord26 = New System.Windows.Forms.TextBox()
        Me.woord25 = New System.Windows.Forms.TextBox()
        Me.woord24 = New System.Windows.Forms.TextBox()
        Me.woord23 = New System.Windows.Forms.TextBox()
        Me.woord22 = New System.Windows.Forms.TextBox()
        Me.woord21 = New System.Windows.Forms.TextBox()
        Me.woord16 = New System.Windows.Forms.TextBox()
        Me.woord15 = New System.Windows.Forms.TextBox()
        Me.woord14 = New System.Windows.Forms.TextBox()
        Me.woord13 = New System.Windows.Forms.TextBox()
        Me.woord12 = New System.Windows.Forms.TextBox()
        Me.woord11 = New System.Windows.Forms.TextBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.woordx = New System.Windows.Forms.Label()
        Me.nr5 = New System.Windows.Forms.Label()
        Me.nr4 = New System.Windows.Forms.Label()
        Me.nr3 = New System.Windows.Forms.Label()
        Me.nr2 = New System.Windows.Forms.Label()
        Me.verbeter = New System.Windows.Forms.Button()
        Me.woord = New System.Windows.Forms.Label()
        Me.nr1 = New System.Windows.Forms.Label()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.tbx = New System.Windows.Forms.TextBox()
        Me.btStop = New System.Windows.Forms.Button()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.lbTel10 = New System.Windows.Forms.Label()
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
        Me.uitleg0 = New System.Windows.Forms.Panel()
        Me.btGesloten0 = New System.Windows.Forms.Button()
        Me.uit06 = New System.Windows.Forms.Label()
        Me.uit04 = New System.Windows.Forms.Label()
        Me.uit02 = New System.Windows.Forms.Label()
        Me.uit03 = New System.Windows.Forms.Label()
        Me.uit01 = New System.Windows.Forms.Label()
        Me.uit05 = New System.Windows.Forms.Label()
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
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2a.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uitleg0.SuspendLayout()
        Me.uitleg.SuspendLayout()
        Me.infopanel.SuspendLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo, Me.mnAudio})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mn0
        '
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mn9, Me.mn10, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(819, 22)
        Me.mn1.Text = "  1. Twintig meerlettergrepige woorden zoals    t e l e f o n e r e n     vormen d" & _
            "oor op de passende lettergrepen te klikken."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(819, 22)
        Me.mn2.Text = "  2. Twintig meerlettergrepige woorden zoals    g e n e e s m i d d e l e n     v" & _
            "ormen door op de passende lettergrepen te klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(819, 22)
        Me.mn3.Text = "  3. Twintig meerlettergrepige woorden zoals    t e l e f o n e r e n     sch" & _
            "rijven als visueel dictee."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(819, 22)
        Me.mn4.Text = "  4. Twintig meerlettergrepige woorden zoals    v e r s c h i l l e n d e     s" & _
            "chrijven als visueel dictee."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(819, 22)
        Me.mn5.Text = "  5. Twintig meerlettergrepige woorden zoals    g e n e e s m i d d e l e n     s" & _
            "chrijven als visueel dictee."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(819, 22)
        Me.mn6.Text = "  6. Twintig meerlettergrepige woorden zoals    v e r b e t e r i n g     schrij" & _
            "ven als visueel dictee."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(819, 22)
        Me.mn7.Text = "  7. Twintig meerlettergrepige woorden zoals    t e l e f o n e r e n     schrij" & _
            "ven als auditief dictee."
        '
        'mn8
        '
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(819, 22)
        Me.mn8.Text = "  8. Twintig meerlettergrepige woorden zoals    v e r s c h i l l e n d e     s" & _
            "chrijven als auditief dictee."
        '
        'mn9
        '
        Me.mn9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn9.Name = "mn9"
        Me.mn9.Size = New System.Drawing.Size(819, 22)
        Me.mn9.Text = "  9. Twintig meerlettergrepige woorden zoals    g e n e e s m i d d e l e n     s" & _
            "chrijven als auditief dictee."
        '
        'mn10
        '
        Me.mn10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn10.Name = "mn10"
        Me.mn10.Size = New System.Drawing.Size(819, 22)
        Me.mn10.Text = "10. Twintig meerlettergrepige woorden zoals    v e r b e t e r i n g     schrij" & _
            "ven als auditief dictee."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(819, 22)
        Me.mnStop.Text = "       Stoppen"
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
        'mnAudio
        '
        Me.mnAudio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1a})
        Me.mnAudio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAudio.Name = "mnAudio"
        Me.mnAudio.Size = New System.Drawing.Size(63, 23)
        Me.mnAudio.Text = "Audio"
        '
        'mn1a
        '
        Me.mn1a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1a.Name = "mn1a"
        Me.mn1a.Size = New System.Drawing.Size(412, 22)
        Me.mn1a.Text = "Staan de luidsprekers aan  of  ligt de hoofdtelefoon klaar ?"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.puz1y)
        Me.Panel1.Controls.Add(Me.klikX)
        Me.Panel1.Controls.Add(Me.puz6a)
        Me.Panel1.Controls.Add(Me.puz6)
        Me.Panel1.Controls.Add(Me.puz5)
        Me.Panel1.Controls.Add(Me.puz5a)
        Me.Panel1.Controls.Add(Me.puz1x)
        Me.Panel1.Controls.Add(Me.puz3a)
        Me.Panel1.Controls.Add(Me.puz4a)
        Me.Panel1.Controls.Add(Me.puz2)
        Me.Panel1.Controls.Add(Me.puz3)
        Me.Panel1.Controls.Add(Me.puz4)
        Me.Panel1.Controls.Add(Me.puz1a)
        Me.Panel1.Controls.Add(Me.puz2a)
        Me.Panel1.Controls.Add(Me.puz1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(977, 535)
        Me.Panel1.TabIndex = 4284
        Me.Panel1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.fout1)
        Me.Panel3.Controls.Add(Me.btOef)
        Me.Panel3.Location = New System.Drawing.Point(3, 305)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(971, 96)
        Me.Panel3.TabIndex = 4319
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(462, 22)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(50, 50)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4313
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'btOef
        '
        Me.btOef.AutoSize = True
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btOef.Location = New System.Drawing.Point(386, 24)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(200, 50)
        Me.btOef.TabIndex = 4312
        Me.btOef.Text = "Volgend woord"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(971, 76)
        Me.Label3.TabIndex = 4318
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1y
        '
        Me.puz1y.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1y.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1y.ForeColor = System.Drawing.Color.Magenta
        Me.puz1y.Location = New System.Drawing.Point(3, 3)
        Me.puz1y.Name = "puz1y"
        Me.puz1y.Size = New System.Drawing.Size(971, 93)
        Me.puz1y.TabIndex = 4317
        Me.puz1y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.puz1y.Visible = False
        '
        'klikX
        '
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikX.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Blue
        Me.klikX.Location = New System.Drawing.Point(3, 174)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(971, 130)
        Me.klikX.TabIndex = 4316
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klikX.Visible = False
        '
        'puz6a
        '
        Me.puz6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz6a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz6a.ForeColor = System.Drawing.Color.Red
        Me.puz6a.Location = New System.Drawing.Point(813, 402)
        Me.puz6a.Name = "puz6a"
        Me.puz6a.Size = New System.Drawing.Size(161, 130)
        Me.puz6a.TabIndex = 4315
        Me.puz6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz6
        '
        Me.puz6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz6.ForeColor = System.Drawing.Color.Blue
        Me.puz6.Location = New System.Drawing.Point(813, 174)
        Me.puz6.Name = "puz6"
        Me.puz6.Size = New System.Drawing.Size(161, 130)
        Me.puz6.TabIndex = 4314
        Me.puz6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz5
        '
        Me.puz5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz5.ForeColor = System.Drawing.Color.Blue
        Me.puz5.Location = New System.Drawing.Point(651, 174)
        Me.puz5.Name = "puz5"
        Me.puz5.Size = New System.Drawing.Size(161, 130)
        Me.puz5.TabIndex = 4313
        Me.puz5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz5a
        '
        Me.puz5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz5a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz5a.ForeColor = System.Drawing.Color.Red
        Me.puz5a.Location = New System.Drawing.Point(651, 402)
        Me.puz5a.Name = "puz5a"
        Me.puz5a.Size = New System.Drawing.Size(161, 130)
        Me.puz5a.TabIndex = 4312
        Me.puz5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1x
        '
        Me.puz1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1x.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1x.ForeColor = System.Drawing.Color.Magenta
        Me.puz1x.Location = New System.Drawing.Point(3, 3)
        Me.puz1x.Name = "puz1x"
        Me.puz1x.Size = New System.Drawing.Size(971, 93)
        Me.puz1x.TabIndex = 4309
        Me.puz1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz3a
        '
        Me.puz3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz3a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz3a.ForeColor = System.Drawing.Color.Red
        Me.puz3a.Location = New System.Drawing.Point(327, 402)
        Me.puz3a.Name = "puz3a"
        Me.puz3a.Size = New System.Drawing.Size(161, 130)
        Me.puz3a.TabIndex = 4308
        Me.puz3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz4a
        '
        Me.puz4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz4a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz4a.ForeColor = System.Drawing.Color.Red
        Me.puz4a.Location = New System.Drawing.Point(489, 402)
        Me.puz4a.Name = "puz4a"
        Me.puz4a.Size = New System.Drawing.Size(161, 130)
        Me.puz4a.TabIndex = 4307
        Me.puz4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz2
        '
        Me.puz2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz2.ForeColor = System.Drawing.Color.Blue
        Me.puz2.Location = New System.Drawing.Point(165, 174)
        Me.puz2.Name = "puz2"
        Me.puz2.Size = New System.Drawing.Size(161, 130)
        Me.puz2.TabIndex = 4306
        Me.puz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz3
        '
        Me.puz3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz3.ForeColor = System.Drawing.Color.Blue
        Me.puz3.Location = New System.Drawing.Point(327, 174)
        Me.puz3.Name = "puz3"
        Me.puz3.Size = New System.Drawing.Size(161, 130)
        Me.puz3.TabIndex = 4305
        Me.puz3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz4
        '
        Me.puz4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz4.ForeColor = System.Drawing.Color.Blue
        Me.puz4.Location = New System.Drawing.Point(489, 174)
        Me.puz4.Name = "puz4"
        Me.puz4.Size = New System.Drawing.Size(161, 130)
        Me.puz4.TabIndex = 4304
        Me.puz4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1a
        '
        Me.puz1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1a.ForeColor = System.Drawing.Color.Red
        Me.puz1a.Location = New System.Drawing.Point(3, 402)
        Me.puz1a.Name = "puz1a"
        Me.puz1a.Size = New System.Drawing.Size(161, 130)
        Me.puz1a.TabIndex = 4303
        Me.puz1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz2a
        '
        Me.puz2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz2a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz2a.ForeColor = System.Drawing.Color.Red
        Me.puz2a.Location = New System.Drawing.Point(165, 402)
        Me.puz2a.Name = "puz2a"
        Me.puz2a.Size = New System.Drawing.Size(161, 130)
        Me.puz2a.TabIndex = 4302
        Me.puz2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1
        '
        Me.puz1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1.ForeColor = System.Drawing.Color.Blue
        Me.puz1.Location = New System.Drawing.Point(3, 174)
        Me.puz1.Name = "puz1"
        Me.puz1.Size = New System.Drawing.Size(161, 130)
        Me.puz1.TabIndex = 4301
        Me.puz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial Narrow", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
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
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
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
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.goedx.Location = New System.Drawing.Point(904, 653)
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
        Me.foutx.Location = New System.Drawing.Point(934, 653)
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
        Me.webstek.Text = "Jan Peeters"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1a.Cursor = System.Windows.Forms.Cursors.No
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(17, 580)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(40, 40)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4320
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'Timer5000
        '
        Me.Timer5000.Interval = 5000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.alfa)
        Me.Panel2.Controls.Add(Me.pic10)
        Me.Panel2.Controls.Add(Me.pic9)
        Me.Panel2.Controls.Add(Me.pic8)
        Me.Panel2.Controls.Add(Me.pic5)
        Me.Panel2.Controls.Add(Me.pic6)
        Me.Panel2.Controls.Add(Me.pic7)
        Me.Panel2.Controls.Add(Me.pic2)
        Me.Panel2.Controls.Add(Me.pic3)
        Me.Panel2.Controls.Add(Me.pic4)
        Me.Panel2.Controls.Add(Me.pic1)
        Me.Panel2.Controls.Add(Me.tb5)
        Me.Panel2.Controls.Add(Me.tb4)
        Me.Panel2.Controls.Add(Me.tb3)
        Me.Panel2.Controls.Add(Me.tb2)
        Me.Panel2.Controls.Add(Me.tb1)
        Me.Panel2.Controls.Add(Me.btWoord1)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.btUitleg0)
        Me.Panel2.Controls.Add(Me.btVerbeter)
        Me.Panel2.Controls.Add(Me.btUitleg)
        Me.Panel2.Controls.Add(Me.btWoord)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.woordy)
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.goed2a)
        Me.Panel2.Controls.Add(Me.woord56)
        Me.Panel2.Controls.Add(Me.woord55)
        Me.Panel2.Controls.Add(Me.woord54)
        Me.Panel2.Controls.Add(Me.woord53)
        Me.Panel2.Controls.Add(Me.woord52)
        Me.Panel2.Controls.Add(Me.woord51)
        Me.Panel2.Controls.Add(Me.woord46)
        Me.Panel2.Controls.Add(Me.woord45)
        Me.Panel2.Controls.Add(Me.woord44)
        Me.Panel2.Controls.Add(Me.woord43)
        Me.Panel2.Controls.Add(Me.woord42)
        Me.Panel2.Controls.Add(Me.woord41)
        Me.Panel2.Controls.Add(Me.woord36)
        Me.Panel2.Controls.Add(Me.woord35)
        Me.Panel2.Controls.Add(Me.woord34)
        Me.Panel2.Controls.Add(Me.woord33)
        Me.Panel2.Controls.Add(Me.woord32)
        Me.Panel2.Controls.Add(Me.woord31)
        Me.Panel2.Controls.Add(Me.woord26)
        Me.Panel2.Controls.Add(Me.woord25)
        Me.Panel2.Controls.Add(Me.woord24)
        Me.Panel2.Controls.Add(Me.woord23)
        Me.Panel2.Controls.Add(Me.woord22)
        Me.Panel2.Controls.Add(Me.woord21)
        Me.Panel2.Controls.Add(Me.woord16)
        Me.Panel2.Controls.Add(Me.woord15)
        Me.Panel2.Controls.Add(Me.woord14)
        Me.Panel2.Controls.Add(Me.woord13)
        Me.Panel2.Controls.Add(Me.woord12)
        Me.Panel2.Controls.Add(Me.woord11)
        Me.Panel2.Controls.Add(Me.goed1a)
        Me.Panel2.Controls.Add(Me.woordx)
        Me.Panel2.Controls.Add(Me.nr5)
        Me.Panel2.Controls.Add(Me.nr4)
        Me.Panel2.Controls.Add(Me.nr3)
        Me.Panel2.Controls.Add(Me.nr2)
        Me.Panel2.Controls.Add(Me.verbeter)
        Me.Panel2.Controls.Add(Me.woord)
        Me.Panel2.Controls.Add(Me.nr1)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(13, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(971, 529)
        Me.Panel2.TabIndex = 4321
        Me.Panel2.Visible = False
        '
        'alfa
        '
        Me.alfa.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.alfa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alfa.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alfa.ForeColor = System.Drawing.Color.Red
        Me.alfa.Location = New System.Drawing.Point(823, 15)
        Me.alfa.Name = "alfa"
        Me.alfa.Size = New System.Drawing.Size(132, 107)
        Me.alfa.TabIndex = 5148
        Me.alfa.Text = "Klik op de juiste letter."
        Me.alfa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.alfa.Visible = False
        '
        'pic10
        '
        Me.pic10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic10.Cursor = System.Windows.Forms.Cursors.No
        Me.pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        Me.pic10.Location = New System.Drawing.Point(872, 23)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(32, 32)
        Me.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10.TabIndex = 5147
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'pic9
        '
        Me.pic9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic9.Cursor = System.Windows.Forms.Cursors.No
        Me.pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        Me.pic9.Location = New System.Drawing.Point(872, 23)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(32, 32)
        Me.pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic9.TabIndex = 5146
        Me.pic9.TabStop = False
        Me.pic9.Visible = False
        '
        'pic8
        '
        Me.pic8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic8.Cursor = System.Windows.Forms.Cursors.No
        Me.pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        Me.pic8.Location = New System.Drawing.Point(872, 23)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(32, 32)
        Me.pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic8.TabIndex = 5145
        Me.pic8.TabStop = False
        Me.pic8.Visible = False
        '
        'pic5
        '
        Me.pic5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic5.Cursor = System.Windows.Forms.Cursors.No
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.Location = New System.Drawing.Point(872, 23)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(32, 32)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5.TabIndex = 5144
        Me.pic5.TabStop = False
        Me.pic5.Visible = False
        '
        'pic6
        '
        Me.pic6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic6.Cursor = System.Windows.Forms.Cursors.No
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.Location = New System.Drawing.Point(872, 23)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(32, 32)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic6.TabIndex = 5143
        Me.pic6.TabStop = False
        Me.pic6.Visible = False
        '
        'pic7
        '
        Me.pic7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic7.Cursor = System.Windows.Forms.Cursors.No
        Me.pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        Me.pic7.Location = New System.Drawing.Point(872, 23)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(32, 32)
        Me.pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic7.TabIndex = 5142
        Me.pic7.TabStop = False
        Me.pic7.Visible = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic2.Cursor = System.Windows.Forms.Cursors.No
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.Location = New System.Drawing.Point(872, 23)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(32, 32)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 5141
        Me.pic2.TabStop = False
        Me.pic2.Visible = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic3.Cursor = System.Windows.Forms.Cursors.No
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.Location = New System.Drawing.Point(872, 23)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(32, 32)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 5140
        Me.pic3.TabStop = False
        Me.pic3.Visible = False
        '
        'pic4
        '
        Me.pic4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic4.Cursor = System.Windows.Forms.Cursors.No
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.Location = New System.Drawing.Point(872, 23)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(32, 32)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 5139
        Me.pic4.TabStop = False
        Me.pic4.Visible = False
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic1.Cursor = System.Windows.Forms.Cursors.No
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(872, 23)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(32, 32)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 5138
        Me.pic1.TabStop = False
        Me.pic1.Visible = False
        '
        'tb5
        '
        Me.tb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tb5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5.ForeColor = System.Drawing.Color.Blue
        Me.tb5.Location = New System.Drawing.Point(84, 465)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(722, 48)
        Me.tb5.TabIndex = 5137
        '
        'tb4
        '
        Me.tb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tb4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.ForeColor = System.Drawing.Color.Blue
        Me.tb4.Location = New System.Drawing.Point(84, 387)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(722, 48)
        Me.tb4.TabIndex = 5136
        '
        'tb3
        '
        Me.tb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tb3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3.ForeColor = System.Drawing.Color.Blue
        Me.tb3.Location = New System.Drawing.Point(84, 306)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(722, 48)
        Me.tb3.TabIndex = 5135
        '
        'tb2
        '
        Me.tb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tb2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.ForeColor = System.Drawing.Color.Blue
        Me.tb2.Location = New System.Drawing.Point(84, 224)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(722, 48)
        Me.tb2.TabIndex = 5134
        '
        'tb1
        '
        Me.tb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tb1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.Color.Blue
        Me.tb1.Location = New System.Drawing.Point(84, 146)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(722, 48)
        Me.tb1.TabIndex = 5133
        '
        'btWoord1
        '
        Me.btWoord1.BackColor = System.Drawing.Color.Blue
        Me.btWoord1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWoord1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWoord1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWoord1.Location = New System.Drawing.Point(402, 22)
        Me.btWoord1.Name = "btWoord1"
        Me.btWoord1.Size = New System.Drawing.Size(166, 42)
        Me.btWoord1.TabIndex = 5132
        Me.btWoord1.Text = "Toon &woord"
        Me.btWoord1.UseVisualStyleBackColor = False
        Me.btWoord1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.p)
        Me.Panel4.Controls.Add(Me.l)
        Me.Panel4.Controls.Add(Me.h)
        Me.Panel4.Controls.Add(Me.z)
        Me.Panel4.Controls.Add(Me.t)
        Me.Panel4.Controls.Add(Me.d)
        Me.Panel4.Controls.Add(Me.n)
        Me.Panel4.Controls.Add(Me.k)
        Me.Panel4.Controls.Add(Me.g)
        Me.Panel4.Controls.Add(Me.w)
        Me.Panel4.Controls.Add(Me.s)
        Me.Panel4.Controls.Add(Me.c)
        Me.Panel4.Controls.Add(Me.m)
        Me.Panel4.Controls.Add(Me.j)
        Me.Panel4.Controls.Add(Me.f)
        Me.Panel4.Controls.Add(Me.v)
        Me.Panel4.Controls.Add(Me.r)
        Me.Panel4.Controls.Add(Me.b)
        Me.Panel4.Controls.Add(Me.ij)
        Me.Panel4.Controls.Add(Me.u)
        Me.Panel4.Controls.Add(Me.o)
        Me.Panel4.Controls.Add(Me.i)
        Me.Panel4.Controls.Add(Me.e)
        Me.Panel4.Controls.Add(Me.a)
        Me.Panel4.Location = New System.Drawing.Point(825, 171)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(131, 338)
        Me.Panel4.TabIndex = 5130
        Me.Panel4.Visible = False
        '
        'p
        '
        Me.p.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.p.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p.ForeColor = System.Drawing.Color.White
        Me.p.Location = New System.Drawing.Point(88, 213)
        Me.p.Name = "p"
        Me.p.Size = New System.Drawing.Size(40, 40)
        Me.p.TabIndex = 23
        Me.p.Text = "p"
        Me.p.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'l
        '
        Me.l.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l.ForeColor = System.Drawing.Color.White
        Me.l.Location = New System.Drawing.Point(88, 172)
        Me.l.Name = "l"
        Me.l.Size = New System.Drawing.Size(40, 40)
        Me.l.TabIndex = 22
        Me.l.Text = "l"
        Me.l.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'h
        '
        Me.h.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.h.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.h.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h.ForeColor = System.Drawing.Color.White
        Me.h.Location = New System.Drawing.Point(88, 131)
        Me.h.Name = "h"
        Me.h.Size = New System.Drawing.Size(40, 40)
        Me.h.TabIndex = 21
        Me.h.Text = "h"
        Me.h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'z
        '
        Me.z.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.z.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.z.ForeColor = System.Drawing.Color.White
        Me.z.Location = New System.Drawing.Point(88, 295)
        Me.z.Name = "z"
        Me.z.Size = New System.Drawing.Size(40, 40)
        Me.z.TabIndex = 20
        Me.z.Text = "z"
        Me.z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.t.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t.ForeColor = System.Drawing.Color.White
        Me.t.Location = New System.Drawing.Point(88, 254)
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(40, 40)
        Me.t.TabIndex = 19
        Me.t.Text = "t"
        Me.t.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d.ForeColor = System.Drawing.Color.White
        Me.d.Location = New System.Drawing.Point(88, 90)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(40, 40)
        Me.d.TabIndex = 18
        Me.d.Text = "d"
        Me.d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'n
        '
        Me.n.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.n.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.n.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n.ForeColor = System.Drawing.Color.White
        Me.n.Location = New System.Drawing.Point(46, 213)
        Me.n.Name = "n"
        Me.n.Size = New System.Drawing.Size(40, 40)
        Me.n.TabIndex = 17
        Me.n.Text = "n"
        Me.n.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'k
        '
        Me.k.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.k.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.k.Cursor = System.Windows.Forms.Cursors.Hand
        Me.k.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.k.ForeColor = System.Drawing.Color.White
        Me.k.Location = New System.Drawing.Point(46, 172)
        Me.k.Name = "k"
        Me.k.Size = New System.Drawing.Size(40, 40)
        Me.k.TabIndex = 16
        Me.k.Text = "k"
        Me.k.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g
        '
        Me.g.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.g.Cursor = System.Windows.Forms.Cursors.Hand
        Me.g.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.g.ForeColor = System.Drawing.Color.White
        Me.g.Location = New System.Drawing.Point(46, 131)
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(40, 40)
        Me.g.TabIndex = 15
        Me.g.Text = "g"
        Me.g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w
        '
        Me.w.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.w.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.w.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w.ForeColor = System.Drawing.Color.White
        Me.w.Location = New System.Drawing.Point(46, 295)
        Me.w.Name = "w"
        Me.w.Size = New System.Drawing.Size(40, 40)
        Me.w.TabIndex = 14
        Me.w.Text = "w"
        Me.w.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's
        '
        Me.s.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.s.Cursor = System.Windows.Forms.Cursors.Hand
        Me.s.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s.ForeColor = System.Drawing.Color.White
        Me.s.Location = New System.Drawing.Point(46, 254)
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(40, 40)
        Me.s.TabIndex = 13
        Me.s.Text = "s"
        Me.s.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c
        '
        Me.c.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c.ForeColor = System.Drawing.Color.White
        Me.c.Location = New System.Drawing.Point(46, 90)
        Me.c.Name = "c"
        Me.c.Size = New System.Drawing.Size(40, 40)
        Me.c.TabIndex = 12
        Me.c.Text = "c"
        Me.c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'm
        '
        Me.m.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m.ForeColor = System.Drawing.Color.White
        Me.m.Location = New System.Drawing.Point(4, 213)
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(40, 40)
        Me.m.TabIndex = 11
        Me.m.Text = "m"
        Me.m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'j
        '
        Me.j.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.j.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.j.Cursor = System.Windows.Forms.Cursors.Hand
        Me.j.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.j.ForeColor = System.Drawing.Color.White
        Me.j.Location = New System.Drawing.Point(4, 172)
        Me.j.Name = "j"
        Me.j.Size = New System.Drawing.Size(40, 40)
        Me.j.TabIndex = 10
        Me.j.Text = "j"
        Me.j.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'f
        '
        Me.f.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.f.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.f.Cursor = System.Windows.Forms.Cursors.Hand
        Me.f.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f.ForeColor = System.Drawing.Color.White
        Me.f.Location = New System.Drawing.Point(4, 131)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(40, 40)
        Me.f.TabIndex = 9
        Me.f.Text = "f"
        Me.f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v
        '
        Me.v.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.v.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v.Cursor = System.Windows.Forms.Cursors.Hand
        Me.v.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v.ForeColor = System.Drawing.Color.White
        Me.v.Location = New System.Drawing.Point(4, 295)
        Me.v.Name = "v"
        Me.v.Size = New System.Drawing.Size(40, 40)
        Me.v.TabIndex = 8
        Me.v.Text = "v"
        Me.v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'r
        '
        Me.r.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.r.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.r.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.r.ForeColor = System.Drawing.Color.White
        Me.r.Location = New System.Drawing.Point(4, 254)
        Me.r.Name = "r"
        Me.r.Size = New System.Drawing.Size(40, 40)
        Me.r.TabIndex = 7
        Me.r.Text = "r"
        Me.r.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b
        '
        Me.b.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b.ForeColor = System.Drawing.Color.White
        Me.b.Location = New System.Drawing.Point(4, 90)
        Me.b.Name = "b"
        Me.b.Size = New System.Drawing.Size(40, 40)
        Me.b.TabIndex = 6
        Me.b.Text = "b"
        Me.b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ij
        '
        Me.ij.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ij.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ij.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ij.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ij.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ij.Location = New System.Drawing.Point(88, 45)
        Me.ij.Name = "ij"
        Me.ij.Size = New System.Drawing.Size(40, 40)
        Me.ij.TabIndex = 5
        Me.ij.Text = "ij"
        Me.ij.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'u
        '
        Me.u.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.u.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.u.Cursor = System.Windows.Forms.Cursors.Hand
        Me.u.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.u.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.u.Location = New System.Drawing.Point(46, 45)
        Me.u.Name = "u"
        Me.u.Size = New System.Drawing.Size(40, 40)
        Me.u.TabIndex = 4
        Me.u.Text = "u"
        Me.u.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'o
        '
        Me.o.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.o.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.o.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.o.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.o.Location = New System.Drawing.Point(4, 45)
        Me.o.Name = "o"
        Me.o.Size = New System.Drawing.Size(40, 40)
        Me.o.TabIndex = 3
        Me.o.Text = "o"
        Me.o.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i
        '
        Me.i.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.i.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.i.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.i.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.i.Location = New System.Drawing.Point(88, 4)
        Me.i.Name = "i"
        Me.i.Size = New System.Drawing.Size(40, 40)
        Me.i.TabIndex = 2
        Me.i.Text = "i"
        Me.i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'e
        '
        Me.e.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.e.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.e.Location = New System.Drawing.Point(46, 4)
        Me.e.Name = "e"
        Me.e.Size = New System.Drawing.Size(40, 40)
        Me.e.TabIndex = 1
        Me.e.Text = "e"
        Me.e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a
        '
        Me.a.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.a.Location = New System.Drawing.Point(4, 4)
        Me.a.Name = "a"
        Me.a.Size = New System.Drawing.Size(40, 40)
        Me.a.TabIndex = 0
        Me.a.Text = "a"
        Me.a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btUitleg0
        '
        Me.btUitleg0.AutoSize = True
        Me.btUitleg0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btUitleg0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUitleg0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUitleg0.ForeColor = System.Drawing.Color.Black
        Me.btUitleg0.Location = New System.Drawing.Point(20, 16)
        Me.btUitleg0.Name = "btUitleg0"
        Me.btUitleg0.Size = New System.Drawing.Size(100, 40)
        Me.btUitleg0.TabIndex = 5129
        Me.btUitleg0.Text = "Uitleg"
        Me.btUitleg0.UseVisualStyleBackColor = False
        Me.btUitleg0.Visible = False
        '
        'btVerbeter
        '
        Me.btVerbeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVerbeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btVerbeter.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVerbeter.ForeColor = System.Drawing.Color.Blue
        Me.btVerbeter.Location = New System.Drawing.Point(824, 15)
        Me.btVerbeter.Name = "btVerbeter"
        Me.btVerbeter.Size = New System.Drawing.Size(130, 50)
        Me.btVerbeter.TabIndex = 5127
        Me.btVerbeter.Text = "&Verbeter"
        Me.btVerbeter.UseVisualStyleBackColor = False
        '
        'btUitleg
        '
        Me.btUitleg.AutoSize = True
        Me.btUitleg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btUitleg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUitleg.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUitleg.ForeColor = System.Drawing.Color.Black
        Me.btUitleg.Location = New System.Drawing.Point(20, 15)
        Me.btUitleg.Name = "btUitleg"
        Me.btUitleg.Size = New System.Drawing.Size(100, 40)
        Me.btUitleg.TabIndex = 4878
        Me.btUitleg.Text = "Uitleg"
        Me.btUitleg.UseVisualStyleBackColor = False
        Me.btUitleg.Visible = False
        '
        'btWoord
        '
        Me.btWoord.BackColor = System.Drawing.Color.Blue
        Me.btWoord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWoord.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWoord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWoord.Location = New System.Drawing.Point(402, 22)
        Me.btWoord.Name = "btWoord"
        Me.btWoord.Size = New System.Drawing.Size(166, 42)
        Me.btWoord.TabIndex = 2448
        Me.btWoord.Text = "Toon &woord"
        Me.btWoord.UseVisualStyleBackColor = False
        Me.btWoord.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(855, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 43)
        Me.Label2.TabIndex = 2446
        '
        'woordy
        '
        Me.woordy.BackColor = System.Drawing.Color.Black
        Me.woordy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woordy.Cursor = System.Windows.Forms.Cursors.No
        Me.woordy.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woordy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woordy.Location = New System.Drawing.Point(259, 15)
        Me.woordy.Name = "woordy"
        Me.woordy.Size = New System.Drawing.Size(452, 56)
        Me.woordy.TabIndex = 2445
        Me.woordy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.woordy.Visible = False
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.Blue
        Me.Panel2a.Controls.Add(Me.Label1)
        Me.Panel2a.Controls.Add(Me.audio)
        Me.Panel2a.Location = New System.Drawing.Point(382, 23)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(192, 42)
        Me.Panel2a.TabIndex = 2444
        Me.Panel2a.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(40, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 38)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Zeg woord"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(2, 2)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(38, 38)
        Me.audio.TabIndex = 0
        '
        'goed2a
        '
        Me.goed2a.BackColor = System.Drawing.Color.Bisque
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(447, 15)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 2438
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'woord56
        '
        Me.woord56.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord56.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord56.ForeColor = System.Drawing.Color.Red
        Me.woord56.Location = New System.Drawing.Point(805, 466)
        Me.woord56.Name = "woord56"
        Me.woord56.Size = New System.Drawing.Size(145, 48)
        Me.woord56.TabIndex = 2437
        Me.woord56.Visible = False
        '
        'woord55
        '
        Me.woord55.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord55.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord55.ForeColor = System.Drawing.Color.Blue
        Me.woord55.Location = New System.Drawing.Point(661, 466)
        Me.woord55.Name = "woord55"
        Me.woord55.Size = New System.Drawing.Size(145, 48)
        Me.woord55.TabIndex = 2436
        Me.woord55.Visible = False
        '
        'woord54
        '
        Me.woord54.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord54.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord54.ForeColor = System.Drawing.Color.Red
        Me.woord54.Location = New System.Drawing.Point(517, 466)
        Me.woord54.Name = "woord54"
        Me.woord54.Size = New System.Drawing.Size(145, 48)
        Me.woord54.TabIndex = 2435
        Me.woord54.Visible = False
        '
        'woord53
        '
        Me.woord53.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord53.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord53.ForeColor = System.Drawing.Color.Blue
        Me.woord53.Location = New System.Drawing.Point(373, 466)
        Me.woord53.Name = "woord53"
        Me.woord53.Size = New System.Drawing.Size(145, 48)
        Me.woord53.TabIndex = 2434
        Me.woord53.Visible = False
        '
        'woord52
        '
        Me.woord52.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord52.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord52.ForeColor = System.Drawing.Color.Red
        Me.woord52.Location = New System.Drawing.Point(229, 466)
        Me.woord52.Name = "woord52"
        Me.woord52.Size = New System.Drawing.Size(145, 48)
        Me.woord52.TabIndex = 2433
        Me.woord52.Visible = False
        '
        'woord51
        '
        Me.woord51.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord51.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord51.ForeColor = System.Drawing.Color.Blue
        Me.woord51.Location = New System.Drawing.Point(84, 466)
        Me.woord51.Name = "woord51"
        Me.woord51.Size = New System.Drawing.Size(145, 48)
        Me.woord51.TabIndex = 2432
        Me.woord51.Visible = False
        '
        'woord46
        '
        Me.woord46.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord46.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord46.ForeColor = System.Drawing.Color.Red
        Me.woord46.Location = New System.Drawing.Point(804, 387)
        Me.woord46.Name = "woord46"
        Me.woord46.Size = New System.Drawing.Size(145, 48)
        Me.woord46.TabIndex = 2431
        Me.woord46.Visible = False
        '
        'woord45
        '
        Me.woord45.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord45.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord45.ForeColor = System.Drawing.Color.Blue
        Me.woord45.Location = New System.Drawing.Point(660, 387)
        Me.woord45.Name = "woord45"
        Me.woord45.Size = New System.Drawing.Size(145, 48)
        Me.woord45.TabIndex = 2430
        Me.woord45.Visible = False
        '
        'woord44
        '
        Me.woord44.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord44.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord44.ForeColor = System.Drawing.Color.Red
        Me.woord44.Location = New System.Drawing.Point(516, 387)
        Me.woord44.Name = "woord44"
        Me.woord44.Size = New System.Drawing.Size(145, 48)
        Me.woord44.TabIndex = 2429
        Me.woord44.Visible = False
        '
        'woord43
        '
        Me.woord43.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord43.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord43.ForeColor = System.Drawing.Color.Blue
        Me.woord43.Location = New System.Drawing.Point(372, 387)
        Me.woord43.Name = "woord43"
        Me.woord43.Size = New System.Drawing.Size(145, 48)
        Me.woord43.TabIndex = 2428
        Me.woord43.Visible = False
        '
        'woord42
        '
        Me.woord42.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord42.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord42.ForeColor = System.Drawing.Color.Red
        Me.woord42.Location = New System.Drawing.Point(228, 387)
        Me.woord42.Name = "woord42"
        Me.woord42.Size = New System.Drawing.Size(145, 48)
        Me.woord42.TabIndex = 2427
        Me.woord42.Visible = False
        '
        'woord41
        '
        Me.woord41.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord41.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord41.ForeColor = System.Drawing.Color.Blue
        Me.woord41.Location = New System.Drawing.Point(84, 387)
        Me.woord41.Name = "woord41"
        Me.woord41.Size = New System.Drawing.Size(145, 48)
        Me.woord41.TabIndex = 2426
        Me.woord41.Visible = False
        '
        'woord36
        '
        Me.woord36.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord36.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord36.ForeColor = System.Drawing.Color.Red
        Me.woord36.Location = New System.Drawing.Point(804, 306)
        Me.woord36.Name = "woord36"
        Me.woord36.Size = New System.Drawing.Size(145, 48)
        Me.woord36.TabIndex = 2425
        Me.woord36.Visible = False
        '
        'woord35
        '
        Me.woord35.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord35.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord35.ForeColor = System.Drawing.Color.Blue
        Me.woord35.Location = New System.Drawing.Point(660, 306)
        Me.woord35.Name = "woord35"
        Me.woord35.Size = New System.Drawing.Size(145, 48)
        Me.woord35.TabIndex = 2424
        Me.woord35.Visible = False
        '
        'woord34
        '
        Me.woord34.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord34.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord34.ForeColor = System.Drawing.Color.Red
        Me.woord34.Location = New System.Drawing.Point(516, 306)
        Me.woord34.Name = "woord34"
        Me.woord34.Size = New System.Drawing.Size(145, 48)
        Me.woord34.TabIndex = 2423
        Me.woord34.Visible = False
        '
        'woord33
        '
        Me.woord33.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord33.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord33.ForeColor = System.Drawing.Color.Blue
        Me.woord33.Location = New System.Drawing.Point(372, 306)
        Me.woord33.Name = "woord33"
        Me.woord33.Size = New System.Drawing.Size(145, 48)
        Me.woord33.TabIndex = 2422
        Me.woord33.Visible = False
        '
        'woord32
        '
        Me.woord32.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord32.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord32.ForeColor = System.Drawing.Color.Red
        Me.woord32.Location = New System.Drawing.Point(228, 306)
        Me.woord32.Name = "woord32"
        Me.woord32.Size = New System.Drawing.Size(145, 48)
        Me.woord32.TabIndex = 2421
        Me.woord32.Visible = False
        '
        'woord31
        '
        Me.woord31.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord31.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord31.ForeColor = System.Drawing.Color.Blue
        Me.woord31.Location = New System.Drawing.Point(84, 306)
        Me.woord31.Name = "woord31"
        Me.woord31.Size = New System.Drawing.Size(145, 48)
        Me.woord31.TabIndex = 2420
        Me.woord31.Visible = False
        '
        'woord26
        '
        Me.woord26.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord26.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord26.ForeColor = System.Drawing.Color.Red
        Me.woord26.Location = New System.Drawing.Point(804, 226)
        Me.woord26.Name = "woord26"
        Me.woord26.Size = New System.Drawing.Size(145, 48)
        Me.woord26.TabIndex = 2419
        Me.woord26.Visible = False
        '
        'woord25
        '
        Me.woord25.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord25.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord25.ForeColor = System.Drawing.Color.Blue
        Me.woord25.Location = New System.Drawing.Point(660, 226)
        Me.woord25.Name = "woord25"
        Me.woord25.Size = New System.Drawing.Size(145, 48)
        Me.woord25.TabIndex = 2418
        Me.woord25.Visible = False
        '
        'woord24
        '
        Me.woord24.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord24.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord24.ForeColor = System.Drawing.Color.Red
        Me.woord24.Location = New System.Drawing.Point(516, 226)
        Me.woord24.Name = "woord24"
        Me.woord24.Size = New System.Drawing.Size(145, 48)
        Me.woord24.TabIndex = 2417
        Me.woord24.Visible = False
        '
        'woord23
        '
        Me.woord23.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord23.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord23.ForeColor = System.Drawing.Color.Blue
        Me.woord23.Location = New System.Drawing.Point(372, 226)
        Me.woord23.Name = "woord23"
        Me.woord23.Size = New System.Drawing.Size(145, 48)
        Me.woord23.TabIndex = 2416
        Me.woord23.Visible = False
        '
        'woord22
        '
        Me.woord22.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord22.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord22.ForeColor = System.Drawing.Color.Red
        Me.woord22.Location = New System.Drawing.Point(228, 226)
        Me.woord22.Name = "woord22"
        Me.woord22.Size = New System.Drawing.Size(145, 48)
        Me.woord22.TabIndex = 2415
        Me.woord22.Visible = False
        '
        'woord21
        '
        Me.woord21.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord21.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord21.ForeColor = System.Drawing.Color.Blue
        Me.woord21.Location = New System.Drawing.Point(84, 226)
        Me.woord21.Name = "woord21"
        Me.woord21.Size = New System.Drawing.Size(145, 48)
        Me.woord21.TabIndex = 2414
        Me.woord21.Visible = False
        '
        'woord16
        '
        Me.woord16.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord16.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord16.ForeColor = System.Drawing.Color.Red
        Me.woord16.Location = New System.Drawing.Point(804, 146)
        Me.woord16.Name = "woord16"
        Me.woord16.Size = New System.Drawing.Size(145, 48)
        Me.woord16.TabIndex = 2413
        Me.woord16.Visible = False
        '
        'woord15
        '
        Me.woord15.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord15.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord15.ForeColor = System.Drawing.Color.Blue
        Me.woord15.Location = New System.Drawing.Point(660, 146)
        Me.woord15.Name = "woord15"
        Me.woord15.Size = New System.Drawing.Size(145, 48)
        Me.woord15.TabIndex = 2412
        Me.woord15.Visible = False
        '
        'woord14
        '
        Me.woord14.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord14.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord14.ForeColor = System.Drawing.Color.Red
        Me.woord14.Location = New System.Drawing.Point(516, 146)
        Me.woord14.Name = "woord14"
        Me.woord14.Size = New System.Drawing.Size(145, 48)
        Me.woord14.TabIndex = 2411
        Me.woord14.Visible = False
        '
        'woord13
        '
        Me.woord13.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord13.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord13.ForeColor = System.Drawing.Color.Blue
        Me.woord13.Location = New System.Drawing.Point(372, 146)
        Me.woord13.Name = "woord13"
        Me.woord13.Size = New System.Drawing.Size(145, 48)
        Me.woord13.TabIndex = 2410
        Me.woord13.Visible = False
        '
        'woord12
        '
        Me.woord12.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord12.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord12.ForeColor = System.Drawing.Color.Red
        Me.woord12.Location = New System.Drawing.Point(228, 146)
        Me.woord12.Name = "woord12"
        Me.woord12.Size = New System.Drawing.Size(145, 48)
        Me.woord12.TabIndex = 2409
        Me.woord12.Visible = False
        '
        'woord11
        '
        Me.woord11.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord11.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord11.ForeColor = System.Drawing.Color.Blue
        Me.woord11.Location = New System.Drawing.Point(84, 146)
        Me.woord11.Name = "woord11"
        Me.woord11.Size = New System.Drawing.Size(145, 48)
        Me.woord11.TabIndex = 2408
        Me.woord11.Visible = False
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(447, 15)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 2402
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'woordx
        '
        Me.woordx.BackColor = System.Drawing.Color.Black
        Me.woordx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woordx.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woordx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woordx.Location = New System.Drawing.Point(259, 15)
        Me.woordx.Name = "woordx"
        Me.woordx.Size = New System.Drawing.Size(452, 56)
        Me.woordx.TabIndex = 2401
        Me.woordx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.woordx.Visible = False
        '
        'nr5
        '
        Me.nr5.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr5.Cursor = System.Windows.Forms.Cursors.No
        Me.nr5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr5.ForeColor = System.Drawing.Color.Navy
        Me.nr5.Location = New System.Drawing.Point(20, 465)
        Me.nr5.Name = "nr5"
        Me.nr5.Size = New System.Drawing.Size(64, 48)
        Me.nr5.TabIndex = 2400
        Me.nr5.Text = "5."
        Me.nr5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr5.Visible = False
        '
        'nr4
        '
        Me.nr4.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr4.Cursor = System.Windows.Forms.Cursors.No
        Me.nr4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr4.ForeColor = System.Drawing.Color.Navy
        Me.nr4.Location = New System.Drawing.Point(20, 385)
        Me.nr4.Name = "nr4"
        Me.nr4.Size = New System.Drawing.Size(64, 48)
        Me.nr4.TabIndex = 2399
        Me.nr4.Text = "4."
        Me.nr4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr4.Visible = False
        '
        'nr3
        '
        Me.nr3.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr3.Cursor = System.Windows.Forms.Cursors.No
        Me.nr3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr3.ForeColor = System.Drawing.Color.Navy
        Me.nr3.Location = New System.Drawing.Point(20, 305)
        Me.nr3.Name = "nr3"
        Me.nr3.Size = New System.Drawing.Size(64, 48)
        Me.nr3.TabIndex = 2398
        Me.nr3.Text = "3."
        Me.nr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr3.Visible = False
        '
        'nr2
        '
        Me.nr2.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr2.Cursor = System.Windows.Forms.Cursors.No
        Me.nr2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr2.ForeColor = System.Drawing.Color.Navy
        Me.nr2.Location = New System.Drawing.Point(20, 225)
        Me.nr2.Name = "nr2"
        Me.nr2.Size = New System.Drawing.Size(64, 48)
        Me.nr2.TabIndex = 2397
        Me.nr2.Text = "2."
        Me.nr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr2.Visible = False
        '
        'verbeter
        '
        Me.verbeter.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.verbeter.BackColor = System.Drawing.Color.Magenta
        Me.verbeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.verbeter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verbeter.ForeColor = System.Drawing.Color.Yellow
        Me.verbeter.Location = New System.Drawing.Point(858, 20)
        Me.verbeter.Name = "verbeter"
        Me.verbeter.Size = New System.Drawing.Size(56, 42)
        Me.verbeter.TabIndex = 2396
        Me.verbeter.Text = "&Verbeter"
        Me.verbeter.UseVisualStyleBackColor = False
        '
        'woord
        '
        Me.woord.BackColor = System.Drawing.SystemColors.HotTrack
        Me.woord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woord.Cursor = System.Windows.Forms.Cursors.No
        Me.woord.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord.ForeColor = System.Drawing.Color.White
        Me.woord.Location = New System.Drawing.Point(258, 15)
        Me.woord.Name = "woord"
        Me.woord.Size = New System.Drawing.Size(450, 56)
        Me.woord.TabIndex = 2394
        Me.woord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.woord.Visible = False
        '
        'nr1
        '
        Me.nr1.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr1.Cursor = System.Windows.Forms.Cursors.No
        Me.nr1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr1.ForeColor = System.Drawing.Color.Navy
        Me.nr1.Location = New System.Drawing.Point(20, 145)
        Me.nr1.Name = "nr1"
        Me.nr1.Size = New System.Drawing.Size(64, 48)
        Me.nr1.TabIndex = 2393
        Me.nr1.Text = "1."
        Me.nr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(463, 242)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4326
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(463, 242)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4327
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1b.Cursor = System.Windows.Forms.Cursors.No
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(13, 579)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(40, 40)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4329
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Red
        Me.raad4.Location = New System.Drawing.Point(-9, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4330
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
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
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
        'Timer80
        '
        Me.Timer80.Interval = 80
        '
        'tbx
        '
        Me.tbx.BackColor = System.Drawing.Color.Bisque
        Me.tbx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tbx.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx.ForeColor = System.Drawing.Color.Blue
        Me.tbx.Location = New System.Drawing.Point(910, 642)
        Me.tbx.Name = "tbx"
        Me.tbx.Size = New System.Drawing.Size(24, 22)
        Me.tbx.TabIndex = 5074
        Me.tbx.Text = "oe"
        Me.tbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tbx.Visible = False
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
        Me.btStop.TabIndex = 5075
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel10)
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
        Me.punten.Location = New System.Drawing.Point(10, 632)
        Me.punten.Name = "punten"
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 5079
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
        'lbTel10
        '
        Me.lbTel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel10.Location = New System.Drawing.Point(609, 6)
        Me.lbTel10.Name = "lbTel10"
        Me.lbTel10.Size = New System.Drawing.Size(16, 16)
        Me.lbTel10.TabIndex = 5077
        Me.lbTel10.Text = "0"
        Me.lbTel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel10.Visible = False
        '
        'lbTel9
        '
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel9.Location = New System.Drawing.Point(559, 6)
        Me.lbTel9.Name = "lbTel9"
        Me.lbTel9.Size = New System.Drawing.Size(16, 16)
        Me.lbTel9.TabIndex = 5076
        Me.lbTel9.Text = "0"
        Me.lbTel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel9.Visible = False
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
        Me.evaluatiepanel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5123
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
        Me.lbEv1.Location = New System.Drawing.Point(589, 3)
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
        Me.webpanel.Location = New System.Drawing.Point(-968, 546)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5124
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
        Me.tbCyrono.Text = "http://taalsoft.example/"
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
        Me.naampanel.Location = New System.Drawing.Point(-928, 596)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5125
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daari" & _
            "n  je roepnaam."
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
        Me.pic.Size = New System.Drawing.Size(592, 606)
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
        Me.auteurspanel.Controls.Add(Me.uitleg0)
        Me.auteurspanel.Controls.Add(Me.uitleg)
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5126
        Me.auteurspanel.Visible = False
        '
        'uitleg0
        '
        Me.uitleg0.BackColor = System.Drawing.Color.Black
        Me.uitleg0.Controls.Add(Me.btGesloten0)
        Me.uitleg0.Controls.Add(Me.uit06)
        Me.uitleg0.Controls.Add(Me.uit04)
        Me.uitleg0.Controls.Add(Me.uit02)
        Me.uitleg0.Controls.Add(Me.uit03)
        Me.uitleg0.Controls.Add(Me.uit01)
        Me.uitleg0.Controls.Add(Me.uit05)
        Me.uitleg0.Location = New System.Drawing.Point(105, 75)
        Me.uitleg0.Name = "uitleg0"
        Me.uitleg0.Size = New System.Drawing.Size(775, 535)
        Me.uitleg0.TabIndex = 5066
        Me.uitleg0.Visible = False
        '
        'btGesloten0
        '
        Me.btGesloten0.AutoSize = True
        Me.btGesloten0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btGesloten0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btGesloten0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGesloten0.ForeColor = System.Drawing.Color.Black
        Me.btGesloten0.Location = New System.Drawing.Point(345, 487)
        Me.btGesloten0.Name = "btGesloten0"
        Me.btGesloten0.Size = New System.Drawing.Size(83, 34)
        Me.btGesloten0.TabIndex = 5006
        Me.btGesloten0.Text = "Sluiten"
        Me.btGesloten0.UseVisualStyleBackColor = False
        '
        'uit06
        '
        Me.uit06.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit06.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit06.ForeColor = System.Drawing.Color.Black
        Me.uit06.Location = New System.Drawing.Point(2, 462)
        Me.uit06.Name = "uit06"
        Me.uit06.Size = New System.Drawing.Size(771, 72)
        Me.uit06.TabIndex = 5004
        Me.uit06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit04
        '
        Me.uit04.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit04.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit04.ForeColor = System.Drawing.Color.Red
        Me.uit04.Location = New System.Drawing.Point(2, 264)
        Me.uit04.Name = "uit04"
        Me.uit04.Size = New System.Drawing.Size(771, 106)
        Me.uit04.TabIndex = 5001
        Me.uit04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit02
        '
        Me.uit02.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit02.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit02.ForeColor = System.Drawing.Color.Red
        Me.uit02.Location = New System.Drawing.Point(2, 95)
        Me.uit02.Name = "uit02"
        Me.uit02.Size = New System.Drawing.Size(771, 76)
        Me.uit02.TabIndex = 5000
        Me.uit02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit03
        '
        Me.uit03.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit03.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit03.ForeColor = System.Drawing.Color.Blue
        Me.uit03.Location = New System.Drawing.Point(2, 171)
        Me.uit03.Name = "uit03"
        Me.uit03.Size = New System.Drawing.Size(771, 93)
        Me.uit03.TabIndex = 4999
        Me.uit03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit01
        '
        Me.uit01.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit01.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit01.ForeColor = System.Drawing.Color.Blue
        Me.uit01.Location = New System.Drawing.Point(2, 2)
        Me.uit01.Name = "uit01"
        Me.uit01.Size = New System.Drawing.Size(771, 93)
        Me.uit01.TabIndex = 4998
        Me.uit01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit05
        '
        Me.uit05.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit05.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit05.ForeColor = System.Drawing.Color.Blue
        Me.uit05.Location = New System.Drawing.Point(2, 370)
        Me.uit05.Name = "uit05"
        Me.uit05.Size = New System.Drawing.Size(771, 92)
        Me.uit05.TabIndex = 4997
        Me.uit05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.uitleg.Location = New System.Drawing.Point(105, 75)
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
        Me.btgesloten.Location = New System.Drawing.Point(343, 492)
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
        Me.uit8.Location = New System.Drawing.Point(2, 484)
        Me.uit8.Name = "uit8"
        Me.uit8.Size = New System.Drawing.Size(771, 51)
        Me.uit8.TabIndex = 5005
        Me.uit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit7
        '
        Me.uit7.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit7.ForeColor = System.Drawing.Color.Black
        Me.uit7.Location = New System.Drawing.Point(2, 425)
        Me.uit7.Name = "uit7"
        Me.uit7.Size = New System.Drawing.Size(771, 59)
        Me.uit7.TabIndex = 5004
        Me.uit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit6
        '
        Me.uit6.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit6.ForeColor = System.Drawing.Color.Red
        Me.uit6.Location = New System.Drawing.Point(2, 375)
        Me.uit6.Name = "uit6"
        Me.uit6.Size = New System.Drawing.Size(771, 50)
        Me.uit6.TabIndex = 5002
        Me.uit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit4
        '
        Me.uit4.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit4.ForeColor = System.Drawing.Color.Red
        Me.uit4.Location = New System.Drawing.Point(2, 235)
        Me.uit4.Name = "uit4"
        Me.uit4.Size = New System.Drawing.Size(771, 90)
        Me.uit4.TabIndex = 5001
        Me.uit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit2
        '
        Me.uit2.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit2.ForeColor = System.Drawing.Color.Red
        Me.uit2.Location = New System.Drawing.Point(2, 77)
        Me.uit2.Name = "uit2"
        Me.uit2.Size = New System.Drawing.Size(771, 77)
        Me.uit2.TabIndex = 5000
        Me.uit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit3
        '
        Me.uit3.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit3.ForeColor = System.Drawing.Color.Blue
        Me.uit3.Location = New System.Drawing.Point(2, 154)
        Me.uit3.Name = "uit3"
        Me.uit3.Size = New System.Drawing.Size(771, 81)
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
        Me.uit1.Size = New System.Drawing.Size(771, 75)
        Me.uit1.TabIndex = 4998
        Me.uit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit5
        '
        Me.uit5.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit5.ForeColor = System.Drawing.Color.Blue
        Me.uit5.Location = New System.Drawing.Point(2, 325)
        Me.uit5.Name = "uit5"
        Me.uit5.Size = New System.Drawing.Size(771, 50)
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
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Jan  Peeters ontworpen  met  V i s u a l   B a s i " & _
            "c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via info@taalsoft.example"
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
        Me.audio1.Location = New System.Drawing.Point(0, 26)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(1, 1)
        Me.audio1.TabIndex = 4331
        '
        'dictee_telefoneren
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
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.tbx)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.raad4)
        Me.Controls.Add(Me.fout1b)
        Me.Controls.Add(Me.goed1)
        Me.Controls.Add(Me.goed2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fout1a)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dictee_telefoneren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visueel  en  auditief  dictee  van  woorden  zoals   p o l i t i e a g e n t, " & _
            " v e r s c h r i k k e l i j k e, ..."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2a.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.uitleg0.ResumeLayout(False)
        Me.uitleg0.PerformLayout()
        Me.uitleg.ResumeLayout(False)
        Me.uitleg.PerformLayout()
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
