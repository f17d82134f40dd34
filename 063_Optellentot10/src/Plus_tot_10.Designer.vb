Partial Class plus_tot_10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_10))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.btStop = New System.Windows.Forms.Button
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1600 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label
        Me.webstek = New System.Windows.Forms.Label
        Me.btOef = New System.Windows.Forms.Button
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad5 = New System.Windows.Forms.Label
        Me.raad1x = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.btHier = New System.Windows.Forms.Button
        Me.raad0 = New System.Windows.Forms.Label
        Me.fout1 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.Klik = New System.Windows.Forms.Panel
        Me.KlikX = New System.Windows.Forms.Label
        Me.Klik10 = New System.Windows.Forms.Label
        Me.Klik9 = New System.Windows.Forms.Label
        Me.Klik8 = New System.Windows.Forms.Label
        Me.Klik7 = New System.Windows.Forms.Label
        Me.Klik6 = New System.Windows.Forms.Label
        Me.Klik5 = New System.Windows.Forms.Label
        Me.Klik4 = New System.Windows.Forms.Label
        Me.Klik3 = New System.Windows.Forms.Label
        Me.Klik2 = New System.Windows.Forms.Label
        Me.Klik1 = New System.Windows.Forms.Label
        Me.Klik0 = New System.Windows.Forms.Label
        Me.lbKlik = New System.Windows.Forms.Label
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel2b = New System.Windows.Forms.Panel
        Me.droef11 = New System.Windows.Forms.PictureBox
        Me.gewoon13 = New System.Windows.Forms.PictureBox
        Me.lief9 = New System.Windows.Forms.PictureBox
        Me.clown8 = New System.Windows.Forms.PictureBox
        Me.samen = New System.Windows.Forms.Label
        Me.blij10 = New System.Windows.Forms.PictureBox
        Me.som = New System.Windows.Forms.Label
        Me.gelijk = New System.Windows.Forms.Label
        Me.get4 = New System.Windows.Forms.Label
        Me.plus = New System.Windows.Forms.Label
        Me.get3 = New System.Windows.Forms.Label
        Me.Panel2a = New System.Windows.Forms.Panel
        Me.meer = New System.Windows.Forms.Label
        Me.droef10 = New System.Windows.Forms.PictureBox
        Me.gewoon12 = New System.Windows.Forms.PictureBox
        Me.lief8 = New System.Windows.Forms.PictureBox
        Me.blij9 = New System.Windows.Forms.PictureBox
        Me.clown7 = New System.Windows.Forms.PictureBox
        Me.get2 = New System.Windows.Forms.Label
        Me.tel2 = New System.Windows.Forms.Label
        Me.Panel1a = New System.Windows.Forms.Panel
        Me.clown6 = New System.Windows.Forms.PictureBox
        Me.blij8 = New System.Windows.Forms.PictureBox
        Me.lief7 = New System.Windows.Forms.PictureBox
        Me.gewoon11 = New System.Windows.Forms.PictureBox
        Me.tel1 = New System.Windows.Forms.Label
        Me.droef9 = New System.Windows.Forms.PictureBox
        Me.get1 = New System.Windows.Forms.Label
        Me.clown1 = New System.Windows.Forms.PictureBox
        Me.clown2 = New System.Windows.Forms.PictureBox
        Me.clown3 = New System.Windows.Forms.PictureBox
        Me.clown4 = New System.Windows.Forms.PictureBox
        Me.clown5 = New System.Windows.Forms.PictureBox
        Me.lief6 = New System.Windows.Forms.PictureBox
        Me.lief1 = New System.Windows.Forms.PictureBox
        Me.lief2 = New System.Windows.Forms.PictureBox
        Me.lief3 = New System.Windows.Forms.PictureBox
        Me.lief4 = New System.Windows.Forms.PictureBox
        Me.lief5 = New System.Windows.Forms.PictureBox
        Me.gewoon6 = New System.Windows.Forms.PictureBox
        Me.gewoon1 = New System.Windows.Forms.PictureBox
        Me.gewoon2 = New System.Windows.Forms.PictureBox
        Me.gewoon3 = New System.Windows.Forms.PictureBox
        Me.gewoon4 = New System.Windows.Forms.PictureBox
        Me.gewoon5 = New System.Windows.Forms.PictureBox
        Me.droef6 = New System.Windows.Forms.PictureBox
        Me.gewoon7 = New System.Windows.Forms.PictureBox
        Me.droef1 = New System.Windows.Forms.PictureBox
        Me.droef2 = New System.Windows.Forms.PictureBox
        Me.droef3 = New System.Windows.Forms.PictureBox
        Me.droef4 = New System.Windows.Forms.PictureBox
        Me.droef5 = New System.Windows.Forms.PictureBox
        Me.droef7 = New System.Windows.Forms.PictureBox
        Me.gewoon8 = New System.Windows.Forms.PictureBox
        Me.blij1 = New System.Windows.Forms.PictureBox
        Me.blij2 = New System.Windows.Forms.PictureBox
        Me.blij3 = New System.Windows.Forms.PictureBox
        Me.blij4 = New System.Windows.Forms.PictureBox
        Me.blij5 = New System.Windows.Forms.PictureBox
        Me.blij6 = New System.Windows.Forms.PictureBox
        Me.blij7 = New System.Windows.Forms.PictureBox
        Me.droef8 = New System.Windows.Forms.PictureBox
        Me.gewoon9 = New System.Windows.Forms.PictureBox
        Me.gewoon10 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.is2 = New System.Windows.Forms.Label
        Me.is1 = New System.Windows.Forms.Label
        Me.r8 = New System.Windows.Forms.Label
        Me.r7 = New System.Windows.Forms.Label
        Me.rechts = New System.Windows.Forms.Panel
        Me.hokpget = New System.Windows.Forms.Label
        Me.links = New System.Windows.Forms.Panel
        Me.hokbget = New System.Windows.Forms.Label
        Me.som2b = New System.Windows.Forms.Panel
        Me.som2 = New System.Windows.Forms.Label
        Me.som1b = New System.Windows.Forms.Panel
        Me.som1 = New System.Windows.Forms.Label
        Me.termen2a = New System.Windows.Forms.Panel
        Me.hokrget4 = New System.Windows.Forms.Label
        Me.hokrget3 = New System.Windows.Forms.Label
        Me.hokrplus2 = New System.Windows.Forms.Label
        Me.picclown2 = New System.Windows.Forms.PictureBox
        Me.picclown1 = New System.Windows.Forms.PictureBox
        Me.picmeisje1 = New System.Windows.Forms.PictureBox
        Me.picmeisje2 = New System.Windows.Forms.PictureBox
        Me.picclown3 = New System.Windows.Forms.PictureBox
        Me.picclown6 = New System.Windows.Forms.PictureBox
        Me.picclown7 = New System.Windows.Forms.PictureBox
        Me.pichaan1 = New System.Windows.Forms.PictureBox
        Me.pichaan2 = New System.Windows.Forms.PictureBox
        Me.picmeisje3 = New System.Windows.Forms.PictureBox
        Me.picmeisje4 = New System.Windows.Forms.PictureBox
        Me.picmeisje5 = New System.Windows.Forms.PictureBox
        Me.picclown4 = New System.Windows.Forms.PictureBox
        Me.picclown8 = New System.Windows.Forms.PictureBox
        Me.piceend1 = New System.Windows.Forms.PictureBox
        Me.piceend2 = New System.Windows.Forms.PictureBox
        Me.pichaan3 = New System.Windows.Forms.PictureBox
        Me.pichaan4 = New System.Windows.Forms.PictureBox
        Me.pichaan5 = New System.Windows.Forms.PictureBox
        Me.pichaan6 = New System.Windows.Forms.PictureBox
        Me.pichaan7 = New System.Windows.Forms.PictureBox
        Me.picclown5 = New System.Windows.Forms.PictureBox
        Me.pickat1 = New System.Windows.Forms.PictureBox
        Me.pickat2 = New System.Windows.Forms.PictureBox
        Me.piceend3 = New System.Windows.Forms.PictureBox
        Me.piceend4 = New System.Windows.Forms.PictureBox
        Me.piceend5 = New System.Windows.Forms.PictureBox
        Me.piceend6 = New System.Windows.Forms.PictureBox
        Me.piceend8 = New System.Windows.Forms.PictureBox
        Me.piceend9 = New System.Windows.Forms.PictureBox
        Me.piceend10 = New System.Windows.Forms.PictureBox
        Me.pichaan8 = New System.Windows.Forms.PictureBox
        Me.pichaan9 = New System.Windows.Forms.PictureBox
        Me.picuil1 = New System.Windows.Forms.PictureBox
        Me.picuil2 = New System.Windows.Forms.PictureBox
        Me.picuil3 = New System.Windows.Forms.PictureBox
        Me.picuil4 = New System.Windows.Forms.PictureBox
        Me.picuil5 = New System.Windows.Forms.PictureBox
        Me.picuil6 = New System.Windows.Forms.PictureBox
        Me.picuil7 = New System.Windows.Forms.PictureBox
        Me.picuil8 = New System.Windows.Forms.PictureBox
        Me.pickat3 = New System.Windows.Forms.PictureBox
        Me.pickat4 = New System.Windows.Forms.PictureBox
        Me.pickat5 = New System.Windows.Forms.PictureBox
        Me.pickat6 = New System.Windows.Forms.PictureBox
        Me.piceend7 = New System.Windows.Forms.PictureBox
        Me.r6 = New System.Windows.Forms.Label
        Me.r5 = New System.Windows.Forms.Label
        Me.p5 = New System.Windows.Forms.Label
        Me.b5 = New System.Windows.Forms.Label
        Me.p3 = New System.Windows.Forms.Label
        Me.p1 = New System.Windows.Forms.Label
        Me.p4 = New System.Windows.Forms.Label
        Me.b3 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.Label
        Me.p2 = New System.Windows.Forms.Label
        Me.b2 = New System.Windows.Forms.Label
        Me.b4 = New System.Windows.Forms.Label
        Me.r3 = New System.Windows.Forms.Label
        Me.r4 = New System.Windows.Forms.Label
        Me.r2 = New System.Windows.Forms.Label
        Me.r1 = New System.Windows.Forms.Label
        Me.termen1a = New System.Windows.Forms.Panel
        Me.hokrget2 = New System.Windows.Forms.Label
        Me.hokrget1 = New System.Windows.Forms.Label
        Me.hokrplus1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lbPlus1 = New System.Windows.Forms.Label
        Me.lbStokje2 = New System.Windows.Forms.Label
        Me.lbStokje1 = New System.Windows.Forms.Label
        Me.beeld2 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Geel10 = New System.Windows.Forms.Label
        Me.Geel9 = New System.Windows.Forms.Label
        Me.Geel8 = New System.Windows.Forms.Label
        Me.Geel7 = New System.Windows.Forms.Label
        Me.Geel6 = New System.Windows.Forms.Label
        Me.Geel5 = New System.Windows.Forms.Label
        Me.Geel4 = New System.Windows.Forms.Label
        Me.Geel3 = New System.Windows.Forms.Label
        Me.Geel2 = New System.Windows.Forms.Label
        Me.Geel1 = New System.Windows.Forms.Label
        Me.beeld1 = New System.Windows.Forms.Panel
        Me.panel6 = New System.Windows.Forms.Panel
        Me.Rood9 = New System.Windows.Forms.Label
        Me.Rood8 = New System.Windows.Forms.Label
        Me.Rood7 = New System.Windows.Forms.Label
        Me.Rood6 = New System.Windows.Forms.Label
        Me.Rood5 = New System.Windows.Forms.Label
        Me.Rood4 = New System.Windows.Forms.Label
        Me.Rood3 = New System.Windows.Forms.Label
        Me.Rood2 = New System.Windows.Forms.Label
        Me.Rood1 = New System.Windows.Forms.Label
        Me.Rood10 = New System.Windows.Forms.Label
        Me.Panel3b = New System.Windows.Forms.Panel
        Me.ook1 = New System.Windows.Forms.Label
        Me.lbIs4 = New System.Windows.Forms.Label
        Me.en2 = New System.Windows.Forms.Label
        Me.lbSom4 = New System.Windows.Forms.Label
        Me.lbSpl3 = New System.Windows.Forms.Label
        Me.lbSpl4 = New System.Windows.Forms.Label
        Me.lbIs3 = New System.Windows.Forms.Label
        Me.en1 = New System.Windows.Forms.Label
        Me.lbSom3 = New System.Windows.Forms.Label
        Me.lbSpl1 = New System.Windows.Forms.Label
        Me.lbSpl2 = New System.Windows.Forms.Label
        Me.panel3a = New System.Windows.Forms.Panel
        Me.lbIs1 = New System.Windows.Forms.Label
        Me.lbPlus2 = New System.Windows.Forms.Label
        Me.ook = New System.Windows.Forms.Label
        Me.lbIs2 = New System.Windows.Forms.Label
        Me.lbPlus3 = New System.Windows.Forms.Label
        Me.lbSom2 = New System.Windows.Forms.Label
        Me.lbTerm3 = New System.Windows.Forms.Label
        Me.lbTerm4 = New System.Windows.Forms.Label
        Me.lbSom1 = New System.Windows.Forms.Label
        Me.lbTerm2 = New System.Windows.Forms.Label
        Me.lbTerm1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.E16 = New System.Windows.Forms.Label
        Me.Oef16 = New System.Windows.Forms.Label
        Me.E14 = New System.Windows.Forms.Label
        Me.Oef14 = New System.Windows.Forms.Label
        Me.E40 = New System.Windows.Forms.Label
        Me.Oef40 = New System.Windows.Forms.Label
        Me.E39 = New System.Windows.Forms.Label
        Me.Oef39 = New System.Windows.Forms.Label
        Me.E38 = New System.Windows.Forms.Label
        Me.Oef38 = New System.Windows.Forms.Label
        Me.E37 = New System.Windows.Forms.Label
        Me.Oef37 = New System.Windows.Forms.Label
        Me.E36 = New System.Windows.Forms.Label
        Me.Oef36 = New System.Windows.Forms.Label
        Me.E30 = New System.Windows.Forms.Label
        Me.Oef30 = New System.Windows.Forms.Label
        Me.E29 = New System.Windows.Forms.Label
        Me.Oef29 = New System.Windows.Forms.Label
        Me.E28 = New System.Windows.Forms.Label
        Me.Oef28 = New System.Windows.Forms.Label
        Me.E27 = New System.Windows.Forms.Label
        Me.Oef27 = New System.Windows.Forms.Label
        Me.E26 = New System.Windows.Forms.Label
        Me.Oef26 = New System.Windows.Forms.Label
        Me.E20 = New System.Windows.Forms.Label
        Me.Oef20 = New System.Windows.Forms.Label
        Me.E19 = New System.Windows.Forms.Label
        Me.Oef19 = New System.Windows.Forms.Label
        Me.E18 = New System.Windows.Forms.Label
        Me.Oef18 = New System.Windows.Forms.Label
        Me.E17 = New System.Windows.Forms.Label
        Me.Oef17 = New System.Windows.Forms.Label
        Me.E10 = New System.Windows.Forms.Label
        Me.Oef10 = New System.Windows.Forms.Label
        Me.E9 = New System.Windows.Forms.Label
        Me.Oef9 = New System.Windows.Forms.Label
        Me.E8 = New System.Windows.Forms.Label
        Me.Oef8 = New System.Windows.Forms.Label
        Me.E7 = New System.Windows.Forms.Label
        Me.Oef7 = New System.Windows.Forms.Label
        Me.E6 = New System.Windows.Forms.Label
        Me.Oef6 = New System.Windows.Forms.Label
        Me.somy = New System.Windows.Forms.Label
        Me.somx = New System.Windows.Forms.Label
        Me.E35 = New System.Windows.Forms.Label
        Me.Oef35 = New System.Windows.Forms.Label
        Me.E34 = New System.Windows.Forms.Label
        Me.Oef34 = New System.Windows.Forms.Label
        Me.E33 = New System.Windows.Forms.Label
        Me.Oef33 = New System.Windows.Forms.Label
        Me.E32 = New System.Windows.Forms.Label
        Me.Oef32 = New System.Windows.Forms.Label
        Me.E31 = New System.Windows.Forms.Label
        Me.Oef31 = New System.Windows.Forms.Label
        Me.E25 = New System.Windows.Forms.Label
        Me.Oef25 = New System.Windows.Forms.Label
        Me.E24 = New System.Windows.Forms.Label
        Me.Oef24 = New System.Windows.Forms.Label
        Me.E23 = New System.Windows.Forms.Label
        Me.Oef23 = New System.Windows.Forms.Label
        Me.E22 = New System.Windows.Forms.Label
        Me.Oef22 = New System.Windows.Forms.Label
        Me.E21 = New System.Windows.Forms.Label
        Me.Oef21 = New System.Windows.Forms.Label
        Me.E15 = New System.Windows.Forms.Label
        Me.Oef15 = New System.Windows.Forms.Label
        Me.E13 = New System.Windows.Forms.Label
        Me.Oef13 = New System.Windows.Forms.Label
        Me.E12 = New System.Windows.Forms.Label
        Me.Oef12 = New System.Windows.Forms.Label
        Me.E11 = New System.Windows.Forms.Label
        Me.Oef11 = New System.Windows.Forms.Label
        Me.E5 = New System.Windows.Forms.Label
        Me.Oef5 = New System.Windows.Forms.Label
        Me.E4 = New System.Windows.Forms.Label
        Me.Oef4 = New System.Windows.Forms.Label
        Me.E3 = New System.Windows.Forms.Label
        Me.Oef3 = New System.Windows.Forms.Label
        Me.E2 = New System.Windows.Forms.Label
        Me.Oef2 = New System.Windows.Forms.Label
        Me.E1 = New System.Windows.Forms.Label
        Me.Oef1 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.spl2_4 = New System.Windows.Forms.PictureBox
        Me.spl7_3 = New System.Windows.Forms.PictureBox
        Me.spl5_2 = New System.Windows.Forms.PictureBox
        Me.spl4_6 = New System.Windows.Forms.PictureBox
        Me.spl2_3 = New System.Windows.Forms.PictureBox
        Me.spl5_4 = New System.Windows.Forms.PictureBox
        Me.gelijk2 = New System.Windows.Forms.Label
        Me.gelijk1 = New System.Windows.Forms.Label
        Me.oef = New System.Windows.Forms.Label
        Me.lbStap3 = New System.Windows.Forms.Label
        Me.lbStap2 = New System.Windows.Forms.Label
        Me.lbStap1 = New System.Windows.Forms.Label
        Me.Panel4e = New System.Windows.Forms.Panel
        Me.soom2 = New System.Windows.Forms.Label
        Me.Panel4d = New System.Windows.Forms.Panel
        Me.soom1 = New System.Windows.Forms.Label
        Me.Panel4c = New System.Windows.Forms.Panel
        Me.plus2 = New System.Windows.Forms.Label
        Me.term3 = New System.Windows.Forms.Label
        Me.term4 = New System.Windows.Forms.Label
        Me.Panel4b = New System.Windows.Forms.Panel
        Me.plus1 = New System.Windows.Forms.Label
        Me.term2 = New System.Windows.Forms.Label
        Me.term1 = New System.Windows.Forms.Label
        Me.Panel4a = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.spl4 = New System.Windows.Forms.Label
        Me.spl2 = New System.Windows.Forms.Label
        Me.kop = New System.Windows.Forms.Label
        Me.spl3 = New System.Windows.Forms.Label
        Me.spl1 = New System.Windows.Forms.Label
        Me.goed0 = New System.Windows.Forms.PictureBox
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.ProcessRapport = New System.Diagnostics.Process
        Me.lbTel = New System.Windows.Forms.Label
        Me.punten = New System.Windows.Forms.Panel
        Me.lbTel8 = New System.Windows.Forms.Label
        Me.lbTel5 = New System.Windows.Forms.Label
        Me.lbTel6 = New System.Windows.Forms.Label
        Me.lbTel7 = New System.Windows.Forms.Label
        Me.lbTel4 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.lbOp = New System.Windows.Forms.Label
        Me.lbTel1 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.lbTel2 = New System.Windows.Forms.Label
        Me.lbTel3 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lbTot = New System.Windows.Forms.Label
        Me.lbGoed = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.lbFout = New System.Windows.Forms.Label
        Me.Titel = New System.Windows.Forms.Label
        Me.btHier2 = New System.Windows.Forms.Button
        Me.raad3 = New System.Windows.Forms.Label
        Me.btHier1 = New System.Windows.Forms.Button
        Me.raad4 = New System.Windows.Forms.Label
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.evaluatiepanel = New System.Windows.Forms.Panel
        Me.picBlij = New System.Windows.Forms.PictureBox
        Me.picFier = New System.Windows.Forms.PictureBox
        Me.picSip = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbEv1 = New System.Windows.Forms.Label
        Me.lbEv2 = New System.Windows.Forms.Label
        Me.lbEv3 = New System.Windows.Forms.Label
        Me.webpanel = New System.Windows.Forms.Panel
        Me.btCyronoStop = New System.Windows.Forms.Button
        Me.tbCyrono = New System.Windows.Forms.TextBox
        Me.Cyrono = New System.Windows.Forms.WebBrowser
        Me.naampanel = New System.Windows.Forms.Panel
        Me.tijd = New System.Windows.Forms.Label
        Me.tempo = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panelx = New System.Windows.Forms.Panel
        Me.btOK = New System.Windows.Forms.Button
        Me.btSluit = New System.Windows.Forms.Button
        Me.Raad = New System.Windows.Forms.Label
        Me.Naam1 = New System.Windows.Forms.Label
        Me.Naam4 = New System.Windows.Forms.Label
        Me.Naam0 = New System.Windows.Forms.Label
        Me.tbNaam = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Naam3 = New System.Windows.Forms.Label
        Me.tbFam = New System.Windows.Forms.TextBox
        Me.Naam5 = New System.Windows.Forms.Label
        Me.Naam2 = New System.Windows.Forms.Label
        Me.Panely = New System.Windows.Forms.Panel
        Me.pic = New System.Windows.Forms.PictureBox
        Me.voldoende = New System.Windows.Forms.Label
        Me.auteurspanel = New System.Windows.Forms.Panel
        Me.infopanel = New System.Windows.Forms.Panel
        Me.btSluiten = New System.Windows.Forms.Button
        Me.lbInfo1 = New System.Windows.Forms.Label
        Me.lbInfo3 = New System.Windows.Forms.Label
        Me.lbInfo2 = New System.Windows.Forms.Label
        Me.lbInfo4 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel2b.SuspendLayout()
        CType(Me.droef11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a.SuspendLayout()
        CType(Me.droef10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a.SuspendLayout()
        CType(Me.clown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.droef8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gewoon10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.rechts.SuspendLayout()
        Me.links.SuspendLayout()
        Me.som2b.SuspendLayout()
        Me.som1b.SuspendLayout()
        Me.termen2a.SuspendLayout()
        CType(Me.picclown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmeisje1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmeisje2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmeisje3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmeisje4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmeisje5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picclown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickat1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickat2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichaan9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picuil8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickat3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickat4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickat5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pickat6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piceend7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.termen1a.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.beeld2.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.beeld1.SuspendLayout()
        Me.panel6.SuspendLayout()
        Me.Panel3b.SuspendLayout()
        Me.panel3a.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.spl2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl4_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4e.SuspendLayout()
        Me.Panel4d.SuspendLayout()
        Me.Panel4c.SuspendLayout()
        Me.Panel4b.SuspendLayout()
        Me.Panel4a.SuspendLayout()
        CType(Me.goed0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(293, 22)
        Me.mn1.Text = "1. plus tot 10 met  ver-za-me-lin-gen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(293, 22)
        Me.mn2.Text = "2. plus tot 10 met  een rij plaat-jes. "
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(293, 22)
        Me.mn3.Text = "3. plus tot 10 met ge-tal-beel-den."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(293, 22)
        Me.mn4.Text = "4. plus tot 10 met split-sin-gen."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(293, 22)
        Me.mn5.Text = "5. plus tot 10 met reek-sen."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(293, 22)
        Me.mnStop.Text = "    stop-pen"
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
        Me.goedx.Location = New System.Drawing.Point(899, 642)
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
        Me.foutx.Location = New System.Drawing.Point(929, 642)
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
        'Timer1600
        '
        Me.Timer1600.Interval = 1600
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
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(871, 627)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(120, 52)
        Me.btOef.TabIndex = 4329
        Me.btOef.Text = "vol-gen-de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oe-fe-ning"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Black
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4335
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad5
        '
        Me.raad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad5.Cursor = System.Windows.Forms.Cursors.No
        Me.raad5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad5.ForeColor = System.Drawing.Color.Blue
        Me.raad5.Location = New System.Drawing.Point(10, 575)
        Me.raad5.Name = "raad5"
        Me.raad5.Size = New System.Drawing.Size(980, 50)
        Me.raad5.TabIndex = 4334
        Me.raad5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad5.Visible = False
        '
        'raad1x
        '
        Me.raad1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1x.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1x.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1x.ForeColor = System.Drawing.Color.Purple
        Me.raad1x.Location = New System.Drawing.Point(10, 575)
        Me.raad1x.Name = "raad1x"
        Me.raad1x.Size = New System.Drawing.Size(980, 50)
        Me.raad1x.TabIndex = 4333
        Me.raad1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1x.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4332
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'btHier
        '
        Me.btHier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btHier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btHier.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHier.ForeColor = System.Drawing.Color.Red
        Me.btHier.Location = New System.Drawing.Point(332, 580)
        Me.btHier.Name = "btHier"
        Me.btHier.Size = New System.Drawing.Size(70, 40)
        Me.btHier.TabIndex = 4331
        Me.btHier.Text = "hier"
        Me.btHier.UseVisualStyleBackColor = False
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
        Me.raad0.TabIndex = 4330
        Me.raad0.Text = "klik         om te zien hoe het moet."
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(20, 577)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(44, 44)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4338
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(20, 577)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(44, 44)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4337
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(20, 577)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(44, 44)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4336
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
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
        Me.Klik.Controls.Add(Me.Klik0)
        Me.Klik.Cursor = System.Windows.Forms.Cursors.No
        Me.Klik.Location = New System.Drawing.Point(904, 118)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 444)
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
        Me.KlikX.Size = New System.Drawing.Size(61, 440)
        Me.KlikX.TabIndex = 4345
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        '
        'Klik10
        '
        Me.Klik10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik10.ForeColor = System.Drawing.Color.White
        Me.Klik10.Location = New System.Drawing.Point(2, 402)
        Me.Klik10.Name = "Klik10"
        Me.Klik10.Size = New System.Drawing.Size(61, 40)
        Me.Klik10.TabIndex = 915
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
        Me.Klik9.Location = New System.Drawing.Point(2, 362)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik8.Location = New System.Drawing.Point(2, 322)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik7.Location = New System.Drawing.Point(2, 282)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik6.Location = New System.Drawing.Point(2, 242)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik5.Location = New System.Drawing.Point(2, 202)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik4.Location = New System.Drawing.Point(2, 162)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik3.Location = New System.Drawing.Point(2, 122)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik2.Location = New System.Drawing.Point(2, 82)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik1.Location = New System.Drawing.Point(2, 42)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 40)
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
        Me.lbKlik.Location = New System.Drawing.Point(884, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TabIndex = 4342
        Me.lbKlik.Text = "klik op het juis-te ge-tal."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
