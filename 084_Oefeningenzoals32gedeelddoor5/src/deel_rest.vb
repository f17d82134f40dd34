Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deel_rest))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.Klikdeel = New System.Windows.Forms.Label()
        Me.Klikmaal = New System.Windows.Forms.Label()
        Me.Klikmin = New System.Windows.Forms.Label()
        Me.Klikplus = New System.Windows.Forms.Label()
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
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.f1 = New System.Windows.Forms.PictureBox()
        Me.g3 = New System.Windows.Forms.PictureBox()
        Me.g2 = New System.Windows.Forms.PictureBox()
        Me.g1 = New System.Windows.Forms.PictureBox()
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
        Me.Timer5000 = New System.Windows.Forms.Timer(Me.components)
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.tip = New System.Windows.Forms.Label()
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.oef0 = New System.Windows.Forms.Label()
        Me.gelijk3 = New System.Windows.Forms.Label()
        Me.gelijk2 = New System.Windows.Forms.Label()
        Me.gelijk1 = New System.Windows.Forms.Label()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.e2 = New System.Windows.Forms.Label()
        Me.t2 = New System.Windows.Forms.Label()
        Me.verschil = New System.Windows.Forms.Label()
        Me.hulp = New System.Windows.Forms.Panel()
        Me.vb4 = New System.Windows.Forms.Label()
        Me.vb3 = New System.Windows.Forms.Label()
        Me.vb2 = New System.Windows.Forms.Label()
        Me.vb1 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.quot = New System.Windows.Forms.Label()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.rest = New System.Windows.Forms.Label()
        Me.quot1 = New System.Windows.Forms.Label()
        Me.rest1 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.maal1 = New System.Windows.Forms.Label()
        Me.fac1 = New System.Windows.Forms.Label()
        Me.fac2 = New System.Windows.Forms.Label()
        Me.min = New System.Windows.Forms.Label()
        Me.e00 = New System.Windows.Forms.Label()
        Me.t00 = New System.Windows.Forms.Label()
        Me.e0 = New System.Windows.Forms.Label()
        Me.t0 = New System.Windows.Forms.Label()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.e1 = New System.Windows.Forms.Label()
        Me.t1 = New System.Windows.Forms.Label()
        Me.deel1 = New System.Windows.Forms.Label()
        Me.deler = New System.Windows.Forms.Label()
        Me.oef = New System.Windows.Forms.Label()
        Me.lbStap3 = New System.Windows.Forms.Label()
        Me.lbStap2 = New System.Windows.Forms.Label()
        Me.lbStap1 = New System.Windows.Forms.Label()
        Me.Panel1b = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.rest14b = New System.Windows.Forms.Label()
        Me.quot14 = New System.Windows.Forms.Label()
        Me.rest14a = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.rest20b = New System.Windows.Forms.Label()
        Me.quot20 = New System.Windows.Forms.Label()
        Me.rest20a = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.rest19b = New System.Windows.Forms.Label()
        Me.quot19 = New System.Windows.Forms.Label()
        Me.rest19a = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.rest18b = New System.Windows.Forms.Label()
        Me.quot18 = New System.Windows.Forms.Label()
        Me.rest18a = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.rest17b = New System.Windows.Forms.Label()
        Me.quot17 = New System.Windows.Forms.Label()
        Me.rest17a = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.rest16b = New System.Windows.Forms.Label()
        Me.quot16 = New System.Windows.Forms.Label()
        Me.rest16a = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.rest15b = New System.Windows.Forms.Label()
        Me.quot15 = New System.Windows.Forms.Label()
        Me.rest15a = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.deel19 = New System.Windows.Forms.Label()
        Me.deler19 = New System.Windows.Forms.Label()
        Me.deeltal19 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.deel18 = New System.Windows.Forms.Label()
        Me.deler18 = New System.Windows.Forms.Label()
        Me.deeltal18 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.deel17 = New System.Windows.Forms.Label()
        Me.deler17 = New System.Windows.Forms.Label()
        Me.deeltal17 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.deel16 = New System.Windows.Forms.Label()
        Me.deler16 = New System.Windows.Forms.Label()
        Me.deeltal16 = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.deel15 = New System.Windows.Forms.Label()
        Me.deler15 = New System.Windows.Forms.Label()
        Me.deeltal15 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.deel14 = New System.Windows.Forms.Label()
        Me.deler14 = New System.Windows.Forms.Label()
        Me.deeltal14 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.rest13b = New System.Windows.Forms.Label()
        Me.quot13 = New System.Windows.Forms.Label()
        Me.rest13a = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.rest12b = New System.Windows.Forms.Label()
        Me.quot12 = New System.Windows.Forms.Label()
        Me.rest12a = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.rest11b = New System.Windows.Forms.Label()
        Me.quot11 = New System.Windows.Forms.Label()
        Me.rest11a = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.rest10b = New System.Windows.Forms.Label()
        Me.quot10 = New System.Windows.Forms.Label()
        Me.rest10a = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.rest9b = New System.Windows.Forms.Label()
        Me.quot9 = New System.Windows.Forms.Label()
        Me.rest9a = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.rest8b = New System.Windows.Forms.Label()
        Me.quot8 = New System.Windows.Forms.Label()
        Me.rest8a = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.deel13 = New System.Windows.Forms.Label()
        Me.deler13 = New System.Windows.Forms.Label()
        Me.deeltal13 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.deel12 = New System.Windows.Forms.Label()
        Me.deler12 = New System.Windows.Forms.Label()
        Me.deeltal12 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.deel11 = New System.Windows.Forms.Label()
        Me.deler11 = New System.Windows.Forms.Label()
        Me.deeltal11 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.deel10 = New System.Windows.Forms.Label()
        Me.deler10 = New System.Windows.Forms.Label()
        Me.deeltal10 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.deel9 = New System.Windows.Forms.Label()
        Me.deler9 = New System.Windows.Forms.Label()
        Me.deeltal9 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.deel8 = New System.Windows.Forms.Label()
        Me.deler8 = New System.Windows.Forms.Label()
        Me.deeltal8 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.rest7b = New System.Windows.Forms.Label()
        Me.quot7 = New System.Windows.Forms.Label()
        Me.rest7a = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.rest6b = New System.Windows.Forms.Label()
        Me.quot6 = New System.Windows.Forms.Label()
        Me.rest6a = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.rest5b = New System.Windows.Forms.Label()
        Me.quot5 = New System.Windows.Forms.Label()
        Me.rest5a = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.rest4b = New System.Windows.Forms.Label()
        Me.quot4 = New System.Windows.Forms.Label()
        Me.rest4a = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.rest3b = New System.Windows.Forms.Label()
        Me.quot3 = New System.Windows.Forms.Label()
        Me.rest3a = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.rest2b = New System.Windows.Forms.Label()
        Me.quot2 = New System.Windows.Forms.Label()
        Me.rest2a = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.deel7 = New System.Windows.Forms.Label()
        Me.deler7 = New System.Windows.Forms.Label()
        Me.deeltal7 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.deel6 = New System.Windows.Forms.Label()
        Me.deler6 = New System.Windows.Forms.Label()
        Me.deeltal6 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.deel5 = New System.Windows.Forms.Label()
        Me.deler5 = New System.Windows.Forms.Label()
        Me.deeltal5 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.deel4 = New System.Windows.Forms.Label()
        Me.deler4 = New System.Windows.Forms.Label()
        Me.deeltal4 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.deel3 = New System.Windows.Forms.Label()
        Me.deler3 = New System.Windows.Forms.Label()
        Me.deeltal3 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.deel2 = New System.Windows.Forms.Label()
        Me.deler2 = New System.Windows.Forms.Label()
        Me.deeltal2 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.deel20 = New System.Windows.Forms.Label()
        Me.deler20 = New System.Windows.Forms.Label()
        Me.deeltal20 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.rest1b = New System.Windows.Forms.Label()
        Me.quot01 = New System.Windows.Forms.Label()
        Me.rest1a = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.deel = New System.Windows.Forms.Label()
        Me.deler1 = New System.Windows.Forms.Label()
        Me.deeltal1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.rest0x = New System.Windows.Forms.Label()
        Me.quot0x = New System.Windows.Forms.Label()
        Me.rest0y = New System.Windows.Forms.Label()
        Me.is16 = New System.Windows.Forms.Label()
        Me.is17 = New System.Windows.Forms.Label()
        Me.is18 = New System.Windows.Forms.Label()
        Me.is19 = New System.Windows.Forms.Label()
        Me.is20 = New System.Windows.Forms.Label()
        Me.is15 = New System.Windows.Forms.Label()
        Me.is14 = New System.Windows.Forms.Label()
        Me.is13 = New System.Windows.Forms.Label()
        Me.is12 = New System.Windows.Forms.Label()
        Me.is11 = New System.Windows.Forms.Label()
        Me.is8 = New System.Windows.Forms.Label()
        Me.is9 = New System.Windows.Forms.Label()
        Me.is10 = New System.Windows.Forms.Label()
        Me.is6 = New System.Windows.Forms.Label()
        Me.is7 = New System.Windows.Forms.Label()
        Me.is5 = New System.Windows.Forms.Label()
        Me.is4 = New System.Windows.Forms.Label()
        Me.is3 = New System.Windows.Forms.Label()
        Me.is2 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.deler0 = New System.Windows.Forms.Label()
        Me.deel0 = New System.Windows.Forms.Label()
        Me.deeltal0 = New System.Windows.Forms.Label()
        Me.picG1 = New System.Windows.Forms.PictureBox()
        Me.picG2 = New System.Windows.Forms.PictureBox()
        Me.raad3a = New System.Windows.Forms.Label()
        Me.raad2a = New System.Windows.Forms.Label()
        Me.raad1a = New System.Windows.Forms.Label()
        Me.raad0a = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.vb0a = New System.Windows.Forms.Label()
        Me.vb2a = New System.Windows.Forms.Label()
        Me.vb3a = New System.Windows.Forms.Label()
        Me.vb1a = New System.Windows.Forms.Label()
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
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.g1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.hulp.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.picG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(588, 22)
        Me.mn1.Text = "1. Oefeningen zoals 32 : 5 associëren met het meest nabije deeltafelquotiënt, do" & _
            "us 30 : 5."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(588, 22)
        Me.mn2.Text = "2. Oefeningen zoals 32 : 5  oplossen met tussenstappen."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(588, 22)
        Me.mn3.Text = "3. Oefeningen zoals 32 : 5  in reeksen oplossen zonder tussenstappen."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(588, 22)
        Me.mn4.Text = "4. Oefeningen zoals 32 : 5  associëren met  oefeningen zoals  5 x 6 + 2."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(588, 22)
        Me.mn5.Text = "5. Oefeningen zoals 5 x 6 + 2 associëren met  oefeningen zoals  32 : 5."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(588, 22)
        Me.mnStop.Text = "    Stoppen"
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
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(890, 50)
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
        Me.raad2.Size = New System.Drawing.Size(890, 50)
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
        Me.raad1.Size = New System.Drawing.Size(890, 50)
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
        Me.raad0.Size = New System.Drawing.Size(890, 50)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btStop
        '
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
        Me.goedx.Location = New System.Drawing.Point(905, 640)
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
        Me.foutx.Location = New System.Drawing.Point(935, 640)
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
        'Timer1500
        '
        Me.Timer1500.Interval = 1500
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
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.Klikdeel)
        Me.Klik.Controls.Add(Me.Klikmaal)
        Me.Klik.Controls.Add(Me.Klikmin)
        Me.Klik.Controls.Add(Me.Klikplus)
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
        Me.Klik.Location = New System.Drawing.Point(919, 124)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(54, 499)
        Me.Klik.TabIndex = 4322
        '
        'KlikX
        '
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(50, 495)
        Me.KlikX.TabIndex = 2761
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        '
        'Klikdeel
        '
        Me.Klikdeel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klikdeel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klikdeel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klikdeel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klikdeel.ForeColor = System.Drawing.Color.White
        Me.Klikdeel.Location = New System.Drawing.Point(2, 464)
        Me.Klikdeel.Name = "Klikdeel"
        Me.Klikdeel.Size = New System.Drawing.Size(50, 33)
        Me.Klikdeel.TabIndex = 2760
        Me.Klikdeel.Text = ":"
        Me.Klikdeel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klikmaal
        '
        Me.Klikmaal.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klikmaal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klikmaal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klikmaal.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klikmaal.ForeColor = System.Drawing.Color.White
        Me.Klikmaal.Location = New System.Drawing.Point(2, 431)
        Me.Klikmaal.Name = "Klikmaal"
        Me.Klikmaal.Size = New System.Drawing.Size(50, 33)
        Me.Klikmaal.TabIndex = 2759
        Me.Klikmaal.Text = "x"
        Me.Klikmaal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klikmin
        '
        Me.Klikmin.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klikmin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klikmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klikmin.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klikmin.ForeColor = System.Drawing.Color.White
        Me.Klikmin.Location = New System.Drawing.Point(2, 398)
        Me.Klikmin.Name = "Klikmin"
        Me.Klikmin.Size = New System.Drawing.Size(50, 33)
        Me.Klikmin.TabIndex = 2758
        Me.Klikmin.Text = "-"
        Me.Klikmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klikplus
        '
        Me.Klikplus.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klikplus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klikplus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klikplus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klikplus.ForeColor = System.Drawing.Color.White
        Me.Klikplus.Location = New System.Drawing.Point(2, 365)
        Me.Klikplus.Name = "Klikplus"
        Me.Klikplus.Size = New System.Drawing.Size(50, 33)
        Me.Klikplus.TabIndex = 2757
        Me.Klikplus.Text = "+"
        Me.Klikplus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Klik0.Size = New System.Drawing.Size(50, 33)
        Me.Klik0.TabIndex = 2756
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik10
        '
        Me.Klik10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik10.ForeColor = System.Drawing.Color.White
        Me.Klik10.Location = New System.Drawing.Point(2, 332)
        Me.Klik10.Name = "Klik10"
        Me.Klik10.Size = New System.Drawing.Size(50, 33)
        Me.Klik10.TabIndex = 2755
        Me.Klik10.Text = "10"
        Me.Klik10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 299)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(50, 33)
        Me.Klik9.TabIndex = 2754
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 266)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(50, 33)
        Me.Klik8.TabIndex = 2753
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 233)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(50, 33)
        Me.Klik7.TabIndex = 2752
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
        Me.Klik6.Location = New System.Drawing.Point(2, 200)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(50, 33)
        Me.Klik6.TabIndex = 2751
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5
        '
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 167)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(50, 33)
        Me.Klik5.TabIndex = 2750
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4
        '
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 134)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(50, 33)
        Me.Klik4.TabIndex = 2749
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3
        '
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 101)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(50, 33)
        Me.Klik3.TabIndex = 2748
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 68)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(50, 33)
        Me.Klik2.TabIndex = 2747
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1
        '
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(2, 35)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(50, 33)
        Me.Klik1.TabIndex = 2746
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbKlik
        '
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(904, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(80, 80)
        Me.lbKlik.TabIndex = 4323
        Me.lbKlik.Text = "Klik op het juiste."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel1a)
        Me.Panel2.Controls.Add(Me.lb16)
        Me.Panel2.Controls.Add(Me.info)
        Me.Panel2.Controls.Add(Me.lb7)
        Me.Panel2.Controls.Add(Me.lb14)
        Me.Panel2.Controls.Add(Me.lb6)
        Me.Panel2.Controls.Add(Me.lb8)
        Me.Panel2.Controls.Add(Me.lb9)
        Me.Panel2.Controls.Add(Me.lb15)
        Me.Panel2.Controls.Add(Me.lb2)
        Me.Panel2.Controls.Add(Me.lb10)
        Me.Panel2.Controls.Add(Me.lb11)
        Me.Panel2.Controls.Add(Me.lb3)
        Me.Panel2.Controls.Add(Me.lb4)
        Me.Panel2.Controls.Add(Me.lb5)
        Me.Panel2.Controls.Add(Me.lb12)
        Me.Panel2.Controls.Add(Me.lb13)
        Me.Panel2.Controls.Add(Me.lb1)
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
        Me.Panel2.Size = New System.Drawing.Size(980, 530)
        Me.Panel2.TabIndex = 4328
        Me.Panel2.Visible = False
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.Controls.Add(Me.f1)
        Me.Panel1a.Controls.Add(Me.g3)
        Me.Panel1a.Controls.Add(Me.g2)
        Me.Panel1a.Controls.Add(Me.g1)
        Me.Panel1a.Location = New System.Drawing.Point(526, 3)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(132, 524)
        Me.Panel1a.TabIndex = 2363
        '
        'f1
        '
        Me.f1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.f1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f1.Image = CType(resources.GetObject("f1.Image"), System.Drawing.Image)
        Me.f1.Location = New System.Drawing.Point(45, 235)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(38, 38)
        Me.f1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.f1.TabIndex = 2386
        Me.f1.TabStop = False
        Me.f1.Visible = False
        '
        'g3
        '
        Me.g3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g3.Image = CType(resources.GetObject("g3.Image"), System.Drawing.Image)
        Me.g3.Location = New System.Drawing.Point(32, 222)
        Me.g3.Name = "g3"
        Me.g3.Size = New System.Drawing.Size(64, 64)
        Me.g3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.g3.TabIndex = 2384
        Me.g3.TabStop = False
        Me.g3.Visible = False
        '
        'g2
        '
        Me.g2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g2.Image = CType(resources.GetObject("g2.Image"), System.Drawing.Image)
        Me.g2.Location = New System.Drawing.Point(32, 115)
        Me.g2.Name = "g2"
        Me.g2.Size = New System.Drawing.Size(64, 64)
        Me.g2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.g2.TabIndex = 2383
        Me.g2.TabStop = False
        Me.g2.Visible = False
        '
        'g1
        '
        Me.g1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g1.Image = CType(resources.GetObject("g1.Image"), System.Drawing.Image)
        Me.g1.Location = New System.Drawing.Point(32, 334)
        Me.g1.Name = "g1"
        Me.g1.Size = New System.Drawing.Size(64, 64)
        Me.g1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.g1.TabIndex = 2382
        Me.g1.TabStop = False
        Me.g1.Visible = False
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
