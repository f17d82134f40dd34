Partial Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_20_mb))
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
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Titel = New System.Windows.Forms.Label()
        Me.Panel03 = New System.Windows.Forms.Panel()
        Me.Panel3c4 = New System.Windows.Forms.Panel()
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
        Me.Panel3c3 = New System.Windows.Forms.Panel()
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
        Me.Panel3c2 = New System.Windows.Forms.Panel()
        Me.v20 = New System.Windows.Forms.Label()
        Me.v19 = New System.Windows.Forms.Label()
        Me.v18 = New System.Windows.Forms.Label()
        Me.v17 = New System.Windows.Forms.Label()
        Me.v16 = New System.Windows.Forms.Label()
        Me.v15 = New System.Windows.Forms.Label()
        Me.v14 = New System.Windows.Forms.Label()
        Me.v13 = New System.Windows.Forms.Label()
        Me.v12 = New System.Windows.Forms.Label()
        Me.v11 = New System.Windows.Forms.Label()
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
        Me.Panel3c1 = New System.Windows.Forms.Panel()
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
        Me.info2a = New System.Windows.Forms.Label()
        Me.info1a = New System.Windows.Forms.Label()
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
        Me.verschil2d = New System.Windows.Forms.Label()
        Me.verschil1d = New System.Windows.Forms.Label()
        Me.Panel3a3 = New System.Windows.Forms.Panel()
        Me.verschil2c = New System.Windows.Forms.Label()
        Me.verschil1c = New System.Windows.Forms.Label()
        Me.Panel3b1 = New System.Windows.Forms.Panel()
        Me.verschil3d = New System.Windows.Forms.Label()
        Me.Panel3a1 = New System.Windows.Forms.Panel()
        Me.stap1b = New System.Windows.Forms.Label()
        Me.stap1a = New System.Windows.Forms.Label()
        Me.Panel3a2 = New System.Windows.Forms.Panel()
        Me.stap2b = New System.Windows.Forms.Label()
        Me.stap2a = New System.Windows.Forms.Label()
        Me.raad4a = New System.Windows.Forms.Label()
        Me.raad3a = New System.Windows.Forms.Label()
        Me.raad2a = New System.Windows.Forms.Label()
        Me.raad1a = New System.Windows.Forms.Label()
        Me.info1 = New System.Windows.Forms.Label()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.goed1x = New System.Windows.Forms.PictureBox()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.goed3a = New System.Windows.Forms.PictureBox()
        Me.Panel1d = New System.Windows.Forms.Panel()
        Me.is1d1 = New System.Windows.Forms.Label()
        Me.lijn2 = New System.Windows.Forms.Label()
        Me.Panel1c4 = New System.Windows.Forms.Panel()
        Me.een1d1 = New System.Windows.Forms.Label()
        Me.tien1d1 = New System.Windows.Forms.Label()
        Me.min1d2 = New System.Windows.Forms.Label()
        Me.verschil1d1 = New System.Windows.Forms.Label()
        Me.lijn5 = New System.Windows.Forms.Label()
        Me.lijn3 = New System.Windows.Forms.Label()
        Me.lijn4 = New System.Windows.Forms.Label()
        Me.lijn1 = New System.Windows.Forms.Label()
        Me.lijn7 = New System.Windows.Forms.Label()
        Me.splits1d3 = New System.Windows.Forms.Label()
        Me.lijn6 = New System.Windows.Forms.Label()
        Me.splits1d2 = New System.Windows.Forms.Label()
        Me.splits1d1 = New System.Windows.Forms.Label()
        Me.min1d1 = New System.Windows.Forms.Label()
        Me.aftrektal1d1 = New System.Windows.Forms.Label()
        Me.aftrekker1d1 = New System.Windows.Forms.Label()
        Me.stok5 = New System.Windows.Forms.Label()
        Me.stok3 = New System.Windows.Forms.Label()
        Me.stok1 = New System.Windows.Forms.Label()
        Me.stok7 = New System.Windows.Forms.Label()
        Me.stok2 = New System.Windows.Forms.Label()
        Me.plus1 = New System.Windows.Forms.Label()
        Me.min1 = New System.Windows.Forms.Label()
        Me.raam4 = New System.Windows.Forms.Label()
        Me.raam2 = New System.Windows.Forms.Label()
        Me.raam3 = New System.Windows.Forms.Label()
        Me.raam1 = New System.Windows.Forms.Label()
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
        Me.Panel1c = New System.Windows.Forms.Panel()
        Me.lijn0 = New System.Windows.Forms.Label()
        Me.plus4 = New System.Windows.Forms.Label()
        Me.min4 = New System.Windows.Forms.Label()
        Me.af10 = New System.Windows.Forms.Label()
        Me.stok6 = New System.Windows.Forms.Label()
        Me.stok4 = New System.Windows.Forms.Label()
        Me.splits = New System.Windows.Forms.Label()
        Me.tot10 = New System.Windows.Forms.Label()
        Me.plus3 = New System.Windows.Forms.Label()
        Me.min3 = New System.Windows.Forms.Label()
        Me.panel1c3 = New System.Windows.Forms.Panel()
        Me.tienE = New System.Windows.Forms.Label()
        Me.tienT = New System.Windows.Forms.Label()
        Me.panel1b = New System.Windows.Forms.Panel()
        Me.raam6 = New System.Windows.Forms.Label()
        Me.min2 = New System.Windows.Forms.Label()
        Me.plus2 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.verschil = New System.Windows.Forms.Label()
        Me.term1 = New System.Windows.Forms.Label()
        Me.aftrekker = New System.Windows.Forms.Label()
        Me.Panel1c1 = New System.Windows.Forms.Panel()
        Me.AE = New System.Windows.Forms.Label()
        Me.AT = New System.Windows.Forms.Label()
        Me.raam7 = New System.Windows.Forms.Label()
        Me.raam5 = New System.Windows.Forms.Label()
        Me.raam8 = New System.Windows.Forms.Label()
        Me.Panel1c2 = New System.Windows.Forms.Panel()
        Me.somE = New System.Windows.Forms.Label()
        Me.somT = New System.Windows.Forms.Label()
        Me.Panel02 = New System.Windows.Forms.Panel()
        Me.is3b = New System.Windows.Forms.Label()
        Me.is2b = New System.Windows.Forms.Label()
        Me.is1b = New System.Windows.Forms.Label()
        Me.oef = New System.Windows.Forms.Label()
        Me.dus = New System.Windows.Forms.Label()
        Me.stap2 = New System.Windows.Forms.Label()
        Me.stap1 = New System.Windows.Forms.Label()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.goed3b = New System.Windows.Forms.PictureBox()
        Me.Panel2a6 = New System.Windows.Forms.Panel()
        Me.verschil2b = New System.Windows.Forms.Label()
        Me.Panel2a4 = New System.Windows.Forms.Panel()
        Me.verschil1b = New System.Windows.Forms.Label()
        Me.Panel2a2 = New System.Windows.Forms.Panel()
        Me.tienE1b = New System.Windows.Forms.Label()
        Me.tienT1b = New System.Windows.Forms.Label()
        Me.Panel2a5 = New System.Windows.Forms.Panel()
        Me.min3b = New System.Windows.Forms.Label()
        Me.aftrektal2b = New System.Windows.Forms.Label()
        Me.aftrekker2b = New System.Windows.Forms.Label()
        Me.Panel2a3 = New System.Windows.Forms.Panel()
        Me.tienEx = New System.Windows.Forms.Label()
        Me.tienTx = New System.Windows.Forms.Label()
        Me.min2b = New System.Windows.Forms.Label()
        Me.af10b = New System.Windows.Forms.Label()
        Me.Panel2a1 = New System.Windows.Forms.Panel()
        Me.min1b = New System.Windows.Forms.Label()
        Me.tot10b = New System.Windows.Forms.Label()
        Me.aftrektal1b = New System.Windows.Forms.Label()
        Me.raad0b = New System.Windows.Forms.Label()
        Me.lbTijd2 = New System.Windows.Forms.Label()
        Me.lbTijd1 = New System.Windows.Forms.Label()
        Me.lbSec = New System.Windows.Forms.Label()
        Me.tChrono = New System.Windows.Forms.Timer(Me.components)
        Me.Streep2 = New System.Windows.Forms.Label()
        Me.Streep1 = New System.Windows.Forms.Label()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btHulp = New System.Windows.Forms.Button()
        Me.Streep6 = New System.Windows.Forms.Label()
        Me.Streep5 = New System.Windows.Forms.Label()
        Me.Streep3 = New System.Windows.Forms.Label()
        Me.Streep4 = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbRaad5 = New System.Windows.Forms.Label()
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
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.raadx = New System.Windows.Forms.Label()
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
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.tijd = New System.Windows.Forms.Label()
        Me.tempo = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Naam3 = New System.Windows.Forms.Label()
        Me.tbFam = New System.Windows.Forms.TextBox()
        Me.Naam5 = New System.Windows.Forms.Label()
        Me.Naam2 = New System.Windows.Forms.Label()
        Me.Panely = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.voldoende = New System.Windows.Forms.Label()
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel3c4.SuspendLayout()
        Me.Panel3c3.SuspendLayout()
        Me.Panel3c2.SuspendLayout()
        Me.Panel3c1.SuspendLayout()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a.SuspendLayout()
        Me.Panel3a3.SuspendLayout()
        Me.Panel3b1.SuspendLayout()
        Me.Panel3a1.SuspendLayout()
        Me.Panel3a2.SuspendLayout()
        Me.Panel01.SuspendLayout()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1d.SuspendLayout()
        Me.Panel1c4.SuspendLayout()
        Me.panel1a1.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1c.SuspendLayout()
        Me.panel1c3.SuspendLayout()
        Me.panel1b.SuspendLayout()
        Me.Panel1c1.SuspendLayout()
        Me.Panel1c2.SuspendLayout()
        Me.Panel02.SuspendLayout()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a6.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        Me.Panel2a5.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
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
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(559, 22)
        Me.mn1.Text = "1.  Aftrekken tot 20 met brug met getalbeelden."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(559, 22)
        Me.mn2.Text = "2.  Aftrekken tot 20 met brug met getalbeelden en optelling als proef."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(559, 22)
        Me.mn3.Text = "3.  Aftrekken tot 20 met brug met getalbeelden en aftrekker en verschil omwisselen"& _ 
            "."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(559, 22)
        Me.mn4.Text = "4.  Aftrekken tot 20 met brug met schema en getalbeelden bij klik om hulp."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(559, 22)
        Me.mn5.Text = "5.  Aftrekken tot 20 met brug met tussenstappen zonder getalbeelden."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(559, 22)
        Me.mn6.Text = "6.  Aftrekken tot 20 met brug met reeks van 40 oefeningen met tussenstappen."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(559, 22)
        Me.mn7.Text = "7.  Aftrekken tot 20 met brug met reeks van 40 oefeningen met tijdopname."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(559, 22)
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
        Me.goedx.Location = New System.Drawing.Point(924, 644)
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
        Me.foutx.Location = New System.Drawing.Point(954, 644)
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
        Me.btOef.Location = New System.Drawing.Point(870, 626)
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
        Me.Klik.Location = New System.Drawing.Point(918, 119)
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
        Me.KlikX.TabIndex = 4395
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
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.Titel)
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
        'Titel
        '
        Me.Titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Titel.Cursor = System.Windows.Forms.Cursors.No
        Me.Titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titel.ForeColor = System.Drawing.Color.White
        Me.Titel.Location = New System.Drawing.Point(297, 14)
        Me.Titel.Name = "Titel"
        Me.Titel.Size = New System.Drawing.Size(297, 45)
        Me.Titel.TabIndex = 5162
        Me.Titel.Text = "Ik doe eerst af tot 10."
        Me.Titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel03
        '
        Me.Panel03.BackColor = System.Drawing.Color.Moccasin
        Me.Panel03.Controls.Add(Me.Panel3c4)
        Me.Panel03.Controls.Add(Me.Panel3c3)
        Me.Panel03.Controls.Add(Me.Panel3c2)
        Me.Panel03.Controls.Add(Me.Panel3c1)
        Me.Panel03.Controls.Add(Me.info2a)
        Me.Panel03.Controls.Add(Me.info1a)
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
        Me.Panel03.Location = New System.Drawing.Point(3, 3)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(880, 590)
        Me.Panel03.TabIndex = 4388
        Me.Panel03.Visible = False
        '
        'Panel3c4
        '
        Me.Panel3c4.Controls.Add(Me.v40)
        Me.Panel3c4.Controls.Add(Me.v39)
        Me.Panel3c4.Controls.Add(Me.v38)
        Me.Panel3c4.Controls.Add(Me.v37)
        Me.Panel3c4.Controls.Add(Me.v36)
        Me.Panel3c4.Controls.Add(Me.v35)
        Me.Panel3c4.Controls.Add(Me.v34)
        Me.Panel3c4.Controls.Add(Me.v33)
        Me.Panel3c4.Controls.Add(Me.v32)
        Me.Panel3c4.Controls.Add(Me.v31)
        Me.Panel3c4.Controls.Add(Me.oef40)
        Me.Panel3c4.Controls.Add(Me.oef39)
        Me.Panel3c4.Controls.Add(Me.oef38)
        Me.Panel3c4.Controls.Add(Me.oef37)
        Me.Panel3c4.Controls.Add(Me.oef36)
        Me.Panel3c4.Controls.Add(Me.oef35)
        Me.Panel3c4.Controls.Add(Me.oef34)
        Me.Panel3c4.Controls.Add(Me.oef33)
        Me.Panel3c4.Controls.Add(Me.oef32)
        Me.Panel3c4.Controls.Add(Me.oef31)
        Me.Panel3c4.Location = New System.Drawing.Point(538, 66)
        Me.Panel3c4.Name = "Panel3c4"
        Me.Panel3c4.Size = New System.Drawing.Size(170, 385)
        Me.Panel3c4.TabIndex = 5156
        '
        'v40
        '
        Me.v40.BackColor = System.Drawing.Color.LemonChiffon
        Me.v40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v40.ForeColor = System.Drawing.Color.Blue
        Me.v40.Location = New System.Drawing.Point(124, 351)
        Me.v40.Name = "v40"
        Me.v40.Size = New System.Drawing.Size(40, 30)
        Me.v40.TabIndex = 4559
        Me.v40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v39
        '
        Me.v39.BackColor = System.Drawing.Color.LemonChiffon
        Me.v39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v39.ForeColor = System.Drawing.Color.Blue
        Me.v39.Location = New System.Drawing.Point(124, 316)
        Me.v39.Name = "v39"
        Me.v39.Size = New System.Drawing.Size(40, 30)
        Me.v39.TabIndex = 4558
        Me.v39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v38
        '
        Me.v38.BackColor = System.Drawing.Color.LemonChiffon
        Me.v38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v38.ForeColor = System.Drawing.Color.Blue
        Me.v38.Location = New System.Drawing.Point(124, 281)
        Me.v38.Name = "v38"
        Me.v38.Size = New System.Drawing.Size(40, 30)
        Me.v38.TabIndex = 4557
        Me.v38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v37
        '
        Me.v37.BackColor = System.Drawing.Color.LemonChiffon
        Me.v37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v37.ForeColor = System.Drawing.Color.Blue
        Me.v37.Location = New System.Drawing.Point(124, 246)
        Me.v37.Name = "v37"
        Me.v37.Size = New System.Drawing.Size(40, 30)
        Me.v37.TabIndex = 4556
        Me.v37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v36
        '
        Me.v36.BackColor = System.Drawing.Color.LemonChiffon
        Me.v36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v36.ForeColor = System.Drawing.Color.Blue
        Me.v36.Location = New System.Drawing.Point(124, 211)
        Me.v36.Name = "v36"
        Me.v36.Size = New System.Drawing.Size(40, 30)
        Me.v36.TabIndex = 4555
        Me.v36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v35
        '
        Me.v35.BackColor = System.Drawing.Color.LemonChiffon
        Me.v35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v35.ForeColor = System.Drawing.Color.Blue
        Me.v35.Location = New System.Drawing.Point(124, 144)
        Me.v35.Name = "v35"
        Me.v35.Size = New System.Drawing.Size(40, 30)
        Me.v35.TabIndex = 4554
        Me.v35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v34
        '
        Me.v34.BackColor = System.Drawing.Color.LemonChiffon
        Me.v34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v34.ForeColor = System.Drawing.Color.Blue
        Me.v34.Location = New System.Drawing.Point(124, 109)
        Me.v34.Name = "v34"
        Me.v34.Size = New System.Drawing.Size(40, 30)
        Me.v34.TabIndex = 4553
        Me.v34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v33
        '
        Me.v33.BackColor = System.Drawing.Color.LemonChiffon
        Me.v33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v33.ForeColor = System.Drawing.Color.Blue
        Me.v33.Location = New System.Drawing.Point(124, 74)
        Me.v33.Name = "v33"
        Me.v33.Size = New System.Drawing.Size(40, 30)
        Me.v33.TabIndex = 4552
        Me.v33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v32
        '
        Me.v32.BackColor = System.Drawing.Color.LemonChiffon
        Me.v32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v32.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v32.ForeColor = System.Drawing.Color.Blue
        Me.v32.Location = New System.Drawing.Point(124, 39)
        Me.v32.Name = "v32"
        Me.v32.Size = New System.Drawing.Size(40, 30)
        Me.v32.TabIndex = 4551
        Me.v32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v31
        '
        Me.v31.BackColor = System.Drawing.Color.LemonChiffon
        Me.v31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.v31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.v31.ForeColor = System.Drawing.Color.Blue
        Me.v31.Location = New System.Drawing.Point(124, 4)
        Me.v31.Name = "v31"
        Me.v31.Size = New System.Drawing.Size(40, 30)
        Me.v31.TabIndex = 4550
        Me.v31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef40
        '
        Me.oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef40.ForeColor = System.Drawing.Color.Black
        Me.oef40.Location = New System.Drawing.Point(6, 351)
        Me.oef40.Name = "oef40"
        Me.oef40.Size = New System.Drawing.Size(120, 30)
        Me.oef40.TabIndex = 4549
        Me.oef40.Text = "12 - 6   ="
        Me.oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef39
        '
        Me.oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef39.ForeColor = System.Drawing.Color.Black
        Me.oef39.Location = New System.Drawing.Point(6, 316)
        Me.oef39.Name = "oef39"
        Me.oef39.Size = New System.Drawing.Size(120, 30)
        Me.oef39.TabIndex = 4548
        Me.oef39.Text = "16 - 8   ="
        Me.oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef38
        '
        Me.oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef38.ForeColor = System.Drawing.Color.Black
        Me.oef38.Location = New System.Drawing.Point(6, 281)
        Me.oef38.Name = "oef38"
        Me.oef38.Size = New System.Drawing.Size(120, 30)
        Me.oef38.TabIndex = 4547
        Me.oef38.Text = "17 - 8   ="
        Me.oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef37
        '
        Me.oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef37.ForeColor = System.Drawing.Color.Black
        Me.oef37.Location = New System.Drawing.Point(6, 246)
        Me.oef37.Name = "oef37"
        Me.oef37.Size = New System.Drawing.Size(120, 30)
        Me.oef37.TabIndex = 4546
        Me.oef37.Text = "18 - 9   ="
        Me.oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef36
        '
        Me.oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef36.ForeColor = System.Drawing.Color.Black
        Me.oef36.Location = New System.Drawing.Point(6, 211)
        Me.oef36.Name = "oef36"
        Me.oef36.Size = New System.Drawing.Size(120, 30)
        Me.oef36.TabIndex = 4545
        Me.oef36.Text = "14 - 8   ="
        Me.oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef35
        '
        Me.oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef35.ForeColor = System.Drawing.Color.Black
        Me.oef35.Location = New System.Drawing.Point(6, 144)
        Me.oef35.Name = "oef35"
        Me.oef35.Size = New System.Drawing.Size(120, 30)
        Me.oef35.TabIndex = 4544
        Me.oef35.Text = "16 - 9   ="
        Me.oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oef34
        '
        Me.oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef34.ForeColor = System.Drawing.Color.Black
        Me.oef34.Location = New System.Drawing.Point(6, 109)
        Me.oef34.Name = "oef34"
        Me.oef34.Size = New System.Drawing.Size(120, 30)
        Me.oef34.TabIndex = 4543
        Me.oef34.Text = "14 - 7   ="
        Me.oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
