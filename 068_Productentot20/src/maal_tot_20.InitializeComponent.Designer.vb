Partial Class maal_tot_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maal_tot_20))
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
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.tChrono = New System.Windows.Forms.Timer(Me.components)
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.maal = New System.Windows.Forms.Label()
        Me.plus = New System.Windows.Forms.Label()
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
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.is1 = New System.Windows.Forms.Label()
        Me.is2 = New System.Windows.Forms.Label()
        Me.Panel1b3 = New System.Windows.Forms.Panel()
        Me.prod1e = New System.Windows.Forms.Label()
        Me.prod1t = New System.Windows.Forms.Label()
        Me.Panel1b2 = New System.Windows.Forms.Panel()
        Me.fac2 = New System.Windows.Forms.Label()
        Me.fac1 = New System.Windows.Forms.Label()
        Me.maal1 = New System.Windows.Forms.Label()
        Me.Panel1b1 = New System.Windows.Forms.Panel()
        Me.plus5 = New System.Windows.Forms.Label()
        Me.term7 = New System.Windows.Forms.Label()
        Me.term6 = New System.Windows.Forms.Label()
        Me.plus6 = New System.Windows.Forms.Label()
        Me.term5 = New System.Windows.Forms.Label()
        Me.plus4 = New System.Windows.Forms.Label()
        Me.plus2 = New System.Windows.Forms.Label()
        Me.term4 = New System.Windows.Forms.Label()
        Me.term3 = New System.Windows.Forms.Label()
        Me.plus3 = New System.Windows.Forms.Label()
        Me.term2 = New System.Windows.Forms.Label()
        Me.term1 = New System.Windows.Forms.Label()
        Me.plus1 = New System.Windows.Forms.Label()
        Me.term8 = New System.Windows.Forms.Label()
        Me.r7 = New System.Windows.Forms.Label()
        Me.r6 = New System.Windows.Forms.Label()
        Me.r5 = New System.Windows.Forms.Label()
        Me.Panel1a7 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.clown35 = New System.Windows.Forms.PictureBox()
        Me.clown34 = New System.Windows.Forms.PictureBox()
        Me.clown33 = New System.Windows.Forms.PictureBox()
        Me.clown32 = New System.Windows.Forms.PictureBox()
        Me.clown31 = New System.Windows.Forms.PictureBox()
        Me.Panel1a6 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.clown30 = New System.Windows.Forms.PictureBox()
        Me.clown29 = New System.Windows.Forms.PictureBox()
        Me.clown28 = New System.Windows.Forms.PictureBox()
        Me.clown27 = New System.Windows.Forms.PictureBox()
        Me.clown26 = New System.Windows.Forms.PictureBox()
        Me.Panel1a5 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.clown25 = New System.Windows.Forms.PictureBox()
        Me.clown24 = New System.Windows.Forms.PictureBox()
        Me.clown23 = New System.Windows.Forms.PictureBox()
        Me.clown22 = New System.Windows.Forms.PictureBox()
        Me.clown21 = New System.Windows.Forms.PictureBox()
        Me.Panel1a4 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.clown20 = New System.Windows.Forms.PictureBox()
        Me.clown19 = New System.Windows.Forms.PictureBox()
        Me.clown18 = New System.Windows.Forms.PictureBox()
        Me.clown17 = New System.Windows.Forms.PictureBox()
        Me.clown16 = New System.Windows.Forms.PictureBox()
        Me.Panel1a3 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.clown15 = New System.Windows.Forms.PictureBox()
        Me.clown14 = New System.Windows.Forms.PictureBox()
        Me.clown13 = New System.Windows.Forms.PictureBox()
        Me.clown12 = New System.Windows.Forms.PictureBox()
        Me.clown11 = New System.Windows.Forms.PictureBox()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.clown10 = New System.Windows.Forms.PictureBox()
        Me.clown9 = New System.Windows.Forms.PictureBox()
        Me.clown8 = New System.Windows.Forms.PictureBox()
        Me.clown7 = New System.Windows.Forms.PictureBox()
        Me.clown6 = New System.Windows.Forms.PictureBox()
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.clown5 = New System.Windows.Forms.PictureBox()
        Me.clown4 = New System.Windows.Forms.PictureBox()
        Me.clown3 = New System.Windows.Forms.PictureBox()
        Me.clown2 = New System.Windows.Forms.PictureBox()
        Me.clown1 = New System.Windows.Forms.PictureBox()
        Me.r3 = New System.Windows.Forms.Label()
        Me.r4 = New System.Windows.Forms.Label()
        Me.r2 = New System.Windows.Forms.Label()
        Me.r1 = New System.Windows.Forms.Label()
        Me.Panel02 = New System.Windows.Forms.Panel()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.is2b = New System.Windows.Forms.Label()
        Me.is1b = New System.Windows.Forms.Label()
        Me.Panel2c3 = New System.Windows.Forms.Panel()
        Me.prod1be = New System.Windows.Forms.Label()
        Me.prod1bt = New System.Windows.Forms.Label()
        Me.Panel2c2 = New System.Windows.Forms.Panel()
        Me.fac4b = New System.Windows.Forms.Label()
        Me.fac3b = New System.Windows.Forms.Label()
        Me.maal2b = New System.Windows.Forms.Label()
        Me.Panel2c1 = New System.Windows.Forms.Panel()
        Me.fac2b = New System.Windows.Forms.Label()
        Me.fac1b = New System.Windows.Forms.Label()
        Me.maal1b = New System.Windows.Forms.Label()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.fac2a = New System.Windows.Forms.Label()
        Me.fac1a = New System.Windows.Forms.Label()
        Me.stap3 = New System.Windows.Forms.Label()
        Me.stap2 = New System.Windows.Forms.Label()
        Me.stap1 = New System.Windows.Forms.Label()
        Me.Panel2b1 = New System.Windows.Forms.Panel()
        Me.prod1ae = New System.Windows.Forms.Label()
        Me.prod1at = New System.Windows.Forms.Label()
        Me.fac4a = New System.Windows.Forms.Label()
        Me.fac3a = New System.Windows.Forms.Label()
        Me.maal1a = New System.Windows.Forms.Label()
        Me.is1a = New System.Windows.Forms.Label()
        Me.vb1a = New System.Windows.Forms.Label()
        Me.vb4a = New System.Windows.Forms.Label()
        Me.vb3a = New System.Windows.Forms.Label()
        Me.vb2a = New System.Windows.Forms.Label()
        Me.v7 = New System.Windows.Forms.Label()
        Me.h5 = New System.Windows.Forms.Label()
        Me.blij35 = New System.Windows.Forms.PictureBox()
        Me.blij34 = New System.Windows.Forms.PictureBox()
        Me.blij33 = New System.Windows.Forms.PictureBox()
        Me.blij32 = New System.Windows.Forms.PictureBox()
        Me.blij31 = New System.Windows.Forms.PictureBox()
        Me.blij30 = New System.Windows.Forms.PictureBox()
        Me.blij29 = New System.Windows.Forms.PictureBox()
        Me.blij28 = New System.Windows.Forms.PictureBox()
        Me.blij27 = New System.Windows.Forms.PictureBox()
        Me.blij26 = New System.Windows.Forms.PictureBox()
        Me.blij25 = New System.Windows.Forms.PictureBox()
        Me.blij24 = New System.Windows.Forms.PictureBox()
        Me.h4 = New System.Windows.Forms.Label()
        Me.blij23 = New System.Windows.Forms.PictureBox()
        Me.blij22 = New System.Windows.Forms.PictureBox()
        Me.blij21 = New System.Windows.Forms.PictureBox()
        Me.blij20 = New System.Windows.Forms.PictureBox()
        Me.blij19 = New System.Windows.Forms.PictureBox()
        Me.blij18 = New System.Windows.Forms.PictureBox()
        Me.blij17 = New System.Windows.Forms.PictureBox()
        Me.h3 = New System.Windows.Forms.Label()
        Me.blij16 = New System.Windows.Forms.PictureBox()
        Me.blij15 = New System.Windows.Forms.PictureBox()
        Me.blij14 = New System.Windows.Forms.PictureBox()
        Me.blij13 = New System.Windows.Forms.PictureBox()
        Me.blij12 = New System.Windows.Forms.PictureBox()
        Me.blij11 = New System.Windows.Forms.PictureBox()
        Me.blij10 = New System.Windows.Forms.PictureBox()
        Me.h2 = New System.Windows.Forms.Label()
        Me.blij9 = New System.Windows.Forms.PictureBox()
        Me.blij8 = New System.Windows.Forms.PictureBox()
        Me.v5 = New System.Windows.Forms.Label()
        Me.v6 = New System.Windows.Forms.Label()
        Me.blij7 = New System.Windows.Forms.PictureBox()
        Me.blij6 = New System.Windows.Forms.PictureBox()
        Me.v4 = New System.Windows.Forms.Label()
        Me.blij5 = New System.Windows.Forms.PictureBox()
        Me.v2 = New System.Windows.Forms.Label()
        Me.v3 = New System.Windows.Forms.Label()
        Me.blij4 = New System.Windows.Forms.PictureBox()
        Me.blij3 = New System.Windows.Forms.PictureBox()
        Me.h1 = New System.Windows.Forms.Label()
        Me.v1 = New System.Windows.Forms.Label()
        Me.blij2 = New System.Windows.Forms.PictureBox()
        Me.blij1 = New System.Windows.Forms.PictureBox()
        Me.Panel04 = New System.Windows.Forms.Panel()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb18 = New System.Windows.Forms.Label()
        Me.lb19 = New System.Windows.Forms.Label()
        Me.lb20 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb17 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.Panel05 = New System.Windows.Forms.Panel()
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
        Me.v16 = New System.Windows.Forms.Label()
        Me.v15 = New System.Windows.Forms.Label()
        Me.v14 = New System.Windows.Forms.Label()
        Me.v13 = New System.Windows.Forms.Label()
        Me.v12 = New System.Windows.Forms.Label()
        Me.v11 = New System.Windows.Forms.Label()
        Me.p10 = New System.Windows.Forms.Label()
        Me.p9 = New System.Windows.Forms.Label()
        Me.p8 = New System.Windows.Forms.Label()
        Me.p7 = New System.Windows.Forms.Label()
        Me.p6 = New System.Windows.Forms.Label()
        Me.p5 = New System.Windows.Forms.Label()
        Me.p4 = New System.Windows.Forms.Label()
        Me.p3 = New System.Windows.Forms.Label()
        Me.p2 = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.Label()
        Me.Panel4a1 = New System.Windows.Forms.Panel()
        Me.verschil2c = New System.Windows.Forms.Label()
        Me.verschil1c = New System.Windows.Forms.Label()
        Me.oefx = New System.Windows.Forms.Label()
        Me.oef0 = New System.Windows.Forms.Label()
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
        Me.lbTijd2 = New System.Windows.Forms.Label()
        Me.lbTijd1 = New System.Windows.Forms.Label()
        Me.lbSec = New System.Windows.Forms.Label()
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
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.raad3a = New System.Windows.Forms.Label()
        Me.info1a = New System.Windows.Forms.Label()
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
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel0.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.Panel1b3.SuspendLayout()
        Me.Panel1b2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1a7.SuspendLayout()
        Me.Panel26.SuspendLayout()
        CType(Me.clown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a6.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.clown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.clown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a4.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.clown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a3.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.clown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.clown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.clown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel02.SuspendLayout()
        Me.Panel2b.SuspendLayout()
        Me.Panel2c3.SuspendLayout()
        Me.Panel2c2.SuspendLayout()
        Me.Panel2c1.SuspendLayout()
        Me.Panel2a.SuspendLayout()
        Me.Panel2b1.SuspendLayout()
        CType(Me.blij35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel04.SuspendLayout()
        Me.Panel05.SuspendLayout()
        Me.Panel4a1.SuspendLayout()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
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
        Me.mn1.Size = New System.Drawing.Size(398, 22)
        Me.mn1.Text = "1. Producten tot 20 met verzamelingen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(398, 22)
        Me.mn2.Text = "2. Producten tot 20 met rijen plaatjes."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(398, 22)
        Me.mn3.Text = "3. Gelijke producten tot 20 :  commutativiteit toepassen."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(398, 22)
        Me.mn4.Text = "4. Oefeningen zoals   7 x 2  en  7 + 2  in confrontatie."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(398, 22)
        Me.mn5.Text = "5. Veertig producten tot 20 invullen met tijdopname."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(398, 22)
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
        Me.mnWebstek.Text = "Webstek  CYRONO"
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(878, 50)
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
        Me.raad2.Size = New System.Drawing.Size(878, 50)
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
        Me.raad1.Size = New System.Drawing.Size(878, 50)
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
        Me.raad0.Size = New System.Drawing.Size(878, 50)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btStop
        '
        Me.btStop.AutoSize = True
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(890, 632)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(105, 42)
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(897, 643)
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
        Me.foutx.Location = New System.Drawing.Point(927, 643)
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
        'tChrono
        '
        Me.tChrono.Interval = 1000
        '
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.maal)
        Me.Klik.Controls.Add(Me.plus)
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
        Me.Klik.Location = New System.Drawing.Point(909, 114)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 508)
        Me.Klik.TabIndex = 4385
        '
        'KlikX
        '
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(61, 504)
        Me.KlikX.TabIndex = 4395
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        '
        'maal
        '
        Me.maal.BackColor = System.Drawing.SystemColors.HotTrack
        Me.maal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maal.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maal.ForeColor = System.Drawing.Color.White
        Me.maal.Location = New System.Drawing.Point(2, 464)
        Me.maal.Name = "maal"
        Me.maal.Size = New System.Drawing.Size(61, 42)
        Me.maal.TabIndex = 916
        Me.maal.Text = "x"
        Me.maal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plus
        '
        Me.plus.BackColor = System.Drawing.SystemColors.HotTrack
        Me.plus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plus.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus.ForeColor = System.Drawing.Color.White
        Me.plus.Location = New System.Drawing.Point(2, 422)
        Me.plus.Name = "plus"
        Me.plus.Size = New System.Drawing.Size(61, 42)
        Me.plus.TabIndex = 915
        Me.plus.Text = "+"
        Me.plus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 380)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 42)
        Me.Klik9.TabIndex = 914
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 338)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 42)
        Me.Klik8.TabIndex = 913
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 296)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 42)
        Me.Klik7.TabIndex = 912
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6
        '
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 254)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 42)
        Me.Klik6.TabIndex = 911
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik5
        '
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 212)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 42)
        Me.Klik5.TabIndex = 910
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik4
        '
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 170)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 42)
        Me.Klik4.TabIndex = 909
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik3
        '
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 128)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 42)
        Me.Klik3.TabIndex = 908
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 86)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 42)
        Me.Klik2.TabIndex = 907
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik1
        '
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(2, 44)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 42)
        Me.Klik1.TabIndex = 906
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik0
        '
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 42)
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
        Me.lbKlik.Location = New System.Drawing.Point(895, 30)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(87, 80)
        Me.lbKlik.TabIndex = 4387
        Me.lbKlik.Text = "Klik op het juiste."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(18, 581)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(34, 34)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 4394
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(18, 581)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(34, 34)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4393
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(18, 581)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(34, 34)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4392
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(18, 581)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(34, 34)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4391
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.Panel01)
        Me.Panel0.Controls.Add(Me.Panel02)
        Me.Panel0.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel0.Location = New System.Drawing.Point(13, 97)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(878, 463)
        Me.Panel0.TabIndex = 4395
        Me.Panel0.Visible = False
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01.Controls.Add(Me.is1)
        Me.Panel01.Controls.Add(Me.is2)
        Me.Panel01.Controls.Add(Me.Panel1b3)
        Me.Panel01.Controls.Add(Me.Panel1b2)
        Me.Panel01.Controls.Add(Me.Panel1b1)
        Me.Panel01.Controls.Add(Me.r7)
        Me.Panel01.Controls.Add(Me.r6)
        Me.Panel01.Controls.Add(Me.r5)
        Me.Panel01.Controls.Add(Me.Panel1a7)
        Me.Panel01.Controls.Add(Me.Panel1a6)
        Me.Panel01.Controls.Add(Me.Panel1a5)
        Me.Panel01.Controls.Add(Me.Panel1a4)
        Me.Panel01.Controls.Add(Me.Panel1a3)
        Me.Panel01.Controls.Add(Me.Panel1a2)
        Me.Panel01.Controls.Add(Me.Panel1a1)
        Me.Panel01.Controls.Add(Me.r3)
        Me.Panel01.Controls.Add(Me.r4)
        Me.Panel01.Controls.Add(Me.r2)
        Me.Panel01.Controls.Add(Me.r1)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, -1)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(872, 461)
        Me.Panel01.TabIndex = 4285
        '
        'is1
        '
        Me.is1.BackColor = System.Drawing.Color.LightGreen
        Me.is1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Black
        Me.is1.Location = New System.Drawing.Point(446, 395)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(56, 45)
        Me.is1.TabIndex = 3726
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'is2
        '
        Me.is2.BackColor = System.Drawing.Color.LightGreen
        Me.is2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is2.ForeColor = System.Drawing.Color.Black
        Me.is2.Location = New System.Drawing.Point(682, 395)
        Me.is2.Name = "is2"
        Me.is2.Size = New System.Drawing.Size(52, 45)
        Me.is2.TabIndex = 3725
        Me.is2.Text = "="
        Me.is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1b3
        '
        Me.Panel1b3.BackColor = System.Drawing.Color.Red
        Me.Panel1b3.Controls.Add(Me.prod1e)
        Me.Panel1b3.Controls.Add(Me.prod1t)
        Me.Panel1b3.Location = New System.Drawing.Point(776, 393)
        Me.Panel1b3.Name = "Panel1b3"
        Me.Panel1b3.Size = New System.Drawing.Size(58, 48)
        Me.Panel1b3.TabIndex = 3724
        '
        'prod1e
        '
        Me.prod1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1e.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1e.ForeColor = System.Drawing.Color.Red
        Me.prod1e.Location = New System.Drawing.Point(28, 4)
        Me.prod1e.Name = "prod1e"
        Me.prod1e.Size = New System.Drawing.Size(26, 40)
        Me.prod1e.TabIndex = 3770
        Me.prod1e.Text = "4"
        Me.prod1e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'prod1t
        '
        Me.prod1t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prod1t.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod1t.ForeColor = System.Drawing.Color.Red
        Me.prod1t.Location = New System.Drawing.Point(4, 4)
        Me.prod1t.Name = "prod1t"
        Me.prod1t.Size = New System.Drawing.Size(24, 40)
        Me.prod1t.TabIndex = 3769
        Me.prod1t.Text = "2"
        Me.prod1t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1b2
        '
        Me.Panel1b2.BackColor = System.Drawing.Color.Red
        Me.Panel1b2.Controls.Add(Me.fac2)
        Me.Panel1b2.Controls.Add(Me.fac1)
        Me.Panel1b2.Controls.Add(Me.maal1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
