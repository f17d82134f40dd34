Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Som2 As System.Windows.Forms.Label
    Friend WithEvents Som1 As System.Windows.Forms.Label
    Friend WithEvents Hon3 As System.Windows.Forms.Label
    Friend WithEvents Hon2 As System.Windows.Forms.Label
    Friend WithEvents Hon1 As System.Windows.Forms.Label
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lb69 As System.Windows.Forms.Label
    Friend WithEvents lb68 As System.Windows.Forms.Label
    Friend WithEvents lb67 As System.Windows.Forms.Label
    Friend WithEvents lb66 As System.Windows.Forms.Label
    Friend WithEvents lb65 As System.Windows.Forms.Label
    Friend WithEvents lb64 As System.Windows.Forms.Label
    Friend WithEvents lb63 As System.Windows.Forms.Label
    Friend WithEvents lb62 As System.Windows.Forms.Label
    Friend WithEvents lb61 As System.Windows.Forms.Label
    Friend WithEvents lb60 As System.Windows.Forms.Label
    Friend WithEvents lb59 As System.Windows.Forms.Label
    Friend WithEvents lb58 As System.Windows.Forms.Label
    Friend WithEvents lb57 As System.Windows.Forms.Label
    Friend WithEvents lb56 As System.Windows.Forms.Label
    Friend WithEvents lb55 As System.Windows.Forms.Label
    Friend WithEvents lb54 As System.Windows.Forms.Label
    Friend WithEvents lb53 As System.Windows.Forms.Label
    Friend WithEvents lb52 As System.Windows.Forms.Label
    Friend WithEvents lb51 As System.Windows.Forms.Label
    Friend WithEvents lb50 As System.Windows.Forms.Label
    Friend WithEvents lb49 As System.Windows.Forms.Label
    Friend WithEvents lb48 As System.Windows.Forms.Label
    Friend WithEvents lb47 As System.Windows.Forms.Label
    Friend WithEvents lb46 As System.Windows.Forms.Label
    Friend WithEvents lb45 As System.Windows.Forms.Label
    Friend WithEvents lb44 As System.Windows.Forms.Label
    Friend WithEvents lb43 As System.Windows.Forms.Label
    Friend WithEvents lb42 As System.Windows.Forms.Label
    Friend WithEvents lb41 As System.Windows.Forms.Label
    Friend WithEvents lb40 As System.Windows.Forms.Label
    Friend WithEvents lb39 As System.Windows.Forms.Label
    Friend WithEvents lb38 As System.Windows.Forms.Label
    Friend WithEvents lb37 As System.Windows.Forms.Label
    Friend WithEvents lb36 As System.Windows.Forms.Label
    Friend WithEvents lb35 As System.Windows.Forms.Label
    Friend WithEvents lb34 As System.Windows.Forms.Label
    Friend WithEvents lb33 As System.Windows.Forms.Label
    Friend WithEvents lb32 As System.Windows.Forms.Label
    Friend WithEvents lb31 As System.Windows.Forms.Label
    Friend WithEvents lb30 As System.Windows.Forms.Label
    Friend WithEvents lb29 As System.Windows.Forms.Label
    Friend WithEvents lb28 As System.Windows.Forms.Label
    Friend WithEvents lb27 As System.Windows.Forms.Label
    Friend WithEvents lb26 As System.Windows.Forms.Label
    Friend WithEvents lb25 As System.Windows.Forms.Label
    Friend WithEvents lb24 As System.Windows.Forms.Label
    Friend WithEvents lb23 As System.Windows.Forms.Label
    Friend WithEvents lb22 As System.Windows.Forms.Label
    Friend WithEvents lb21 As System.Windows.Forms.Label
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb89 As System.Windows.Forms.Label
    Friend WithEvents lb88 As System.Windows.Forms.Label
    Friend WithEvents lb87 As System.Windows.Forms.Label
    Friend WithEvents lb86 As System.Windows.Forms.Label
    Friend WithEvents lb85 As System.Windows.Forms.Label
    Friend WithEvents lb84 As System.Windows.Forms.Label
    Friend WithEvents lb83 As System.Windows.Forms.Label
    Friend WithEvents lb82 As System.Windows.Forms.Label
    Friend WithEvents lb81 As System.Windows.Forms.Label
    Friend WithEvents lb80 As System.Windows.Forms.Label
    Friend WithEvents lb79 As System.Windows.Forms.Label
    Friend WithEvents lb78 As System.Windows.Forms.Label
    Friend WithEvents lb77 As System.Windows.Forms.Label
    Friend WithEvents lb76 As System.Windows.Forms.Label
    Friend WithEvents lb75 As System.Windows.Forms.Label
    Friend WithEvents lb74 As System.Windows.Forms.Label
    Friend WithEvents lb73 As System.Windows.Forms.Label
    Friend WithEvents lb72 As System.Windows.Forms.Label
    Friend WithEvents lb71 As System.Windows.Forms.Label
    Friend WithEvents lb70 As System.Windows.Forms.Label
    Friend WithEvents lb100 As System.Windows.Forms.Label
    Friend WithEvents lb99 As System.Windows.Forms.Label
    Friend WithEvents lb98 As System.Windows.Forms.Label
    Friend WithEvents lb97 As System.Windows.Forms.Label
    Friend WithEvents lb96 As System.Windows.Forms.Label
    Friend WithEvents lb95 As System.Windows.Forms.Label
    Friend WithEvents lb94 As System.Windows.Forms.Label
    Friend WithEvents lb93 As System.Windows.Forms.Label
    Friend WithEvents lb92 As System.Windows.Forms.Label
    Friend WithEvents lb91 As System.Windows.Forms.Label
    Friend WithEvents lb90 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Zij1 As System.Windows.Forms.Label
    Friend WithEvents Zij10 As System.Windows.Forms.Label
    Friend WithEvents Zij9 As System.Windows.Forms.Label
    Friend WithEvents Zij8 As System.Windows.Forms.Label
    Friend WithEvents Zij7 As System.Windows.Forms.Label
    Friend WithEvents Zij6 As System.Windows.Forms.Label
    Friend WithEvents Zij5 As System.Windows.Forms.Label
    Friend WithEvents Zij4 As System.Windows.Forms.Label
    Friend WithEvents Zij3 As System.Windows.Forms.Label
    Friend WithEvents Zij2 As System.Windows.Forms.Label
    Friend WithEvents Op2 As System.Windows.Forms.Label
    Friend WithEvents Op1 As System.Windows.Forms.Label
    Friend WithEvents Op10 As System.Windows.Forms.Label
    Friend WithEvents Op9 As System.Windows.Forms.Label
    Friend WithEvents Op8 As System.Windows.Forms.Label
    Friend WithEvents Op7 As System.Windows.Forms.Label
    Friend WithEvents Op6 As System.Windows.Forms.Label
    Friend WithEvents Op5 As System.Windows.Forms.Label
    Friend WithEvents Op4 As System.Windows.Forms.Label
    Friend WithEvents Op3 As System.Windows.Forms.Label
    Friend WithEvents vraagteken As System.Windows.Forms.PictureBox
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lbTel As System.Windows.Forms.Label
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a2 As System.Windows.Forms.Panel
    Friend WithEvents raad4 As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents Info2 As System.Windows.Forms.Label
    Friend WithEvents Info1 As System.Windows.Forms.Label
    Friend WithEvents Info As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1200 As System.Windows.Forms.Timer
    Friend WithEvents Timer2400 As System.Windows.Forms.Timer
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents raadx As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(productenveld_1))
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
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1200 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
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
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.Som2 = New System.Windows.Forms.Label()
        Me.Som1 = New System.Windows.Forms.Label()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.Hon3 = New System.Windows.Forms.Label()
        Me.Hon2 = New System.Windows.Forms.Label()
        Me.Hon1 = New System.Windows.Forms.Label()
        Me.titel = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raadx = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.Info2 = New System.Windows.Forms.Label()
        Me.Info1 = New System.Windows.Forms.Label()
        Me.Info = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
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
        Me.Timer2400 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.vraagteken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a1.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(704, 22)
        Me.mn1.Text = "  1.  Tellen met sprongen van vijf en van tien. De getallen vormen door op de juiste cijfers te klikken."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(704, 22)
        Me.mn2.Text = "  2.  Tellen met sprongen van vier en van acht. De getallen vormen door op de juiste cijfers te klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(704, 22)
        Me.mn3.Text = "  3.  Tellen met sprongen van drie en van zes. De getallen vormen door op de juiste cijfers te klikken."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(704, 22)
        Me.mn4.Text = "  4.  Tellen met sprongen van zeven en van negen. De getallen vormen door op de juiste cijfers te klikken."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(704, 22)
        Me.mn5.Text = "  5.  De maaltafels van 2, 4 en 8 plus de omkeringen. De getallen vormen door op de juiste cijfers te klikken. "
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(704, 22)
        Me.mn6.Text = "  6.  De maaltafels van 3, 6 en 9 plus de omkeringen. De getallen vormen door op de juiste cijfers te klikken."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(704, 22)
        Me.mn7.Text = "  7.  De maaltafels van 5, 10 en 7 plus de omkeringen. De getallen vormen door op de juiste cijfers te klikken."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(704, 22)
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
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(865, 632)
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
        Me.goedx.Location = New System.Drawing.Point(899, 656)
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
        Me.foutx.Location = New System.Drawing.Point(929, 656)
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
        '
        'webstek
        '
        Me.webstek.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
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
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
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
        Me.aan.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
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
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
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
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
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
        Me.punten.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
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
        Me.punten.TabIndex = 5127
        '
        'lbTel8
        '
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
        '
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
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
        '
        'lbTel6
        '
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
        '
        'lbTel7
        '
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
        '
        'lbTel4
        '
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
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        '
        'lbTel3
        '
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
        '
        'Label55
        '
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
        '
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(980, 590)
        Me.Panel1.TabIndex = 5129
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.Panel2.Controls.Add(Me.Panel1a)
        Me.Panel2.Controls.Add(Me.Panel1a1)
        Me.Panel2.Controls.Add(Me.Panel1a2)
        Me.Panel2.Controls.Add(Me.titel)
        Me.Panel2.Controls.Add(Me.raad4)
        Me.Panel2.Controls.Add(Me.raad3)
        Me.Panel2.Controls.Add(Me.raad1)
        Me.Panel2.Controls.Add(Me.raad2)
        Me.Panel2.Controls.Add(Me.raadx)
        Me.Panel2.Controls.Add(Me.raad0)
        Me.Panel2.Controls.Add(Me.Info2)
        Me.Panel2.Controls.Add(Me.Info1)
        Me.Panel2.Controls.Add(Me.Info)
        Me.Panel2.Controls.Add(Me.lbKlik)
        Me.Panel2.Controls.Add(Me.goed2)
        Me.Panel2.Controls.Add(Me.goed1)
        Me.Panel2.Controls.Add(Me.fout1)
        Me.Panel2.Controls.Add(Me.Klik)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(974, 584)
        Me.Panel2.TabIndex = 4285
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1a.Controls.Add(Me.vraagteken)
        Me.Panel1a.Controls.Add(Me.Op10)
        Me.Panel1a.Controls.Add(Me.Op9)
        Me.Panel1a.Controls.Add(Me.Op8)
        Me.Panel1a.Controls.Add(Me.Op7)
        Me.Panel1a.Controls.Add(Me.Op6)
        Me.Panel1a.Controls.Add(Me.Op5)
        Me.Panel1a.Controls.Add(Me.Op4)
        Me.Panel1a.Controls.Add(Me.Op3)
        Me.Panel1a.Controls.Add(Me.Op2)
        Me.Panel1a.Controls.Add(Me.Op1)
        Me.Panel1a.Controls.Add(Me.Zij10)
        Me.Panel1a.Controls.Add(Me.Zij9)
        Me.Panel1a.Controls.Add(Me.Zij8)
        Me.Panel1a.Controls.Add(Me.Zij7)
        Me.Panel1a.Controls.Add(Me.Zij6)
        Me.Panel1a.Controls.Add(Me.Zij5)
        Me.Panel1a.Controls.Add(Me.Zij4)
        Me.Panel1a.Controls.Add(Me.Zij3)
        Me.Panel1a.Controls.Add(Me.Zij2)
        Me.Panel1a.Controls.Add(Me.Zij1)
        Me.Panel1a.Controls.Add(Me.Label150)
        Me.Panel1a.Controls.Add(Me.lb40)
        Me.Panel1a.Controls.Add(Me.lb100)
        Me.Panel1a.Controls.Add(Me.lb99)
        Me.Panel1a.Controls.Add(Me.lb98)
        Me.Panel1a.Controls.Add(Me.lb97)
        Me.Panel1a.Controls.Add(Me.lb96)
        Me.Panel1a.Controls.Add(Me.lb95)
        Me.Panel1a.Controls.Add(Me.lb94)
        Me.Panel1a.Controls.Add(Me.lb93)
        Me.Panel1a.Controls.Add(Me.lb92)
        Me.Panel1a.Controls.Add(Me.lb91)
        Me.Panel1a.Controls.Add(Me.lb90)
        Me.Panel1a.Controls.Add(Me.lb89)
        Me.Panel1a.Controls.Add(Me.lb88)
        Me.Panel1a.Controls.Add(Me.lb87)
        Me.Panel1a.Controls.Add(Me.lb86)
        Me.Panel1a.Controls.Add(Me.lb85)
        Me.Panel1a.Controls.Add(Me.lb84)
        Me.Panel1a.Controls.Add(Me.lb83)
        Me.Panel1a.Controls.Add(Me.lb82)
        Me.Panel1a.Controls.Add(Me.lb81)
        Me.Panel1a.Controls.Add(Me.lb80)
        Me.Panel1a.Controls.Add(Me.lb79)
        Me.Panel1a.Controls.Add(Me.lb78)
        Me.Panel1a.Controls.Add(Me.lb77)
        Me.Panel1a.Controls.Add(Me.lb76)
        Me.Panel1a.Controls.Add(Me.lb75)
        Me.Panel1a.Controls.Add(Me.lb74)
        Me.Panel1a.Controls.Add(Me.lb73)
        Me.Panel1a.Controls.Add(Me.lb72)
        Me.Panel1a.Controls.Add(Me.lb71)
        Me.Panel1a.Controls.Add(Me.lb70)
        Me.Panel1a.Controls.Add(Me.lb69)
        Me.Panel1a.Controls.Add(Me.lb68)
        Me.Panel1a.Controls.Add(Me.lb67)
        Me.Panel1a.Controls.Add(Me.lb66)
        Me.Panel1a.Controls.Add(Me.lb65)
        Me.Panel1a.Controls.Add(Me.lb64)
        Me.Panel1a.Controls.Add(Me.lb63)
        Me.Panel1a.Controls.Add(Me.lb62)
        Me.Panel1a.Controls.Add(Me.lb61)
        Me.Panel1a.Controls.Add(Me.lb60)
        Me.Panel1a.Controls.Add(Me.lb59)
        Me.Panel1a.Controls.Add(Me.lb58)
        Me.Panel1a.Controls.Add(Me.lb57)
        Me.Panel1a.Controls.Add(Me.lb56)
        Me.Panel1a.Controls.Add(Me.lb55)
        Me.Panel1a.Controls.Add(Me.lb54)
        Me.Panel1a.Controls.Add(Me.lb53)
        Me.Panel1a.Controls.Add(Me.lb52)
        Me.Panel1a.Controls.Add(Me.lb51)
        Me.Panel1a.Controls.Add(Me.lb50)
        Me.Panel1a.Controls.Add(Me.lb49)
        Me.Panel1a.Controls.Add(Me.lb48)
        Me.Panel1a.Controls.Add(Me.lb47)
        Me.Panel1a.Controls.Add(Me.lb46)
        Me.Panel1a.Controls.Add(Me.lb45)
        Me.Panel1a.Controls.Add(Me.lb44)
        Me.Panel1a.Controls.Add(Me.lb43)
        Me.Panel1a.Controls.Add(Me.lb42)
        Me.Panel1a.Controls.Add(Me.lb41)
        Me.Panel1a.Controls.Add(Me.lb39)
        Me.Panel1a.Controls.Add(Me.lb38)
        Me.Panel1a.Controls.Add(Me.lb37)
        Me.Panel1a.Controls.Add(Me.lb36)
        Me.Panel1a.Controls.Add(Me.lb35)
        Me.Panel1a.Controls.Add(Me.lb34)
        Me.Panel1a.Controls.Add(Me.lb33)
        Me.Panel1a.Controls.Add(Me.lb32)
        Me.Panel1a.Controls.Add(Me.lb31)
        Me.Panel1a.Controls.Add(Me.lb30)
        Me.Panel1a.Controls.Add(Me.lb29)
        Me.Panel1a.Controls.Add(Me.lb28)
        Me.Panel1a.Controls.Add(Me.lb27)
        Me.Panel1a.Controls.Add(Me.lb26)
        Me.Panel1a.Controls.Add(Me.lb25)
        Me.Panel1a.Controls.Add(Me.lb24)
        Me.Panel1a.Controls.Add(Me.lb23)
        Me.Panel1a.Controls.Add(Me.lb22)
        Me.Panel1a.Controls.Add(Me.lb21)
        Me.Panel1a.Controls.Add(Me.lb20)
        Me.Panel1a.Controls.Add(Me.lb19)
        Me.Panel1a.Controls.Add(Me.lb18)
        Me.Panel1a.Controls.Add(Me.lb17)
        Me.Panel1a.Controls.Add(Me.lb16)
        Me.Panel1a.Controls.Add(Me.lb15)
        Me.Panel1a.Controls.Add(Me.lb14)
        Me.Panel1a.Controls.Add(Me.lb13)
        Me.Panel1a.Controls.Add(Me.lb12)
        Me.Panel1a.Controls.Add(Me.lb11)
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
        Me.Panel1a.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Panel1a.Location = New System.Drawing.Point(10, 73)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(486, 486)
        Me.Panel1a.TabIndex = 5132
        Me.Panel1a.UseWaitCursor = True
        '
        'vraagteken
        '
        Me.vraagteken.Image = CType(resources.GetObject("vraagteken.Image"), System.Drawing.Image)
        Me.vraagteken.Location = New System.Drawing.Point(177, 48)
        Me.vraagteken.Name = "vraagteken"
        Me.vraagteken.Size = New System.Drawing.Size(38, 38)
        Me.vraagteken.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.vraagteken.TabIndex = 1377
        Me.vraagteken.TabStop = False
        Me.vraagteken.UseWaitCursor = True
        Me.vraagteken.Visible = False
        '
        'Op10
        '
        Me.Op10.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op10.ForeColor = System.Drawing.Color.Blue
        Me.Op10.Location = New System.Drawing.Point(439, 4)
        Me.Op10.Name = "Op10"
        Me.Op10.Size = New System.Drawing.Size(40, 40)
        Me.Op10.TabIndex = 1375
        Me.Op10.Text = "10"
        Me.Op10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op10.UseWaitCursor = True
        '
        'Op9
        '
        Me.Op9.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op9.ForeColor = System.Drawing.Color.Blue
        Me.Op9.Location = New System.Drawing.Point(396, 4)
        Me.Op9.Name = "Op9"
        Me.Op9.Size = New System.Drawing.Size(40, 40)
        Me.Op9.TabIndex = 1374
        Me.Op9.Text = "9"
        Me.Op9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op9.UseWaitCursor = True
        '
        'Op8
        '
        Me.Op8.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op8.ForeColor = System.Drawing.Color.Blue
        Me.Op8.Location = New System.Drawing.Point(353, 4)
        Me.Op8.Name = "Op8"
        Me.Op8.Size = New System.Drawing.Size(40, 40)
        Me.Op8.TabIndex = 1373
        Me.Op8.Text = "8"
        Me.Op8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op8.UseWaitCursor = True
        '
        'Op7
        '
        Me.Op7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op7.ForeColor = System.Drawing.Color.Blue
        Me.Op7.Location = New System.Drawing.Point(310, 4)
        Me.Op7.Name = "Op7"
        Me.Op7.Size = New System.Drawing.Size(40, 40)
        Me.Op7.TabIndex = 1372
        Me.Op7.Text = "7"
        Me.Op7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op7.UseWaitCursor = True
        '
        'Op6
        '
        Me.Op6.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op6.ForeColor = System.Drawing.Color.Blue
        Me.Op6.Location = New System.Drawing.Point(267, 4)
        Me.Op6.Name = "Op6"
        Me.Op6.Size = New System.Drawing.Size(40, 40)
        Me.Op6.TabIndex = 1371
        Me.Op6.Text = "6"
        Me.Op6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op6.UseWaitCursor = True
        '
        'Op5
        '
        Me.Op5.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op5.ForeColor = System.Drawing.Color.Blue
        Me.Op5.Location = New System.Drawing.Point(219, 4)
        Me.Op5.Name = "Op5"
        Me.Op5.Size = New System.Drawing.Size(40, 40)
        Me.Op5.TabIndex = 1370
        Me.Op5.Text = "5"
        Me.Op5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op5.UseWaitCursor = True
        '
        'Op4
        '
        Me.Op4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op4.ForeColor = System.Drawing.Color.Blue
        Me.Op4.Location = New System.Drawing.Point(176, 4)
        Me.Op4.Name = "Op4"
        Me.Op4.Size = New System.Drawing.Size(40, 40)
        Me.Op4.TabIndex = 1369
        Me.Op4.Text = "4"
        Me.Op4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op4.UseWaitCursor = True
        '
        'Op3
        '
        Me.Op3.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op3.ForeColor = System.Drawing.Color.Blue
        Me.Op3.Location = New System.Drawing.Point(133, 4)
        Me.Op3.Name = "Op3"
        Me.Op3.Size = New System.Drawing.Size(40, 40)
        Me.Op3.TabIndex = 1368
        Me.Op3.Text = "3"
        Me.Op3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op3.UseWaitCursor = True
        '
        'Op2
        '
        Me.Op2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op2.ForeColor = System.Drawing.Color.Blue
        Me.Op2.Location = New System.Drawing.Point(90, 4)
        Me.Op2.Name = "Op2"
        Me.Op2.Size = New System.Drawing.Size(40, 40)
        Me.Op2.TabIndex = 1367
        Me.Op2.Text = "2"
        Me.Op2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op2.UseWaitCursor = True
        '
        'Op1
        '
        Me.Op1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Op1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Op1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Op1.ForeColor = System.Drawing.Color.Blue
        Me.Op1.Location = New System.Drawing.Point(47, 4)
        Me.Op1.Name = "Op1"
        Me.Op1.Size = New System.Drawing.Size(40, 40)
        Me.Op1.TabIndex = 1366
        Me.Op1.Text = "1"
        Me.Op1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Op1.UseWaitCursor = True
        '
        'Zij10
        '
        Me.Zij10.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij10.ForeColor = System.Drawing.Color.Blue
        Me.Zij10.Location = New System.Drawing.Point(4, 439)
        Me.Zij10.Name = "Zij10"
        Me.Zij10.Size = New System.Drawing.Size(40, 40)
        Me.Zij10.TabIndex = 1365
        Me.Zij10.Text = "10"
        Me.Zij10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij10.UseWaitCursor = True
        '
        'Zij9
        '
        Me.Zij9.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij9.ForeColor = System.Drawing.Color.Blue
        Me.Zij9.Location = New System.Drawing.Point(4, 396)
        Me.Zij9.Name = "Zij9"
        Me.Zij9.Size = New System.Drawing.Size(40, 40)
        Me.Zij9.TabIndex = 1364
        Me.Zij9.Text = "9"
        Me.Zij9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij9.UseWaitCursor = True
        '
        'Zij8
        '
        Me.Zij8.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij8.ForeColor = System.Drawing.Color.Blue
        Me.Zij8.Location = New System.Drawing.Point(4, 353)
        Me.Zij8.Name = "Zij8"
        Me.Zij8.Size = New System.Drawing.Size(40, 40)
        Me.Zij8.TabIndex = 1363
        Me.Zij8.Text = "8"
        Me.Zij8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij8.UseWaitCursor = True
        '
        'Zij7
        '
        Me.Zij7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij7.ForeColor = System.Drawing.Color.Blue
        Me.Zij7.Location = New System.Drawing.Point(4, 310)
        Me.Zij7.Name = "Zij7"
        Me.Zij7.Size = New System.Drawing.Size(40, 40)
        Me.Zij7.TabIndex = 1362
        Me.Zij7.Text = "7"
        Me.Zij7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij7.UseWaitCursor = True
        '
        'Zij6
        '
        Me.Zij6.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij6.ForeColor = System.Drawing.Color.Blue
        Me.Zij6.Location = New System.Drawing.Point(4, 267)
        Me.Zij6.Name = "Zij6"
        Me.Zij6.Size = New System.Drawing.Size(40, 40)
        Me.Zij6.TabIndex = 1361
        Me.Zij6.Text = "6"
        Me.Zij6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij6.UseWaitCursor = True
        '
        'Zij5
        '
        Me.Zij5.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij5.ForeColor = System.Drawing.Color.Blue
        Me.Zij5.Location = New System.Drawing.Point(4, 219)
        Me.Zij5.Name = "Zij5"
        Me.Zij5.Size = New System.Drawing.Size(40, 40)
        Me.Zij5.TabIndex = 1360
        Me.Zij5.Text = "5"
        Me.Zij5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij5.UseWaitCursor = True
        '
        'Zij4
        '
        Me.Zij4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij4.ForeColor = System.Drawing.Color.Blue
        Me.Zij4.Location = New System.Drawing.Point(4, 176)
        Me.Zij4.Name = "Zij4"
        Me.Zij4.Size = New System.Drawing.Size(40, 40)
        Me.Zij4.TabIndex = 1359
        Me.Zij4.Text = "4"
        Me.Zij4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij4.UseWaitCursor = True
        '
        'Zij3
        '
        Me.Zij3.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij3.ForeColor = System.Drawing.Color.Blue
        Me.Zij3.Location = New System.Drawing.Point(4, 133)
        Me.Zij3.Name = "Zij3"
        Me.Zij3.Size = New System.Drawing.Size(40, 40)
        Me.Zij3.TabIndex = 1358
        Me.Zij3.Text = "3"
        Me.Zij3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij3.UseWaitCursor = True
        '
        'Zij2
        '
        Me.Zij2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij2.ForeColor = System.Drawing.Color.Blue
        Me.Zij2.Location = New System.Drawing.Point(4, 90)
        Me.Zij2.Name = "Zij2"
        Me.Zij2.Size = New System.Drawing.Size(40, 40)
        Me.Zij2.TabIndex = 1357
        Me.Zij2.Text = "2"
        Me.Zij2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij2.UseWaitCursor = True
        '
        'Zij1
        '
        Me.Zij1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Zij1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Zij1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zij1.ForeColor = System.Drawing.Color.Blue
        Me.Zij1.Location = New System.Drawing.Point(4, 47)
        Me.Zij1.Name = "Zij1"
        Me.Zij1.Size = New System.Drawing.Size(40, 40)
        Me.Zij1.TabIndex = 1356
        Me.Zij1.Text = "1"
        Me.Zij1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zij1.UseWaitCursor = True
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label150.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Magenta
        Me.Label150.Location = New System.Drawing.Point(4, 4)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(40, 40)
        Me.Label150.TabIndex = 1355
        Me.Label150.Text = "X"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label150.UseWaitCursor = True
        '
        'lb40
        '
        Me.lb40.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb40.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb40.ForeColor = System.Drawing.Color.Red
        Me.lb40.Location = New System.Drawing.Point(439, 176)
        Me.lb40.Name = "lb40"
        Me.lb40.Size = New System.Drawing.Size(40, 40)
        Me.lb40.TabIndex = 643
        Me.lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb40.UseWaitCursor = True
        '
        'lb100
        '
        Me.lb100.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb100.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb100.Font = New System.Drawing.Font("Arial Narrow", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb100.ForeColor = System.Drawing.Color.Red
        Me.lb100.Location = New System.Drawing.Point(439, 438)
        Me.lb100.Name = "lb100"
        Me.lb100.Size = New System.Drawing.Size(40, 40)
        Me.lb100.TabIndex = 642
        Me.lb100.Text = "100"
        Me.lb100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb100.UseWaitCursor = True
        '
        'lb99
        '
        Me.lb99.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb99.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb99.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb99.ForeColor = System.Drawing.Color.Red
        Me.lb99.Location = New System.Drawing.Point(396, 438)
        Me.lb99.Name = "lb99"
        Me.lb99.Size = New System.Drawing.Size(40, 40)
        Me.lb99.TabIndex = 641
        Me.lb99.Text = "90"
        Me.lb99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb99.UseWaitCursor = True
        '
        'lb98
        '
        Me.lb98.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb98.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb98.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb98.ForeColor = System.Drawing.Color.Red
        Me.lb98.Location = New System.Drawing.Point(353, 438)
        Me.lb98.Name = "lb98"
        Me.lb98.Size = New System.Drawing.Size(40, 40)
        Me.lb98.TabIndex = 640
        Me.lb98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb98.UseWaitCursor = True
        '
        'lb97
        '
        Me.lb97.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb97.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb97.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb97.ForeColor = System.Drawing.Color.Red
        Me.lb97.Location = New System.Drawing.Point(310, 438)
        Me.lb97.Name = "lb97"
        Me.lb97.Size = New System.Drawing.Size(40, 40)
        Me.lb97.TabIndex = 639
        Me.lb97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb97.UseWaitCursor = True
        '
        'lb96
        '
        Me.lb96.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb96.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb96.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb96.ForeColor = System.Drawing.Color.Red
        Me.lb96.Location = New System.Drawing.Point(267, 438)
        Me.lb96.Name = "lb96"
        Me.lb96.Size = New System.Drawing.Size(40, 40)
        Me.lb96.TabIndex = 638
        Me.lb96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb96.UseWaitCursor = True
        '
        'lb95
        '
        Me.lb95.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb95.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb95.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb95.ForeColor = System.Drawing.Color.Red
        Me.lb95.Location = New System.Drawing.Point(219, 438)
        Me.lb95.Name = "lb95"
        Me.lb95.Size = New System.Drawing.Size(40, 40)
        Me.lb95.TabIndex = 637
        Me.lb95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb95.UseWaitCursor = True
        '
        'lb94
        '
        Me.lb94.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb94.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb94.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb94.ForeColor = System.Drawing.Color.Red
        Me.lb94.Location = New System.Drawing.Point(176, 438)
        Me.lb94.Name = "lb94"
        Me.lb94.Size = New System.Drawing.Size(40, 40)
        Me.lb94.TabIndex = 636
        Me.lb94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb94.UseWaitCursor = True
        '
        'lb93
        '
        Me.lb93.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb93.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb93.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb93.ForeColor = System.Drawing.Color.Red
        Me.lb93.Location = New System.Drawing.Point(133, 438)
        Me.lb93.Name = "lb93"
        Me.lb93.Size = New System.Drawing.Size(40, 40)
        Me.lb93.TabIndex = 635
        Me.lb93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb93.UseWaitCursor = True
        '
        'lb92
        '
        Me.lb92.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb92.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb92.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb92.ForeColor = System.Drawing.Color.Red
        Me.lb92.Location = New System.Drawing.Point(90, 438)
        Me.lb92.Name = "lb92"
        Me.lb92.Size = New System.Drawing.Size(40, 40)
        Me.lb92.TabIndex = 634
        Me.lb92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb92.UseWaitCursor = True
        '
        'lb91
        '
        Me.lb91.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb91.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb91.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb91.ForeColor = System.Drawing.Color.Red
        Me.lb91.Location = New System.Drawing.Point(47, 439)
        Me.lb91.Name = "lb91"
        Me.lb91.Size = New System.Drawing.Size(40, 40)
        Me.lb91.TabIndex = 633
        Me.lb91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb91.UseWaitCursor = True
        '
        'lb90
        '
        Me.lb90.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb90.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb90.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb90.ForeColor = System.Drawing.Color.Red
        Me.lb90.Location = New System.Drawing.Point(439, 396)
        Me.lb90.Name = "lb90"
        Me.lb90.Size = New System.Drawing.Size(40, 40)
        Me.lb90.TabIndex = 632
        Me.lb90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb90.UseWaitCursor = True
        '
        'lb89
        '
        Me.lb89.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb89.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb89.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb89.ForeColor = System.Drawing.Color.Red
        Me.lb89.Location = New System.Drawing.Point(396, 396)
        Me.lb89.Name = "lb89"
        Me.lb89.Size = New System.Drawing.Size(40, 40)
        Me.lb89.TabIndex = 631
        Me.lb89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb89.UseWaitCursor = True
        '
        'lb88
        '
        Me.lb88.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb88.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb88.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb88.ForeColor = System.Drawing.Color.Red
        Me.lb88.Location = New System.Drawing.Point(353, 396)
        Me.lb88.Name = "lb88"
        Me.lb88.Size = New System.Drawing.Size(40, 40)
        Me.lb88.TabIndex = 630
        Me.lb88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb88.UseWaitCursor = True
        '
        'lb87
        '
        Me.lb87.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb87.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb87.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb87.ForeColor = System.Drawing.Color.Red
        Me.lb87.Location = New System.Drawing.Point(310, 396)
        Me.lb87.Name = "lb87"
        Me.lb87.Size = New System.Drawing.Size(40, 40)
        Me.lb87.TabIndex = 629
        Me.lb87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb87.UseWaitCursor = True
        '
        'lb86
        '
        Me.lb86.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb86.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb86.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb86.ForeColor = System.Drawing.Color.Red
        Me.lb86.Location = New System.Drawing.Point(267, 396)
        Me.lb86.Name = "lb86"
        Me.lb86.Size = New System.Drawing.Size(40, 40)
        Me.lb86.TabIndex = 628
        Me.lb86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb86.UseWaitCursor = True
        '
        'lb85
        '
        Me.lb85.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb85.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb85.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb85.ForeColor = System.Drawing.Color.Red
        Me.lb85.Location = New System.Drawing.Point(219, 396)
        Me.lb85.Name = "lb85"
        Me.lb85.Size = New System.Drawing.Size(40, 40)
        Me.lb85.TabIndex = 627
        Me.lb85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb85.UseWaitCursor = True
        '
        'lb84
        '
        Me.lb84.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb84.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb84.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb84.ForeColor = System.Drawing.Color.Red
        Me.lb84.Location = New System.Drawing.Point(176, 396)
        Me.lb84.Name = "lb84"
        Me.lb84.Size = New System.Drawing.Size(40, 40)
        Me.lb84.TabIndex = 626
        Me.lb84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb84.UseWaitCursor = True
        '
        'lb83
        '
        Me.lb83.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb83.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb83.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb83.ForeColor = System.Drawing.Color.Red
        Me.lb83.Location = New System.Drawing.Point(133, 396)
        Me.lb83.Name = "lb83"
        Me.lb83.Size = New System.Drawing.Size(40, 40)
        Me.lb83.TabIndex = 625
        Me.lb83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb83.UseWaitCursor = True
        '
        'lb82
        '
        Me.lb82.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb82.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb82.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb82.ForeColor = System.Drawing.Color.Red
        Me.lb82.Location = New System.Drawing.Point(90, 396)
        Me.lb82.Name = "lb82"
        Me.lb82.Size = New System.Drawing.Size(40, 40)
        Me.lb82.TabIndex = 624
        Me.lb82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb82.UseWaitCursor = True
        '
        'lb81
        '
        Me.lb81.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb81.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb81.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb81.ForeColor = System.Drawing.Color.Red
        Me.lb81.Location = New System.Drawing.Point(47, 396)
        Me.lb81.Name = "lb81"
        Me.lb81.Size = New System.Drawing.Size(40, 40)
        Me.lb81.TabIndex = 623
        Me.lb81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb81.UseWaitCursor = True
        '
        'lb80
        '
        Me.lb80.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb80.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb80.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb80.ForeColor = System.Drawing.Color.Red
        Me.lb80.Location = New System.Drawing.Point(439, 353)
        Me.lb80.Name = "lb80"
        Me.lb80.Size = New System.Drawing.Size(40, 40)
        Me.lb80.TabIndex = 622
        Me.lb80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb80.UseWaitCursor = True
        '
        'lb79
        '
        Me.lb79.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb79.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb79.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb79.ForeColor = System.Drawing.Color.Red
        Me.lb79.Location = New System.Drawing.Point(396, 353)
        Me.lb79.Name = "lb79"
        Me.lb79.Size = New System.Drawing.Size(40, 40)
        Me.lb79.TabIndex = 621
        Me.lb79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb79.UseWaitCursor = True
        '
        'lb78
        '
        Me.lb78.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb78.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb78.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb78.ForeColor = System.Drawing.Color.Red
        Me.lb78.Location = New System.Drawing.Point(353, 353)
        Me.lb78.Name = "lb78"
        Me.lb78.Size = New System.Drawing.Size(40, 40)
        Me.lb78.TabIndex = 620
        Me.lb78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb78.UseWaitCursor = True
        '
        'lb77
        '
        Me.lb77.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb77.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb77.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb77.ForeColor = System.Drawing.Color.Red
        Me.lb77.Location = New System.Drawing.Point(310, 353)
        Me.lb77.Name = "lb77"
        Me.lb77.Size = New System.Drawing.Size(40, 40)
        Me.lb77.TabIndex = 619
        Me.lb77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb77.UseWaitCursor = True
        '
        'lb76
        '
        Me.lb76.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb76.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb76.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb76.ForeColor = System.Drawing.Color.Red
        Me.lb76.Location = New System.Drawing.Point(267, 353)
        Me.lb76.Name = "lb76"
        Me.lb76.Size = New System.Drawing.Size(40, 40)
        Me.lb76.TabIndex = 618
        Me.lb76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb76.UseWaitCursor = True
        '
        'lb75
        '
        Me.lb75.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb75.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb75.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb75.ForeColor = System.Drawing.Color.Red
        Me.lb75.Location = New System.Drawing.Point(219, 353)
        Me.lb75.Name = "lb75"
        Me.lb75.Size = New System.Drawing.Size(40, 40)
        Me.lb75.TabIndex = 617
        Me.lb75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb75.UseWaitCursor = True
        '
        'lb74
        '
        Me.lb74.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb74.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb74.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb74.ForeColor = System.Drawing.Color.Red
        Me.lb74.Location = New System.Drawing.Point(176, 353)
        Me.lb74.Name = "lb74"
        Me.lb74.Size = New System.Drawing.Size(40, 40)
        Me.lb74.TabIndex = 616
        Me.lb74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb74.UseWaitCursor = True
        '
        'lb73
        '
        Me.lb73.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb73.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb73.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb73.ForeColor = System.Drawing.Color.Red
        Me.lb73.Location = New System.Drawing.Point(133, 353)
        Me.lb73.Name = "lb73"
        Me.lb73.Size = New System.Drawing.Size(40, 40)
        Me.lb73.TabIndex = 615
        Me.lb73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb73.UseWaitCursor = True
        '
        'lb72
        '
        Me.lb72.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb72.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb72.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb72.ForeColor = System.Drawing.Color.Red
        Me.lb72.Location = New System.Drawing.Point(90, 353)
        Me.lb72.Name = "lb72"
        Me.lb72.Size = New System.Drawing.Size(40, 40)
        Me.lb72.TabIndex = 614
        Me.lb72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb72.UseWaitCursor = True
        '
        'lb71
        '
        Me.lb71.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb71.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb71.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb71.ForeColor = System.Drawing.Color.Red
        Me.lb71.Location = New System.Drawing.Point(47, 353)
        Me.lb71.Name = "lb71"
        Me.lb71.Size = New System.Drawing.Size(40, 40)
        Me.lb71.TabIndex = 613
        Me.lb71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb71.UseWaitCursor = True
        '
        'lb70
        '
        Me.lb70.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb70.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb70.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb70.ForeColor = System.Drawing.Color.Red
        Me.lb70.Location = New System.Drawing.Point(439, 310)
        Me.lb70.Name = "lb70"
        Me.lb70.Size = New System.Drawing.Size(40, 40)
        Me.lb70.TabIndex = 612
        Me.lb70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb70.UseWaitCursor = True
        '
        'lb69
        '
        Me.lb69.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb69.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb69.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb69.ForeColor = System.Drawing.Color.Red
        Me.lb69.Location = New System.Drawing.Point(396, 310)
        Me.lb69.Name = "lb69"
        Me.lb69.Size = New System.Drawing.Size(40, 40)
        Me.lb69.TabIndex = 611
        Me.lb69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb69.UseWaitCursor = True
        '
        'lb68
        '
        Me.lb68.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb68.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb68.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb68.ForeColor = System.Drawing.Color.Red
        Me.lb68.Location = New System.Drawing.Point(353, 310)
        Me.lb68.Name = "lb68"
        Me.lb68.Size = New System.Drawing.Size(40, 40)
        Me.lb68.TabIndex = 610
        Me.lb68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb68.UseWaitCursor = True
        '
        'lb67
        '
        Me.lb67.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb67.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb67.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb67.ForeColor = System.Drawing.Color.Red
        Me.lb67.Location = New System.Drawing.Point(310, 310)
        Me.lb67.Name = "lb67"
        Me.lb67.Size = New System.Drawing.Size(40, 40)
        Me.lb67.TabIndex = 609
        Me.lb67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb67.UseWaitCursor = True
        '
        'lb66
        '
        Me.lb66.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb66.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb66.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb66.ForeColor = System.Drawing.Color.Red
        Me.lb66.Location = New System.Drawing.Point(267, 310)
        Me.lb66.Name = "lb66"
        Me.lb66.Size = New System.Drawing.Size(40, 40)
        Me.lb66.TabIndex = 608
        Me.lb66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb66.UseWaitCursor = True
        '
        'lb65
        '
        Me.lb65.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb65.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb65.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb65.ForeColor = System.Drawing.Color.Red
        Me.lb65.Location = New System.Drawing.Point(219, 310)
        Me.lb65.Name = "lb65"
        Me.lb65.Size = New System.Drawing.Size(40, 40)
        Me.lb65.TabIndex = 607
        Me.lb65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb65.UseWaitCursor = True
        '
        'lb64
        '
        Me.lb64.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb64.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb64.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb64.ForeColor = System.Drawing.Color.Red
        Me.lb64.Location = New System.Drawing.Point(176, 310)
        Me.lb64.Name = "lb64"
        Me.lb64.Size = New System.Drawing.Size(40, 40)
        Me.lb64.TabIndex = 606
        Me.lb64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb64.UseWaitCursor = True
        '
        'lb63
        '
        Me.lb63.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb63.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb63.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb63.ForeColor = System.Drawing.Color.Red
        Me.lb63.Location = New System.Drawing.Point(133, 310)
        Me.lb63.Name = "lb63"
        Me.lb63.Size = New System.Drawing.Size(40, 40)
        Me.lb63.TabIndex = 605
        Me.lb63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb63.UseWaitCursor = True
        '
        'lb62
        '
        Me.lb62.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb62.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb62.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb62.ForeColor = System.Drawing.Color.Red
        Me.lb62.Location = New System.Drawing.Point(90, 310)
        Me.lb62.Name = "lb62"
        Me.lb62.Size = New System.Drawing.Size(40, 40)
        Me.lb62.TabIndex = 604
        Me.lb62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb62.UseWaitCursor = True
        '
        'lb61
        '
        Me.lb61.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb61.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb61.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb61.ForeColor = System.Drawing.Color.Red
        Me.lb61.Location = New System.Drawing.Point(47, 310)
        Me.lb61.Name = "lb61"
        Me.lb61.Size = New System.Drawing.Size(40, 40)
        Me.lb61.TabIndex = 603
        Me.lb61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb61.UseWaitCursor = True
        '
        'lb60
        '
        Me.lb60.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb60.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb60.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb60.ForeColor = System.Drawing.Color.Red
        Me.lb60.Location = New System.Drawing.Point(439, 267)
        Me.lb60.Name = "lb60"
        Me.lb60.Size = New System.Drawing.Size(40, 40)
        Me.lb60.TabIndex = 602
        Me.lb60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb60.UseWaitCursor = True
        '
        'lb59
        '
        Me.lb59.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb59.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb59.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb59.ForeColor = System.Drawing.Color.Red
        Me.lb59.Location = New System.Drawing.Point(396, 267)
        Me.lb59.Name = "lb59"
        Me.lb59.Size = New System.Drawing.Size(40, 40)
        Me.lb59.TabIndex = 601
        Me.lb59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb59.UseWaitCursor = True
        '
        'lb58
        '
        Me.lb58.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb58.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb58.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb58.ForeColor = System.Drawing.Color.Red
        Me.lb58.Location = New System.Drawing.Point(353, 267)
        Me.lb58.Name = "lb58"
        Me.lb58.Size = New System.Drawing.Size(40, 40)
        Me.lb58.TabIndex = 600
        Me.lb58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb58.UseWaitCursor = True
        '
        'lb57
        '
        Me.lb57.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb57.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb57.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb57.ForeColor = System.Drawing.Color.Red
        Me.lb57.Location = New System.Drawing.Point(310, 267)
        Me.lb57.Name = "lb57"
        Me.lb57.Size = New System.Drawing.Size(40, 40)
        Me.lb57.TabIndex = 599
        Me.lb57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb57.UseWaitCursor = True
        '
        'lb56
        '
        Me.lb56.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb56.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb56.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb56.ForeColor = System.Drawing.Color.Red
        Me.lb56.Location = New System.Drawing.Point(267, 267)
        Me.lb56.Name = "lb56"
        Me.lb56.Size = New System.Drawing.Size(40, 40)
        Me.lb56.TabIndex = 598
        Me.lb56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb56.UseWaitCursor = True
        '
        'lb55
        '
        Me.lb55.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb55.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb55.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb55.ForeColor = System.Drawing.Color.Red
        Me.lb55.Location = New System.Drawing.Point(219, 267)
        Me.lb55.Name = "lb55"
        Me.lb55.Size = New System.Drawing.Size(40, 40)
        Me.lb55.TabIndex = 597
        Me.lb55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb55.UseWaitCursor = True
        '
        'lb54
        '
        Me.lb54.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb54.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb54.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb54.ForeColor = System.Drawing.Color.Red
        Me.lb54.Location = New System.Drawing.Point(176, 267)
        Me.lb54.Name = "lb54"
        Me.lb54.Size = New System.Drawing.Size(40, 40)
        Me.lb54.TabIndex = 596
        Me.lb54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb54.UseWaitCursor = True
        '
        'lb53
        '
        Me.lb53.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb53.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb53.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb53.ForeColor = System.Drawing.Color.Red
        Me.lb53.Location = New System.Drawing.Point(133, 267)
        Me.lb53.Name = "lb53"
        Me.lb53.Size = New System.Drawing.Size(40, 40)
        Me.lb53.TabIndex = 595
        Me.lb53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb53.UseWaitCursor = True
        '
        'lb52
        '
        Me.lb52.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb52.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb52.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb52.ForeColor = System.Drawing.Color.Red
        Me.lb52.Location = New System.Drawing.Point(90, 267)
        Me.lb52.Name = "lb52"
        Me.lb52.Size = New System.Drawing.Size(40, 40)
        Me.lb52.TabIndex = 594
        Me.lb52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb52.UseWaitCursor = True
        '
        'lb51
        '
        Me.lb51.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb51.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb51.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb51.ForeColor = System.Drawing.Color.Red
        Me.lb51.Location = New System.Drawing.Point(47, 267)
        Me.lb51.Name = "lb51"
        Me.lb51.Size = New System.Drawing.Size(40, 40)
        Me.lb51.TabIndex = 593
        Me.lb51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb51.UseWaitCursor = True
        '
        'lb50
        '
        Me.lb50.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb50.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb50.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb50.ForeColor = System.Drawing.Color.Red
        Me.lb50.Location = New System.Drawing.Point(439, 219)
        Me.lb50.Name = "lb50"
        Me.lb50.Size = New System.Drawing.Size(40, 40)
        Me.lb50.TabIndex = 592
        Me.lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb50.UseWaitCursor = True
        '
        'lb49
        '
        Me.lb49.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb49.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb49.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb49.ForeColor = System.Drawing.Color.Red
        Me.lb49.Location = New System.Drawing.Point(396, 219)
        Me.lb49.Name = "lb49"
        Me.lb49.Size = New System.Drawing.Size(40, 40)
        Me.lb49.TabIndex = 591
        Me.lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb49.UseWaitCursor = True
        '
        'lb48
        '
        Me.lb48.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb48.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb48.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb48.ForeColor = System.Drawing.Color.Red
        Me.lb48.Location = New System.Drawing.Point(353, 219)
        Me.lb48.Name = "lb48"
        Me.lb48.Size = New System.Drawing.Size(40, 40)
        Me.lb48.TabIndex = 590
        Me.lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb48.UseWaitCursor = True
        '
        'lb47
        '
        Me.lb47.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb47.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb47.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb47.ForeColor = System.Drawing.Color.Red
        Me.lb47.Location = New System.Drawing.Point(310, 219)
        Me.lb47.Name = "lb47"
        Me.lb47.Size = New System.Drawing.Size(40, 40)
        Me.lb47.TabIndex = 589
        Me.lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb47.UseWaitCursor = True
        '
        'lb46
        '
        Me.lb46.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb46.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb46.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb46.ForeColor = System.Drawing.Color.Red
        Me.lb46.Location = New System.Drawing.Point(267, 219)
        Me.lb46.Name = "lb46"
        Me.lb46.Size = New System.Drawing.Size(40, 40)
        Me.lb46.TabIndex = 588
        Me.lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb46.UseWaitCursor = True
        '
        'lb45
        '
        Me.lb45.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb45.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb45.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb45.ForeColor = System.Drawing.Color.Red
        Me.lb45.Location = New System.Drawing.Point(219, 219)
        Me.lb45.Name = "lb45"
        Me.lb45.Size = New System.Drawing.Size(40, 40)
        Me.lb45.TabIndex = 587
        Me.lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb45.UseWaitCursor = True
        '
        'lb44
        '
        Me.lb44.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb44.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb44.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb44.ForeColor = System.Drawing.Color.Red
        Me.lb44.Location = New System.Drawing.Point(176, 219)
        Me.lb44.Name = "lb44"
        Me.lb44.Size = New System.Drawing.Size(40, 40)
        Me.lb44.TabIndex = 586
        Me.lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb44.UseWaitCursor = True
        '
        'lb43
        '
        Me.lb43.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb43.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb43.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb43.ForeColor = System.Drawing.Color.Red
        Me.lb43.Location = New System.Drawing.Point(133, 219)
        Me.lb43.Name = "lb43"
        Me.lb43.Size = New System.Drawing.Size(40, 40)
        Me.lb43.TabIndex = 585
        Me.lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb43.UseWaitCursor = True
        '
        'lb42
        '
        Me.lb42.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb42.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb42.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb42.ForeColor = System.Drawing.Color.Red
        Me.lb42.Location = New System.Drawing.Point(90, 219)
        Me.lb42.Name = "lb42"
        Me.lb42.Size = New System.Drawing.Size(40, 40)
        Me.lb42.TabIndex = 584
        Me.lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb42.UseWaitCursor = True
        '
        'lb41
        '
        Me.lb41.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb41.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb41.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb41.ForeColor = System.Drawing.Color.Red
        Me.lb41.Location = New System.Drawing.Point(47, 219)
        Me.lb41.Name = "lb41"
        Me.lb41.Size = New System.Drawing.Size(40, 40)
        Me.lb41.TabIndex = 583
        Me.lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb41.UseWaitCursor = True
        '
        'lb39
        '
        Me.lb39.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb39.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb39.ForeColor = System.Drawing.Color.Red
        Me.lb39.Location = New System.Drawing.Point(396, 176)
        Me.lb39.Name = "lb39"
        Me.lb39.Size = New System.Drawing.Size(40, 40)
        Me.lb39.TabIndex = 582
        Me.lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb39.UseWaitCursor = True
        '
        'lb38
        '
        Me.lb38.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb38.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb38.ForeColor = System.Drawing.Color.Red
        Me.lb38.Location = New System.Drawing.Point(353, 176)
        Me.lb38.Name = "lb38"
        Me.lb38.Size = New System.Drawing.Size(40, 40)
        Me.lb38.TabIndex = 581
        Me.lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb38.UseWaitCursor = True
        '
        'lb37
        '
        Me.lb37.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb37.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb37.ForeColor = System.Drawing.Color.Red
        Me.lb37.Location = New System.Drawing.Point(310, 176)
        Me.lb37.Name = "lb37"
        Me.lb37.Size = New System.Drawing.Size(40, 40)
        Me.lb37.TabIndex = 580
        Me.lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb37.UseWaitCursor = True
        '
        'lb36
        '
        Me.lb36.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb36.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb36.ForeColor = System.Drawing.Color.Red
        Me.lb36.Location = New System.Drawing.Point(267, 176)
        Me.lb36.Name = "lb36"
        Me.lb36.Size = New System.Drawing.Size(40, 40)
        Me.lb36.TabIndex = 579
        Me.lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb36.UseWaitCursor = True
        '
        'lb35
        '
        Me.lb35.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb35.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb35.ForeColor = System.Drawing.Color.Red
        Me.lb35.Location = New System.Drawing.Point(219, 176)
        Me.lb35.Name = "lb35"
        Me.lb35.Size = New System.Drawing.Size(40, 40)
        Me.lb35.TabIndex = 578
        Me.lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb35.UseWaitCursor = True
        '
        'lb34
        '
        Me.lb34.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb34.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb34.ForeColor = System.Drawing.Color.Red
        Me.lb34.Location = New System.Drawing.Point(176, 176)
        Me.lb34.Name = "lb34"
        Me.lb34.Size = New System.Drawing.Size(40, 40)
        Me.lb34.TabIndex = 577
        Me.lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb34.UseWaitCursor = True
        '
        'lb33
        '
        Me.lb33.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb33.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb33.ForeColor = System.Drawing.Color.Red
        Me.lb33.Location = New System.Drawing.Point(133, 176)
        Me.lb33.Name = "lb33"
        Me.lb33.Size = New System.Drawing.Size(40, 40)
        Me.lb33.TabIndex = 576
        Me.lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb33.UseWaitCursor = True
        '
        'lb32
        '
        Me.lb32.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb32.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb32.ForeColor = System.Drawing.Color.Red
        Me.lb32.Location = New System.Drawing.Point(90, 176)
        Me.lb32.Name = "lb32"
        Me.lb32.Size = New System.Drawing.Size(40, 40)
        Me.lb32.TabIndex = 575
        Me.lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb32.UseWaitCursor = True
        '
        'lb31
        '
        Me.lb31.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb31.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb31.ForeColor = System.Drawing.Color.Red
        Me.lb31.Location = New System.Drawing.Point(47, 176)
        Me.lb31.Name = "lb31"
        Me.lb31.Size = New System.Drawing.Size(40, 40)
        Me.lb31.TabIndex = 574
        Me.lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb31.UseWaitCursor = True
        '
        'lb30
        '
        Me.lb30.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb30.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb30.ForeColor = System.Drawing.Color.Red
        Me.lb30.Location = New System.Drawing.Point(439, 133)
        Me.lb30.Name = "lb30"
        Me.lb30.Size = New System.Drawing.Size(40, 40)
        Me.lb30.TabIndex = 573
        Me.lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb30.UseWaitCursor = True
        '
        'lb29
        '
        Me.lb29.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb29.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb29.ForeColor = System.Drawing.Color.Red
        Me.lb29.Location = New System.Drawing.Point(396, 133)
        Me.lb29.Name = "lb29"
        Me.lb29.Size = New System.Drawing.Size(40, 40)
        Me.lb29.TabIndex = 572
        Me.lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb29.UseWaitCursor = True
        '
        'lb28
        '
        Me.lb28.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb28.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb28.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb28.ForeColor = System.Drawing.Color.Red
        Me.lb28.Location = New System.Drawing.Point(353, 133)
        Me.lb28.Name = "lb28"
        Me.lb28.Size = New System.Drawing.Size(40, 40)
        Me.lb28.TabIndex = 571
        Me.lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb28.UseWaitCursor = True
        '
        'lb27
        '
        Me.lb27.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb27.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb27.ForeColor = System.Drawing.Color.Red
        Me.lb27.Location = New System.Drawing.Point(310, 133)
        Me.lb27.Name = "lb27"
        Me.lb27.Size = New System.Drawing.Size(40, 40)
        Me.lb27.TabIndex = 570
        Me.lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb27.UseWaitCursor = True
        '
        'lb26
        '
        Me.lb26.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb26.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb26.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb26.ForeColor = System.Drawing.Color.Red
        Me.lb26.Location = New System.Drawing.Point(267, 133)
        Me.lb26.Name = "lb26"
        Me.lb26.Size = New System.Drawing.Size(40, 40)
        Me.lb26.TabIndex = 569
        Me.lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb26.UseWaitCursor = True
        '
        'lb25
        '
        Me.lb25.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb25.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb25.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb25.ForeColor = System.Drawing.Color.Red
        Me.lb25.Location = New System.Drawing.Point(219, 133)
        Me.lb25.Name = "lb25"
        Me.lb25.Size = New System.Drawing.Size(40, 40)
        Me.lb25.TabIndex = 568
        Me.lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb25.UseWaitCursor = True
        '
        'lb24
        '
        Me.lb24.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb24.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb24.ForeColor = System.Drawing.Color.Red
        Me.lb24.Location = New System.Drawing.Point(176, 133)
        Me.lb24.Name = "lb24"
        Me.lb24.Size = New System.Drawing.Size(40, 40)
        Me.lb24.TabIndex = 567
        Me.lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb24.UseWaitCursor = True
        '
        'lb23
        '
        Me.lb23.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb23.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb23.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb23.ForeColor = System.Drawing.Color.Red
        Me.lb23.Location = New System.Drawing.Point(133, 133)
        Me.lb23.Name = "lb23"
        Me.lb23.Size = New System.Drawing.Size(40, 40)
        Me.lb23.TabIndex = 566
        Me.lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb23.UseWaitCursor = True
        '
        'lb22
        '
        Me.lb22.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb22.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb22.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb22.ForeColor = System.Drawing.Color.Red
        Me.lb22.Location = New System.Drawing.Point(90, 133)
        Me.lb22.Name = "lb22"
        Me.lb22.Size = New System.Drawing.Size(40, 40)
        Me.lb22.TabIndex = 565
        Me.lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb22.UseWaitCursor = True
        '
        'lb21
        '
        Me.lb21.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb21.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb21.ForeColor = System.Drawing.Color.Red
        Me.lb21.Location = New System.Drawing.Point(47, 133)
        Me.lb21.Name = "lb21"
        Me.lb21.Size = New System.Drawing.Size(40, 40)
        Me.lb21.TabIndex = 564
        Me.lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb21.UseWaitCursor = True
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb20.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Red
        Me.lb20.Location = New System.Drawing.Point(439, 90)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(40, 40)
        Me.lb20.TabIndex = 563
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb20.UseWaitCursor = True
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb19.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Red
        Me.lb19.Location = New System.Drawing.Point(396, 90)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(40, 40)
        Me.lb19.TabIndex = 562
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb19.UseWaitCursor = True
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb18.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Red
        Me.lb18.Location = New System.Drawing.Point(353, 90)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(40, 40)
        Me.lb18.TabIndex = 561
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb18.UseWaitCursor = True
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb17.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Red
        Me.lb17.Location = New System.Drawing.Point(310, 90)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(40, 40)
        Me.lb17.TabIndex = 560
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb17.UseWaitCursor = True
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(267, 90)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(40, 40)
        Me.lb16.TabIndex = 559
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb16.UseWaitCursor = True
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(219, 90)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(40, 40)
        Me.lb15.TabIndex = 558
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb15.UseWaitCursor = True
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(176, 90)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(40, 40)
        Me.lb14.TabIndex = 557
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb14.UseWaitCursor = True
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(133, 90)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(40, 40)
        Me.lb13.TabIndex = 556
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb13.UseWaitCursor = True
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(90, 90)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(40, 40)
        Me.lb12.TabIndex = 555
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12.UseWaitCursor = True
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(47, 90)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(40, 40)
        Me.lb11.TabIndex = 554
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11.UseWaitCursor = True
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(439, 47)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(40, 40)
        Me.lb10.TabIndex = 553
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10.UseWaitCursor = True
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(396, 47)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(40, 40)
        Me.lb9.TabIndex = 552
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9.UseWaitCursor = True
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(353, 47)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(40, 40)
        Me.lb8.TabIndex = 551
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8.UseWaitCursor = True
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(310, 47)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(40, 40)
        Me.lb7.TabIndex = 550
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7.UseWaitCursor = True
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(267, 47)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(40, 40)
        Me.lb6.TabIndex = 549
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6.UseWaitCursor = True
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(219, 47)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(40, 40)
        Me.lb5.TabIndex = 548
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5.UseWaitCursor = True
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(176, 47)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(40, 40)
        Me.lb4.TabIndex = 547
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4.UseWaitCursor = True
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(133, 47)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(40, 40)
        Me.lb3.TabIndex = 546
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3.UseWaitCursor = True
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(90, 47)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(40, 40)
        Me.lb2.TabIndex = 545
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2.UseWaitCursor = True
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(47, 47)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(40, 40)
        Me.lb1.TabIndex = 544
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1.UseWaitCursor = True
        '
        'Panel1a1
        '
        Me.Panel1a1.BackColor = System.Drawing.Color.Navy
        Me.Panel1a1.Controls.Add(Me.Som2)
        Me.Panel1a1.Controls.Add(Me.Som1)
        Me.Panel1a1.Location = New System.Drawing.Point(674, 512)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(56, 54)
        Me.Panel1a1.TabIndex = 5131
        Me.Panel1a1.UseWaitCursor = True
        '
        'Som2
        '
        Me.Som2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Som2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Som2.ForeColor = System.Drawing.Color.Blue
        Me.Som2.Location = New System.Drawing.Point(28, 2)
        Me.Som2.Name = "Som2"
        Me.Som2.Size = New System.Drawing.Size(26, 50)
        Me.Som2.TabIndex = 623
        Me.Som2.Text = "8"
        Me.Som2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Som2.UseWaitCursor = True
        '
        'Som1
        '
        Me.Som1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Som1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Som1.ForeColor = System.Drawing.Color.Red
        Me.Som1.Location = New System.Drawing.Point(2, 2)
        Me.Som1.Name = "Som1"
        Me.Som1.Size = New System.Drawing.Size(36, 50)
        Me.Som1.TabIndex = 622
        Me.Som1.Text = "8"
        Me.Som1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Som1.UseWaitCursor = True
        '
        'Panel1a2
        '
        Me.Panel1a2.BackColor = System.Drawing.Color.Navy
        Me.Panel1a2.Controls.Add(Me.Hon3)
        Me.Panel1a2.Controls.Add(Me.Hon2)
        Me.Panel1a2.Controls.Add(Me.Hon1)
        Me.Panel1a2.Location = New System.Drawing.Point(661, 512)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(79, 54)
        Me.Panel1a2.TabIndex = 5130
        Me.Panel1a2.UseWaitCursor = True
        Me.Panel1a2.Visible = False
        '
        'Hon3
        '
        Me.Hon3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Hon3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hon3.ForeColor = System.Drawing.Color.Blue
        Me.Hon3.Location = New System.Drawing.Point(51, 2)
        Me.Hon3.Name = "Hon3"
        Me.Hon3.Size = New System.Drawing.Size(26, 50)
        Me.Hon3.TabIndex = 629
        Me.Hon3.Text = "8"
        Me.Hon3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Hon3.UseWaitCursor = True
        '
        'Hon2
        '
        Me.Hon2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Hon2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hon2.ForeColor = System.Drawing.Color.Red
        Me.Hon2.Location = New System.Drawing.Point(29, 2)
        Me.Hon2.Name = "Hon2"
        Me.Hon2.Size = New System.Drawing.Size(26, 50)
        Me.Hon2.TabIndex = 628
        Me.Hon2.Text = "8"
        Me.Hon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Hon2.UseWaitCursor = True
        '
        'Hon1
        '
        Me.Hon1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Hon1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hon1.ForeColor = System.Drawing.Color.Red
        Me.Hon1.Location = New System.Drawing.Point(2, 2)
        Me.Hon1.Name = "Hon1"
        Me.Hon1.Size = New System.Drawing.Size(36, 50)
        Me.Hon1.TabIndex = 626
        Me.Hon1.Text = "8"
        Me.Hon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Hon1.UseWaitCursor = True
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(182, 15)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(610, 45)
        Me.titel.TabIndex = 5129
        Me.titel.Text = "De maaltafels van 5, 10 en 7 plus de omkeringen"
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel.UseWaitCursor = True
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(564, 142)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(270, 70)
        Me.raad4.TabIndex = 4334
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.UseWaitCursor = True
        Me.raad4.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(564, 78)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(270, 65)
        Me.raad3.TabIndex = 4333
        Me.raad3.Text = "Fout, Lotte."
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.UseWaitCursor = True
        Me.raad3.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(564, 78)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(270, 80)
        Me.raad1.TabIndex = 4332
        Me.raad1.Text = "Fantastisch, Lotte !"
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.UseWaitCursor = True
        Me.raad1.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Purple
        Me.raad2.Location = New System.Drawing.Point(564, 78)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(270, 80)
        Me.raad2.TabIndex = 4331
        Me.raad2.Text = "Fantastisch, Lotte !"
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.UseWaitCursor = True
        Me.raad2.Visible = False
        '
        'raadx
        '
        Me.raadx.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.raadx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raadx.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raadx.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.raadx.Location = New System.Drawing.Point(564, 151)
        Me.raadx.Name = "raadx"
        Me.raadx.Size = New System.Drawing.Size(270, 60)
        Me.raadx.TabIndex = 4330
        Me.raadx.Text = "10 x 10    =    100"
        Me.raadx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raadx.UseWaitCursor = True
        Me.raadx.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(564, 78)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(270, 130)
        Me.raad0.TabIndex = 4329
        Me.raad0.Text = "Kijk  naar  het productenveld, Lotte."
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad0.UseWaitCursor = True
        '
        'Info2
        '
        Me.Info2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Info2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Info2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info2.ForeColor = System.Drawing.Color.Red
        Me.Info2.Location = New System.Drawing.Point(589, 405)
        Me.Info2.Name = "Info2"
        Me.Info2.Size = New System.Drawing.Size(220, 40)
        Me.Info2.TabIndex = 4327
        Me.Info2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Info2.UseWaitCursor = True
        Me.Info2.Visible = False
        '
        'Info1
        '
        Me.Info1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info1.ForeColor = System.Drawing.Color.Blue
        Me.Info1.Location = New System.Drawing.Point(589, 361)
        Me.Info1.Name = "Info1"
        Me.Info1.Size = New System.Drawing.Size(220, 40)
        Me.Info1.TabIndex = 4326
        Me.Info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Info1.UseWaitCursor = True
        Me.Info1.Visible = False
        '
        'Info
        '
        Me.Info.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.Info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Info.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info.ForeColor = System.Drawing.Color.Blue
        Me.Info.Location = New System.Drawing.Point(565, 361)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(270, 82)
        Me.Info.TabIndex = 4325
        Me.Info.Text = "Tel per vijf naar beneden."
        Me.Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Info.UseWaitCursor = True
        '
        'lbKlik
        '
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(861, 11)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TabIndex = 4323
        Me.lbKlik.Text = "Klik op het juiste cijfer."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbKlik.UseWaitCursor = True
        '
        'goed2
        '
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(663, 245)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 1356
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(664, 245)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 1355
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(676, 258)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(36, 36)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 927
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.Klik8)
        Me.Klik.Controls.Add(Me.Klik1)
        Me.Klik.Controls.Add(Me.Klik2)
        Me.Klik.Controls.Add(Me.Klik0)
        Me.Klik.Controls.Add(Me.Klik3)
        Me.Klik.Controls.Add(Me.Klik9)
        Me.Klik.Controls.Add(Me.Klik4)
        Me.Klik.Controls.Add(Me.Klik5)
        Me.Klik.Controls.Add(Me.Klik7)
        Me.Klik.Controls.Add(Me.Klik6)
        Me.Klik.Location = New System.Drawing.Point(879, 101)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 464)
        Me.Klik.TabIndex = 4
        '
        'KlikX
        '
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(61, 460)
        Me.KlikX.TabIndex = 3700
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 370)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 46)
        Me.Klik8.TabIndex = 3697
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1
        '
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(2, 48)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 46)
        Me.Klik1.TabIndex = 3690
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 94)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 46)
        Me.Klik2.TabIndex = 3691
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0
        '
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 46)
        Me.Klik0.TabIndex = 3699
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3
        '
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 140)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 46)
        Me.Klik3.TabIndex = 3692
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 416)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 46)
        Me.Klik9.TabIndex = 3698
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4
        '
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 186)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 46)
        Me.Klik4.TabIndex = 3693
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5
        '
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 232)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 46)
        Me.Klik5.TabIndex = 3694
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 324)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 46)
        Me.Klik7.TabIndex = 3696
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6
        '
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 278)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 46)
        Me.Klik6.TabIndex = 3695
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.evaluatiepanel.TabIndex = 5135
        Me.evaluatiepanel.Visible = False
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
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
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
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
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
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
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        '
        'lbEv1
        '
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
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
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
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
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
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
        Me.webpanel.TabIndex = 5136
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
        Me.tbCyrono.Text = "http://wiskunde.example/"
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
        Me.naampanel.TabIndex = 5140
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
        '
        'Naam1
        '
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam4
        '
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knippert  je  familienaam."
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
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.auteurspanel.TabIndex = 5141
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
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  wiskundesoftware  werd  door Alderix  Ixnerio ontworpen  met    V i s u a l    B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 263)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via info@wiskunde.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo2
        '
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer2400
        '
        Me.Timer2400.Interval = 2400
        '
        'productenveld_1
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
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "productenveld_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Productenveld-1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.vraagteken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1a1.ResumeLayout(False)
        Me.Panel1a2.ResumeLayout(False)
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Klik.ResumeLayout(False)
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
