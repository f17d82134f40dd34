Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_zb))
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
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.btOef = New System.Windows.Forms.Button()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.Klik9 = New System.Windows.Forms.Label()
        Me.Klik8 = New System.Windows.Forms.Label()
        Me.Klik7 = New System.Windows.Forms.Label()
        Me.Klik6 = New System.Windows.Forms.Label()
        Me.Klik5 = New System.Windows.Forms.Label()
        Me.Klik4 = New System.Windows.Forms.Label()
        Me.Klik3 = New System.Windows.Forms.Label()
        Me.Klik2 = New System.Windows.Forms.Label()
        Me.Klik1 = New System.Windows.Forms.Label()
        Me.Klik0 = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel03 = New System.Windows.Forms.Panel()
        Me.oefx = New System.Windows.Forms.Label()
        Me.oef0 = New System.Windows.Forms.Label()
        Me.v40 = New System.Windows.Forms.Label()
        Me.v39 = New System.Windows.Forms.Label()
        Me.v38 = New System.Windows.Forms.Label()
        Me.v37 = New System.Windows.Forms.Label()
        Me.v36 = New System.Windows.Forms.Label()
        Me.v35 = New System.Windows.Forms.Label()
        Me.v34 = New System.Windows.Forms.Label()
        Me.v33 = New System.Windows.Forms.Label()
        Me.v32 = New System.Windows.Forms.Label()
        Me.v31 = New System.Windows.Forms.Label()
        Me.v30 = New System.Windows.Forms.Label()
        Me.v29 = New System.Windows.Forms.Label()
        Me.v28 = New System.Windows.Forms.Label()
        Me.v27 = New System.Windows.Forms.Label()
        Me.v26 = New System.Windows.Forms.Label()
        Me.v25 = New System.Windows.Forms.Label()
        Me.v24 = New System.Windows.Forms.Label()
        Me.v23 = New System.Windows.Forms.Label()
        Me.v22 = New System.Windows.Forms.Label()
        Me.v21 = New System.Windows.Forms.Label()
        Me.v20 = New System.Windows.Forms.Label()
        Me.v19 = New System.Windows.Forms.Label()
        Me.v18 = New System.Windows.Forms.Label()
        Me.v17 = New System.Windows.Forms.Label()
        Me.info1a = New System.Windows.Forms.Label()
        Me.v16 = New System.Windows.Forms.Label()
        Me.v15 = New System.Windows.Forms.Label()
        Me.v14 = New System.Windows.Forms.Label()
        Me.v13 = New System.Windows.Forms.Label()
        Me.v12 = New System.Windows.Forms.Label()
        Me.v11 = New System.Windows.Forms.Label()
        Me.v10 = New System.Windows.Forms.Label()
        Me.v9 = New System.Windows.Forms.Label()
        Me.v8 = New System.Windows.Forms.Label()
        Me.v7 = New System.Windows.Forms.Label()
        Me.v6 = New System.Windows.Forms.Label()
        Me.v5 = New System.Windows.Forms.Label()
        Me.v4 = New System.Windows.Forms.Label()
        Me.v3 = New System.Windows.Forms.Label()
        Me.v2 = New System.Windows.Forms.Label()
        Me.v1 = New System.Windows.Forms.Label()
        Me.oef40 = New System.Windows.Forms.Label()
        Me.oef39 = New System.Windows.Forms.Label()
        Me.oef38 = New System.Windows.Forms.Label()
        Me.oef37 = New System.Windows.Forms.Label()
        Me.oef36 = New System.Windows.Forms.Label()
        Me.oef35 = New System.Windows.Forms.Label()
        Me.oef34 = New System.Windows.Forms.Label()
        Me.oef33 = New System.Windows.Forms.Label()
        Me.oef32 = New System.Windows.Forms.Label()
        Me.oef31 = New System.Windows.Forms.Label()
        Me.oef30 = New System.Windows.Forms.Label()
        Me.oef29 = New System.Windows.Forms.Label()
        Me.oef28 = New System.Windows.Forms.Label()
        Me.oef27 = New System.Windows.Forms.Label()
        Me.oef26 = New System.Windows.Forms.Label()
        Me.oef25 = New System.Windows.Forms.Label()
        Me.oef24 = New System.Windows.Forms.Label()
        Me.oef23 = New System.Windows.Forms.Label()
        Me.oef22 = New System.Windows.Forms.Label()
        Me.oef21 = New System.Windows.Forms.Label()
        Me.oef11 = New System.Windows.Forms.Label()
        Me.oef12 = New System.Windows.Forms.Label()
        Me.oef13 = New System.Windows.Forms.Label()
        Me.oef14 = New System.Windows.Forms.Label()
        Me.oef15 = New System.Windows.Forms.Label()
        Me.oef20 = New System.Windows.Forms.Label()
        Me.oef19 = New System.Windows.Forms.Label()
        Me.oef18 = New System.Windows.Forms.Label()
        Me.oef17 = New System.Windows.Forms.Label()
        Me.oef16 = New System.Windows.Forms.Label()
        Me.oef10 = New System.Windows.Forms.Label()
        Me.oef9 = New System.Windows.Forms.Label()
        Me.oef8 = New System.Windows.Forms.Label()
        Me.oef7 = New System.Windows.Forms.Label()
        Me.oef6 = New System.Windows.Forms.Label()
        Me.oef5 = New System.Windows.Forms.Label()
        Me.oef4 = New System.Windows.Forms.Label()
        Me.oef3 = New System.Windows.Forms.Label()
        Me.oef2 = New System.Windows.Forms.Label()
        Me.oef1 = New System.Windows.Forms.Label()
        Me.fout1c = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.hulp4 = New System.Windows.Forms.Label()
        Me.hulp3 = New System.Windows.Forms.Label()
        Me.hulp2 = New System.Windows.Forms.Label()
        Me.hulp1 = New System.Windows.Forms.Label()
        Me.goed1c = New System.Windows.Forms.PictureBox()
        Me.goed2c = New System.Windows.Forms.PictureBox()
        Me.goed3c = New System.Windows.Forms.PictureBox()
        Me.Panel3a = New System.Windows.Forms.Panel()
        Me.Panel3b1 = New System.Windows.Forms.Panel()
        Me.verschil2c = New System.Windows.Forms.Label()
        Me.verschil1c = New System.Windows.Forms.Label()
        Me.Panel3a1 = New System.Windows.Forms.Panel()
        Me.is1b = New System.Windows.Forms.Label()
        Me.aftrekker1b = New System.Windows.Forms.Label()
        Me.aftrektal1b = New System.Windows.Forms.Label()
        Me.verschil1b = New System.Windows.Forms.Label()
        Me.min1b = New System.Windows.Forms.Label()
        Me.Panel3a2 = New System.Windows.Forms.Panel()
        Me.verschilT2b = New System.Windows.Forms.Label()
        Me.aftrekkerT2b = New System.Windows.Forms.Label()
        Me.aftrekkerE2b = New System.Windows.Forms.Label()
        Me.verschilE2b = New System.Windows.Forms.Label()
        Me.aftrektalT2b = New System.Windows.Forms.Label()
        Me.is2b = New System.Windows.Forms.Label()
        Me.aftrektalE2b = New System.Windows.Forms.Label()
        Me.min2b = New System.Windows.Forms.Label()
        Me.raad4a = New System.Windows.Forms.Label()
        Me.raad3a = New System.Windows.Forms.Label()
        Me.raad2a = New System.Windows.Forms.Label()
        Me.raad1a = New System.Windows.Forms.Label()
        Me.info1 = New System.Windows.Forms.Label()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.raam4 = New System.Windows.Forms.Label()
        Me.raam2 = New System.Windows.Forms.Label()
        Me.raam3 = New System.Windows.Forms.Label()
        Me.raam1 = New System.Windows.Forms.Label()
        Me.min1 = New System.Windows.Forms.Label()
        Me.goed1x = New System.Windows.Forms.PictureBox()
        Me.panel1a1 = New System.Windows.Forms.Panel()
        Me.Rood9 = New System.Windows.Forms.Label()
        Me.Rood8 = New System.Windows.Forms.Label()
        Me.Rood7 = New System.Windows.Forms.Label()
        Me.Rood6 = New System.Windows.Forms.Label()
        Me.Rood5 = New System.Windows.Forms.Label()
        Me.Rood4 = New System.Windows.Forms.Label()
        Me.Rood3 = New System.Windows.Forms.Label()
        Me.Rood2 = New System.Windows.Forms.Label()
        Me.Rood1 = New System.Windows.Forms.Label()
        Me.Rood10 = New System.Windows.Forms.Label()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.Geel10 = New System.Windows.Forms.Label()
        Me.Geel9 = New System.Windows.Forms.Label()
        Me.Geel8 = New System.Windows.Forms.Label()
        Me.Geel7 = New System.Windows.Forms.Label()
        Me.Geel6 = New System.Windows.Forms.Label()
        Me.Geel5 = New System.Windows.Forms.Label()
        Me.Geel4 = New System.Windows.Forms.Label()
        Me.Geel3 = New System.Windows.Forms.Label()
        Me.Geel2 = New System.Windows.Forms.Label()
        Me.Geel1 = New System.Windows.Forms.Label()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.goed3a = New System.Windows.Forms.PictureBox()
        Me.stok2 = New System.Windows.Forms.Label()
        Me.stok1 = New System.Windows.Forms.Label()
        Me.Panel1b2 = New System.Windows.Forms.Panel()
        Me.paars1 = New System.Windows.Forms.Label()
        Me.paars10 = New System.Windows.Forms.Label()
        Me.paars9 = New System.Windows.Forms.Label()
        Me.paars8 = New System.Windows.Forms.Label()
        Me.paars7 = New System.Windows.Forms.Label()
        Me.paars6 = New System.Windows.Forms.Label()
        Me.paars5 = New System.Windows.Forms.Label()
        Me.paars4 = New System.Windows.Forms.Label()
        Me.paars3 = New System.Windows.Forms.Label()
        Me.paars2 = New System.Windows.Forms.Label()
        Me.Panel1b1 = New System.Windows.Forms.Panel()
        Me.blauw1 = New System.Windows.Forms.Label()
        Me.blauw10 = New System.Windows.Forms.Label()
        Me.blauw9 = New System.Windows.Forms.Label()
        Me.blauw8 = New System.Windows.Forms.Label()
        Me.blauw7 = New System.Windows.Forms.Label()
        Me.blauw6 = New System.Windows.Forms.Label()
        Me.blauw5 = New System.Windows.Forms.Label()
        Me.blauw4 = New System.Windows.Forms.Label()
        Me.blauw3 = New System.Windows.Forms.Label()
        Me.blauw2 = New System.Windows.Forms.Label()
        Me.Panel1d = New System.Windows.Forms.Panel()
        Me.verschil = New System.Windows.Forms.Label()
        Me.aftrekker = New System.Windows.Forms.Label()
        Me.E2 = New System.Windows.Forms.Label()
        Me.aftrektal = New System.Windows.Forms.Label()
        Me.min3 = New System.Windows.Forms.Label()
        Me.is2 = New System.Windows.Forms.Label()
        Me.panel1c = New System.Windows.Forms.Panel()
        Me.min4 = New System.Windows.Forms.Label()
        Me.Panel1c1 = New System.Windows.Forms.Panel()
        Me.AE = New System.Windows.Forms.Label()
        Me.AT = New System.Windows.Forms.Label()
        Me.panel2c3 = New System.Windows.Forms.Panel()
        Me.verschil0 = New System.Windows.Forms.Label()
        Me.raam7 = New System.Windows.Forms.Label()
        Me.raam5 = New System.Windows.Forms.Label()
        Me.raam8 = New System.Windows.Forms.Label()
        Me.raam6 = New System.Windows.Forms.Label()
        Me.stok6 = New System.Windows.Forms.Label()
        Me.stok4 = New System.Windows.Forms.Label()
        Me.stok5 = New System.Windows.Forms.Label()
        Me.stok3 = New System.Windows.Forms.Label()
        Me.E1 = New System.Windows.Forms.Label()
        Me.panel2c4 = New System.Windows.Forms.Panel()
        Me.tienE = New System.Windows.Forms.Label()
        Me.tienT = New System.Windows.Forms.Label()
        Me.panel2c2 = New System.Windows.Forms.Panel()
        Me.afE = New System.Windows.Forms.Label()
        Me.afT = New System.Windows.Forms.Label()
        Me.af = New System.Windows.Forms.Label()
        Me.min2 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.Panel1c2 = New System.Windows.Forms.Panel()
        Me.verschilE = New System.Windows.Forms.Label()
        Me.verschilT = New System.Windows.Forms.Label()
        Me.Panel02 = New System.Windows.Forms.Panel()
        Me.Panel2a2 = New System.Windows.Forms.Panel()
        Me.splits2a2 = New System.Windows.Forms.Label()
        Me.en = New System.Windows.Forms.Label()
        Me.splits2a1 = New System.Windows.Forms.Label()
        Me.is1ax = New System.Windows.Forms.Label()
        Me.is4a = New System.Windows.Forms.Label()
        Me.is3a = New System.Windows.Forms.Label()
        Me.is2a = New System.Windows.Forms.Label()
        Me.is1a = New System.Windows.Forms.Label()
        Me.oef = New System.Windows.Forms.Label()
        Me.spl24 = New System.Windows.Forms.PictureBox()
        Me.spl72 = New System.Windows.Forms.PictureBox()
        Me.spl32 = New System.Windows.Forms.PictureBox()
        Me.spl43 = New System.Windows.Forms.PictureBox()
        Me.spl53 = New System.Windows.Forms.PictureBox()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.goed3b = New System.Windows.Forms.PictureBox()
        Me.Panel2a7 = New System.Windows.Forms.Panel()
        Me.aftrekkerE2a = New System.Windows.Forms.Label()
        Me.aftrekkerT2a = New System.Windows.Forms.Label()
        Me.aftrekker2b1 = New System.Windows.Forms.Label()
        Me.aftrektal4a = New System.Windows.Forms.Label()
        Me.min4a = New System.Windows.Forms.Label()
        Me.Panel2a6 = New System.Windows.Forms.Panel()
        Me.verschilE2a = New System.Windows.Forms.Label()
        Me.verschilT2a = New System.Windows.Forms.Label()
        Me.verschil2b2 = New System.Windows.Forms.Label()
        Me.Panel2a1 = New System.Windows.Forms.Panel()
        Me.splits0a = New System.Windows.Forms.Label()
        Me.Panel2a4 = New System.Windows.Forms.Panel()
        Me.verschil2a1 = New System.Windows.Forms.Label()
        Me.Panel2b2 = New System.Windows.Forms.Panel()
        Me.verschil2b1 = New System.Windows.Forms.Label()
        Me.Panel2a5 = New System.Windows.Forms.Panel()
        Me.aftrektal3a = New System.Windows.Forms.Label()
        Me.min3a = New System.Windows.Forms.Label()
        Me.aftrekker3a = New System.Windows.Forms.Label()
        Me.stap2 = New System.Windows.Forms.Label()
        Me.stap1 = New System.Windows.Forms.Label()
        Me.stap4 = New System.Windows.Forms.Label()
        Me.stap3 = New System.Windows.Forms.Label()
        Me.Panel2a8 = New System.Windows.Forms.Panel()
        Me.verschil2a3 = New System.Windows.Forms.Label()
        Me.verschil2a2 = New System.Windows.Forms.Label()
        Me.verschilE2b1 = New System.Windows.Forms.Label()
        Me.verschilT2b1 = New System.Windows.Forms.Label()
        Me.Panel2a3 = New System.Windows.Forms.Panel()
        Me.aftrektal2a = New System.Windows.Forms.Label()
        Me.min2a = New System.Windows.Forms.Label()
        Me.aftrekker2a = New System.Windows.Forms.Label()
        Me.Panel2b1 = New System.Windows.Forms.Panel()
        Me.aftrektal2b1 = New System.Windows.Forms.Label()
        Me.min1a = New System.Windows.Forms.Label()
        Me.aftrekker2b = New System.Windows.Forms.Label()
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.raad0b = New System.Windows.Forms.Label()
        Me.info2a = New System.Windows.Forms.Label()
        Me.lbTijd2 = New System.Windows.Forms.Label()
        Me.lbTijd1 = New System.Windows.Forms.Label()
        Me.lbSec = New System.Windows.Forms.Label()
        Me.tChrono = New System.Windows.Forms.Timer(Me.components)
        Me.btHier1 = New System.Windows.Forms.Button()
        Me.btHier2 = New System.Windows.Forms.Button()
        Me.Streep2 = New System.Windows.Forms.Label()
        Me.Streep1 = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.btHier = New System.Windows.Forms.Button()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.lbTel5 = New System.Windows.Forms.Label()
        Me.lbTel = New System.Windows.Forms.Label()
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
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Titel = New System.Windows.Forms.Label()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.evaluatiepanel1a = New System.Windows.Forms.Panel()
        Me.Ev3 = New System.Windows.Forms.Label()
        Me.Ev2 = New System.Windows.Forms.Label()
        Me.Ev1 = New System.Windows.Forms.Label()
        Me.Ev6 = New System.Windows.Forms.Label()
        Me.Ev5 = New System.Windows.Forms.Label()
        Me.Ev4 = New System.Windows.Forms.Label()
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
        Me.Timer1600 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel03.SuspendLayout()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a.SuspendLayout()
        Me.Panel3b1.SuspendLayout()
        Me.Panel3a1.SuspendLayout()
        Me.Panel3a2.SuspendLayout()
        Me.Panel01.SuspendLayout()
        CType(Me.goed1x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel1a1.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1b2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1d.SuspendLayout()
        Me.panel1c.SuspendLayout()
        Me.Panel1c1.SuspendLayout()
        Me.panel2c3.SuspendLayout()
        Me.panel2c4.SuspendLayout()
        Me.panel2c2.SuspendLayout()
        Me.Panel1c2.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        CType(Me.spl24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a7.SuspendLayout()
        Me.Panel2a6.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel2b2.SuspendLayout()
        Me.Panel2a5.SuspendLayout()
        Me.Panel2a8.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2b1.SuspendLayout()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.evaluatiepanel.SuspendLayout()
        Me.evaluatiepanel1a.SuspendLayout()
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
        Me.mn1.Size = New System.Drawing.Size(683, 22)
        Me.mn1.Text = "1.  Aftrekkingen zoals  18 - 3   met getalbeelden."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(683, 22)
        Me.mn2.Text = "2.  Aftrekkingen zoals  18 - 13   met getalbeelden."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(683, 22)
        Me.mn3.Text = "3.  Aftrekkingen zoals  18 - 3 = 15   en  18 - 15 = 3  met getalbeelden : aftrekk" & _
            "er en verschil omwisselen."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(683, 22)
        Me.mn4.Text = "4.  Aftrekkingen zoals 18 - 3  met splitskaarten."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(683, 22)
        Me.mn5.Text = "5.  Aftrekkingen zoals 18 - 13  zonder splitskaarten."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(683, 22)
        Me.mn6.Text = "6.  Aftrekken tot 20 zonder brug met reeks van 40 oefeningen met tussenstappen."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(683, 22)
        Me.mn7.Text = "7.  Aftrekken tot 20 zonder brug met reeks van 40 oefeningen met tijdopname."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(683, 22)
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
        Me.goedx.Location = New System.Drawing.Point(899, 644)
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
        Me.foutx.Location = New System.Drawing.Point(929, 644)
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
        'Timer1000
        '
        Me.Timer1000.Interval = 1000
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
        Me.webstek.Text = "Piet Peeters"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(870, 623)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(120, 52)
        Me.btOef.TabIndex = 4329
        Me.btOef.Text = "Volgende oefening"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.Klik9)
        Me.Klik.Controls.Add(Me.Klik8)
        Me.Klik.Controls.Add(Me.Klik7)
        Me.Klik.Controls.Add(Me.Klik6)
        Me.Klik.Controls.Add(Me.Klik5)
        Me.Klik.Controls.Add(Me.Klik4)
        Me.Klik.Controls.Add(Me.Klik3)
        Me.Klik.Controls.Add(Me.Klik2)
        Me.Klik.Controls.Add(Me.Klik1)
        Me.Klik.Controls.Add(Me.Klik0)
        Me.Klik.Cursor = System.Windows.Forms.Cursors.No
        Me.Klik.Location = New System.Drawing.Point(914, 119)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 494)
        Me.Klik.TabIndex = 4343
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
        Me.KlikX.Size = New System.Drawing.Size(61, 490)
        Me.KlikX.TabIndex = 4370
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 394)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 49)
        Me.Klik9.TabIndex = 914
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
        Me.Klik8.Location = New System.Drawing.Point(2, 345)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 49)
        Me.Klik8.TabIndex = 913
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
        Me.Klik7.Location = New System.Drawing.Point(2, 296)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 49)
        Me.Klik7.TabIndex = 912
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
        Me.Klik6.Location = New System.Drawing.Point(2, 247)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 49)
        Me.Klik6.TabIndex = 911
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
        Me.Klik5.Location = New System.Drawing.Point(2, 198)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 49)
        Me.Klik5.TabIndex = 910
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
        Me.Klik4.Location = New System.Drawing.Point(2, 149)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 49)
        Me.Klik4.TabIndex = 909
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
        Me.Klik3.Location = New System.Drawing.Point(2, 100)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 49)
        Me.Klik3.TabIndex = 908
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
        Me.Klik2.Location = New System.Drawing.Point(2, 51)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 49)
        Me.Klik2.TabIndex = 907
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
        Me.Klik1.Location = New System.Drawing.Point(2, 2)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 49)
        Me.Klik1.TabIndex = 906
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0
        '
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 443)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 49)
        Me.Klik0.TabIndex = 905
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbKlik
        '
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(901, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(87, 80)
        Me.lbKlik.TabIndex = 4342
        Me.lbKlik.Text = "Klik op het juiste cijfer."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.Panel03)
        Me.Panel0.Controls.Add(Me.Panel01)
        Me.Panel0.Controls.Add(Me.Panel02)
        Me.Panel0.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel0.Location = New System.Drawing.Point(13, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(886, 594)
        Me.Panel0.TabIndex = 4348
        Me.Panel0.Visible = False
        '
        'Panel03
        '
        Me.Panel03.BackColor = System.Drawing.Color.Moccasin
        Me.Panel03.Controls.Add(Me.oefx)
        Me.Panel03.Controls.Add(Me.oef0)
        Me.Panel03.Controls.Add(Me.v40)
        Me.Panel03.Controls.Add(Me.v39)
        Me.Panel03.Controls.Add(Me.v38)
        Me.Panel03.Controls.Add(Me.v37)
        Me.Panel03.Controls.Add(Me.v36)
        Me.Panel03.Controls.Add(Me.v35)
        Me.Panel03.Controls.Add(Me.v34)
        Me.Panel03.Controls.Add(Me.v33)
        Me.Panel03.Controls.Add(Me.v32)
        Me.Panel03.Controls.Add(Me.v31)
        Me.Panel03.Controls.Add(Me.v30)
        Me.Panel03.Controls.Add(Me.v29)
        Me.Panel03.Controls.Add(Me.v28)
        Me.Panel03.Controls.Add(Me.v27)
        Me.Panel03.Controls.Add(Me.v26)
        Me.Panel03.Controls.Add(Me.v25)
        Me.Panel03.Controls.Add(Me.v24)
        Me.Panel03.Controls.Add(Me.v23)
        Me.Panel03.Controls.Add(Me.v22)
        Me.Panel03.Controls.Add(Me.v21)
        Me.Panel03.Controls.Add(Me.v20)
        Me.Panel03.Controls.Add(Me.v19)
        Me.Panel03.Controls.Add(Me.v18)
        Me.Panel03.Controls.Add(Me.v17)
        Me.Panel03.Controls.Add(Me.info1a)
        Me.Panel03.Controls.Add(Me.v16)
        Me.Panel03.Controls.Add(Me.v15)
        Me.Panel03.Controls.Add(Me.v14)
        Me.Panel03.Controls.Add(Me.v13)
        Me.Panel03.Controls.Add(Me.v12)
        Me.Panel03.Controls.Add(Me.v11)
        Me.Panel03.Controls.Add(Me.v10)
        Me.Panel03.Controls.Add(Me.v9)
        Me.Panel03.Controls.Add(Me.v8)
        Me.Panel03.Controls.Add(Me.v7)
        Me.Panel03.Controls.Add(Me.v6)
        Me.Panel03.Controls.Add(Me.v5)
        Me.Panel03.Controls.Add(Me.v4)
        Me.Panel03.Controls.Add(Me.v3)
        Me.Panel03.Controls.Add(Me.v2)
        Me.Panel03.Controls.Add(Me.v1)
        Me.Panel03.Controls.Add(Me.oef40)
        Me.Panel03.Controls.Add(Me.oef39)
        Me.Panel03.Controls.Add(Me.oef38)
        Me.Panel03.Controls.Add(Me.oef37)
        Me.Panel03.Controls.Add(Me.oef36)
        Me.Panel03.Controls.Add(Me.oef35)
        Me.Panel03.Controls.Add(Me.oef34)
        Me.Panel03.Controls.Add(Me.oef33)
        Me.Panel03.Controls.Add(Me.oef32)
        Me.Panel03.Controls.Add(Me.oef31)
        Me.Panel03.Controls.Add(Me.oef30)
        Me.Panel03.Controls.Add(Me.oef29)
        Me.Panel03.Controls.Add(Me.oef28)
        Me.Panel03.Controls.Add(Me.oef27)
        Me.Panel03.Controls.Add(Me.oef26)
        Me.Panel03.Controls.Add(Me.oef25)
        Me.Panel03.Controls.Add(Me.oef24)
        Me.Panel03.Controls.Add(Me.oef23)
        Me.Panel03.Controls.Add(Me.oef22)
        Me.Panel03.Controls.Add(Me.oef21)
        Me.Panel03.Controls.Add(Me.oef11)
        Me.Panel03.Controls.Add(Me.oef12)
        Me.Panel03.Controls.Add(Me.oef13)
        Me.Panel03.Controls.Add(Me.oef14)
        Me.Panel03.Controls.Add(Me.oef15)
        Me.Panel03.Controls.Add(Me.oef20)
        Me.Panel03.Controls.Add(Me.oef19)
        Me.Panel03.Controls.Add(Me.oef18)
        Me.Panel03.Controls.Add(Me.oef17)
        Me.Panel03.Controls.Add(Me.oef16)
        Me.Panel03.Controls.Add(Me.oef10)
        Me.Panel03.Controls.Add(Me.oef9)
        Me.Panel03.Controls.Add(Me.oef8)
        Me.Panel03.Controls.Add(Me.oef7)
        Me.Panel03.Controls.Add(Me.oef6)
        Me.Panel03.Controls.Add(Me.oef5)
        Me.Panel03.Controls.Add(Me.oef4)
        Me.Panel03.Controls.Add(Me.oef3)
        Me.Panel03.Controls.Add(Me.oef2)
        Me.Panel03.Controls.Add(Me.oef1)
        Me.Panel03.Controls.Add(Me.fout1c)
        Me.Panel03.Controls.Add(Me.Panel10)
        Me.Panel03.Controls.Add(Me.goed1c)
        Me.Panel03.Controls.Add(Me.goed2c)
        Me.Panel03.Controls.Add(Me.goed3c)
        Me.Panel03.Controls.Add(Me.Panel3a)
        Me.Panel03.Controls.Add(Me.raad4a)
        Me.Panel03.Controls.Add(Me.raad3a)
        Me.Panel03.Controls.Add(Me.raad2a)
        Me.Panel03.Controls.Add(Me.raad1a)
        Me.Panel03.Controls.Add(Me.info1)
        Me.Panel03.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03.Location = New System.Drawing.Point(-900, 3)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(880, 590)
        Me.Panel03.TabIndex = 4350
        Me.Panel03.Visible = False
        '
        'oefx
        '
        Me.oefx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oefx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oefx.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oefx.ForeColor = System.Drawing.Color.Red
        Me.oefx.Location = New System.Drawing.Point(718, 319)
        Me.oefx.Name = "oefx"
        Me.oefx.Size = New System.Drawing.Size(144, 40)
        Me.oefx.TabIndex = 4461
        Me.oefx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oefx.Visible = False
        '
        'oef0
        '
        Me.oef0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef0.ForeColor = System.Drawing.Color.Blue
        Me.oef0.Location = New System.Drawing.Point(718, 318)
        Me.oef0.Name = "oef0"
        Me.oef0.Size = New System.Drawing.Size(144, 40)
        Me.oef0.TabIndex = 4460
        Me.oef0.Text = "14 - 2"
        Me.oef0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v40
        '
        Me.v40.BackColor = System.Drawing.Color.LemonChiffon
        Me.v40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v40.ForeColor = System.Drawing.Color.Blue
        Me.v40.Location = New System.Drawing.Point(655, 430)
        Me.v40.Name = "v40"
        Me.v40.Size = New System.Drawing.Size(40, 30)
        Me.v40.TabIndex = 4459
        Me.v40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v39
        '
        Me.v39.BackColor = System.Drawing.Color.LemonChiffon
        Me.v39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v39.ForeColor = System.Drawing.Color.Blue
        Me.v39.Location = New System.Drawing.Point(655, 394)
        Me.v39.Name = "v39"
        Me.v39.Size = New System.Drawing.Size(40, 30)
        Me.v39.TabIndex = 4458
        Me.v39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v38
        '
        Me.v38.BackColor = System.Drawing.Color.LemonChiffon
        Me.v38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v38.ForeColor = System.Drawing.Color.Blue
        Me.v38.Location = New System.Drawing.Point(655, 358)
        Me.v38.Name = "v38"
        Me.v38.Size = New System.Drawing.Size(40, 30)
        Me.v38.TabIndex = 4457
        Me.v38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v37
        '
        Me.v37.BackColor = System.Drawing.Color.LemonChiffon
        Me.v37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v37.ForeColor = System.Drawing.Color.Blue
        Me.v37.Location = New System.Drawing.Point(655, 322)
        Me.v37.Name = "v37"
        Me.v37.Size = New System.Drawing.Size(40, 30)
        Me.v37.TabIndex = 4456
        Me.v37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v36
        '
        Me.v36.BackColor = System.Drawing.Color.LemonChiffon
        Me.v36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v36.ForeColor = System.Drawing.Color.Blue
        Me.v36.Location = New System.Drawing.Point(655, 286)
        Me.v36.Name = "v36"
        Me.v36.Size = New System.Drawing.Size(40, 30)
        Me.v36.TabIndex = 4455
        Me.v36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v35
        '
        Me.v35.BackColor = System.Drawing.Color.LemonChiffon
        Me.v35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v35.ForeColor = System.Drawing.Color.Blue
        Me.v35.Location = New System.Drawing.Point(655, 215)
        Me.v35.Name = "v35"
        Me.v35.Size = New System.Drawing.Size(40, 30)
        Me.v35.TabIndex = 4454
        Me.v35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v34
        '
        Me.v34.BackColor = System.Drawing.Color.LemonChiffon
        Me.v34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v34.ForeColor = System.Drawing.Color.Blue
        Me.v34.Location = New System.Drawing.Point(655, 179)
        Me.v34.Name = "v34"
        Me.v34.Size = New System.Drawing.Size(40, 30)
        Me.v34.TabIndex = 4453
        Me.v34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v33
        '
        Me.v33.BackColor = System.Drawing.Color.LemonChiffon
        Me.v33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v33.ForeColor = System.Drawing.Color.Blue
        Me.v33.Location = New System.Drawing.Point(655, 143)
        Me.v33.Name = "v33"
        Me.v33.Size = New System.Drawing.Size(40, 30)
        Me.v33.TabIndex = 4452
        Me.v33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v32
        '
        Me.v32.BackColor = System.Drawing.Color.LemonChiffon
        Me.v32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v32.ForeColor = System.Drawing.Color.Blue
        Me.v32.Location = New System.Drawing.Point(655, 105)
        Me.v32.Name = "v32"
        Me.v32.Size = New System.Drawing.Size(40, 30)
        Me.v32.TabIndex = 4451
        Me.v32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'v31
        '
        Me.v31.BackColor = System.Drawing.Color.LemonChiffon
        Me.v31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub


End Class
