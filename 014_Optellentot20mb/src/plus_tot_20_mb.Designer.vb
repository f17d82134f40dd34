Partial Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plus_tot_20_mb))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.btStop = New System.Windows.Forms.Button
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label
        Me.webstek = New System.Windows.Forms.Label
        Me.btOef = New System.Windows.Forms.Button
        Me.Klik = New System.Windows.Forms.Panel
        Me.KlikX = New System.Windows.Forms.Label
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
        Me.Panel0 = New System.Windows.Forms.Panel
        Me.Titel = New System.Windows.Forms.Label
        Me.Panel03 = New System.Windows.Forms.Panel
        Me.Panel3c4 = New System.Windows.Forms.Panel
        Me.Is40 = New System.Windows.Forms.Label
        Me.Is39 = New System.Windows.Forms.Label
        Me.Is38 = New System.Windows.Forms.Label
        Me.Is37 = New System.Windows.Forms.Label
        Me.Is36 = New System.Windows.Forms.Label
        Me.Is35 = New System.Windows.Forms.Label
        Me.Is34 = New System.Windows.Forms.Label
        Me.Is33 = New System.Windows.Forms.Label
        Me.Is32 = New System.Windows.Forms.Label
        Me.Is31 = New System.Windows.Forms.Label
        Me.Panel3c3 = New System.Windows.Forms.Panel
        Me.Is30 = New System.Windows.Forms.Label
        Me.Is29 = New System.Windows.Forms.Label
        Me.Is28 = New System.Windows.Forms.Label
        Me.Is27 = New System.Windows.Forms.Label
        Me.Is26 = New System.Windows.Forms.Label
        Me.Is25 = New System.Windows.Forms.Label
        Me.Is24 = New System.Windows.Forms.Label
        Me.Is23 = New System.Windows.Forms.Label
        Me.Is22 = New System.Windows.Forms.Label
        Me.Is21 = New System.Windows.Forms.Label
        Me.Panel3c2 = New System.Windows.Forms.Panel
        Me.Is20 = New System.Windows.Forms.Label
        Me.Is19 = New System.Windows.Forms.Label
        Me.Is18 = New System.Windows.Forms.Label
        Me.Is17 = New System.Windows.Forms.Label
        Me.Is16 = New System.Windows.Forms.Label
        Me.Is15 = New System.Windows.Forms.Label
        Me.Is14 = New System.Windows.Forms.Label
        Me.Is13 = New System.Windows.Forms.Label
        Me.Is12 = New System.Windows.Forms.Label
        Me.Is11 = New System.Windows.Forms.Label
        Me.Panel3c1 = New System.Windows.Forms.Panel
        Me.Is10 = New System.Windows.Forms.Label
        Me.Is9 = New System.Windows.Forms.Label
        Me.Is8 = New System.Windows.Forms.Label
        Me.Is7 = New System.Windows.Forms.Label
        Me.Is6 = New System.Windows.Forms.Label
        Me.Is5 = New System.Windows.Forms.Label
        Me.Is4 = New System.Windows.Forms.Label
        Me.Is3 = New System.Windows.Forms.Label
        Me.Is2 = New System.Windows.Forms.Label
        Me.Is01 = New System.Windows.Forms.Label
        Me.Panel3b4 = New System.Windows.Forms.Panel
        Me.E40 = New System.Windows.Forms.Label
        Me.T40 = New System.Windows.Forms.Label
        Me.E39 = New System.Windows.Forms.Label
        Me.T39 = New System.Windows.Forms.Label
        Me.E38 = New System.Windows.Forms.Label
        Me.T38 = New System.Windows.Forms.Label
        Me.E37 = New System.Windows.Forms.Label
        Me.T37 = New System.Windows.Forms.Label
        Me.E36 = New System.Windows.Forms.Label
        Me.T36 = New System.Windows.Forms.Label
        Me.E35 = New System.Windows.Forms.Label
        Me.T35 = New System.Windows.Forms.Label
        Me.E34 = New System.Windows.Forms.Label
        Me.T34 = New System.Windows.Forms.Label
        Me.E33 = New System.Windows.Forms.Label
        Me.T33 = New System.Windows.Forms.Label
        Me.E32 = New System.Windows.Forms.Label
        Me.T32 = New System.Windows.Forms.Label
        Me.E31 = New System.Windows.Forms.Label
        Me.T31 = New System.Windows.Forms.Label
        Me.Panel3b3 = New System.Windows.Forms.Panel
        Me.E30 = New System.Windows.Forms.Label
        Me.T30 = New System.Windows.Forms.Label
        Me.E29 = New System.Windows.Forms.Label
        Me.T29 = New System.Windows.Forms.Label
        Me.E28 = New System.Windows.Forms.Label
        Me.T28 = New System.Windows.Forms.Label
        Me.E27 = New System.Windows.Forms.Label
        Me.T27 = New System.Windows.Forms.Label
        Me.E26 = New System.Windows.Forms.Label
        Me.T26 = New System.Windows.Forms.Label
        Me.E25 = New System.Windows.Forms.Label
        Me.T25 = New System.Windows.Forms.Label
        Me.E24 = New System.Windows.Forms.Label
        Me.T24 = New System.Windows.Forms.Label
        Me.E23 = New System.Windows.Forms.Label
        Me.T23 = New System.Windows.Forms.Label
        Me.E22 = New System.Windows.Forms.Label
        Me.T22 = New System.Windows.Forms.Label
        Me.E21 = New System.Windows.Forms.Label
        Me.T21 = New System.Windows.Forms.Label
        Me.Panel3b2 = New System.Windows.Forms.Panel
        Me.E20 = New System.Windows.Forms.Label
        Me.T20 = New System.Windows.Forms.Label
        Me.E19 = New System.Windows.Forms.Label
        Me.T19 = New System.Windows.Forms.Label
        Me.E18 = New System.Windows.Forms.Label
        Me.T18 = New System.Windows.Forms.Label
        Me.E17 = New System.Windows.Forms.Label
        Me.T17 = New System.Windows.Forms.Label
        Me.E16 = New System.Windows.Forms.Label
        Me.T16 = New System.Windows.Forms.Label
        Me.E15 = New System.Windows.Forms.Label
        Me.T15 = New System.Windows.Forms.Label
        Me.E14 = New System.Windows.Forms.Label
        Me.T14 = New System.Windows.Forms.Label
        Me.E13 = New System.Windows.Forms.Label
        Me.T13 = New System.Windows.Forms.Label
        Me.E12 = New System.Windows.Forms.Label
        Me.T12 = New System.Windows.Forms.Label
        Me.E11 = New System.Windows.Forms.Label
        Me.T11 = New System.Windows.Forms.Label
        Me.Panel3b1 = New System.Windows.Forms.Panel
        Me.E10 = New System.Windows.Forms.Label
        Me.T10 = New System.Windows.Forms.Label
        Me.E9 = New System.Windows.Forms.Label
        Me.T9 = New System.Windows.Forms.Label
        Me.E8 = New System.Windows.Forms.Label
        Me.T8 = New System.Windows.Forms.Label
        Me.E7 = New System.Windows.Forms.Label
        Me.T7 = New System.Windows.Forms.Label
        Me.E6 = New System.Windows.Forms.Label
        Me.T6 = New System.Windows.Forms.Label
        Me.E5 = New System.Windows.Forms.Label
        Me.T5 = New System.Windows.Forms.Label
        Me.E4 = New System.Windows.Forms.Label
        Me.T4 = New System.Windows.Forms.Label
        Me.E3 = New System.Windows.Forms.Label
        Me.T3 = New System.Windows.Forms.Label
        Me.E2 = New System.Windows.Forms.Label
        Me.T2 = New System.Windows.Forms.Label
        Me.E1 = New System.Windows.Forms.Label
        Me.T1 = New System.Windows.Forms.Label
        Me.Oef40 = New System.Windows.Forms.Label
        Me.Oef39 = New System.Windows.Forms.Label
        Me.Oef38 = New System.Windows.Forms.Label
        Me.Oef37 = New System.Windows.Forms.Label
        Me.Oef30 = New System.Windows.Forms.Label
        Me.Oef29 = New System.Windows.Forms.Label
        Me.Oef28 = New System.Windows.Forms.Label
        Me.Oef27 = New System.Windows.Forms.Label
        Me.Oef20 = New System.Windows.Forms.Label
        Me.Oef19 = New System.Windows.Forms.Label
        Me.Oef18 = New System.Windows.Forms.Label
        Me.Oef17 = New System.Windows.Forms.Label
        Me.Oef10 = New System.Windows.Forms.Label
        Me.Oef9 = New System.Windows.Forms.Label
        Me.Oef8 = New System.Windows.Forms.Label
        Me.Oef7 = New System.Windows.Forms.Label
        Me.Oef36 = New System.Windows.Forms.Label
        Me.Oef35 = New System.Windows.Forms.Label
        Me.Oef34 = New System.Windows.Forms.Label
        Me.Oef33 = New System.Windows.Forms.Label
        Me.Oef32 = New System.Windows.Forms.Label
        Me.Oef26 = New System.Windows.Forms.Label
        Me.Oef25 = New System.Windows.Forms.Label
        Me.Oef24 = New System.Windows.Forms.Label
        Me.Oef23 = New System.Windows.Forms.Label
        Me.Oef22 = New System.Windows.Forms.Label
        Me.Oef16 = New System.Windows.Forms.Label
        Me.info2a = New System.Windows.Forms.Label
        Me.Oef15 = New System.Windows.Forms.Label
        Me.info1a = New System.Windows.Forms.Label
        Me.Oef14 = New System.Windows.Forms.Label
        Me.Oef13 = New System.Windows.Forms.Label
        Me.Oef12 = New System.Windows.Forms.Label
        Me.Oef6 = New System.Windows.Forms.Label
        Me.Oef5 = New System.Windows.Forms.Label
        Me.Oef4 = New System.Windows.Forms.Label
        Me.Oef3 = New System.Windows.Forms.Label
        Me.Oef2 = New System.Windows.Forms.Label
        Me.Oef31 = New System.Windows.Forms.Label
        Me.Oef21 = New System.Windows.Forms.Label
        Me.Oef11 = New System.Windows.Forms.Label
        Me.Oef1 = New System.Windows.Forms.Label
        Me.fout1c = New System.Windows.Forms.PictureBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.hulp4 = New System.Windows.Forms.Label
        Me.hulp3 = New System.Windows.Forms.Label
        Me.hulp2 = New System.Windows.Forms.Label
        Me.hulp1 = New System.Windows.Forms.Label
        Me.goed1c = New System.Windows.Forms.PictureBox
        Me.goed2c = New System.Windows.Forms.PictureBox
        Me.goed3c = New System.Windows.Forms.PictureBox
        Me.Panel3a = New System.Windows.Forms.Panel
        Me.Panel3b = New System.Windows.Forms.Panel
        Me.lbSom6 = New System.Windows.Forms.Label
        Me.lbSom5 = New System.Windows.Forms.Label
        Me.lbSom4 = New System.Windows.Forms.Label
        Me.Panel3a1 = New System.Windows.Forms.Panel
        Me.lbSom3 = New System.Windows.Forms.Label
        Me.lbSom2 = New System.Windows.Forms.Label
        Me.lbSom1 = New System.Windows.Forms.Label
        Me.Panel3a2 = New System.Windows.Forms.Panel
        Me.lbStap2 = New System.Windows.Forms.Label
        Me.lbStap1 = New System.Windows.Forms.Label
        Me.Panel3a3 = New System.Windows.Forms.Panel
        Me.lbStap4 = New System.Windows.Forms.Label
        Me.lbStap3 = New System.Windows.Forms.Label
        Me.raad4a = New System.Windows.Forms.Label
        Me.raad3a = New System.Windows.Forms.Label
        Me.raad2a = New System.Windows.Forms.Label
        Me.raad1a = New System.Windows.Forms.Label
        Me.info1 = New System.Windows.Forms.Label
        Me.Panel01 = New System.Windows.Forms.Panel
        Me.raam2 = New System.Windows.Forms.Label
        Me.raam7 = New System.Windows.Forms.Label
        Me.raam5 = New System.Windows.Forms.Label
        Me.raam3 = New System.Windows.Forms.Label
        Me.raam8 = New System.Windows.Forms.Label
        Me.raam6 = New System.Windows.Forms.Label
        Me.raam4 = New System.Windows.Forms.Label
        Me.raam1 = New System.Windows.Forms.Label
        Me.panel1a1 = New System.Windows.Forms.Panel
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
        Me.Panel1b1 = New System.Windows.Forms.Panel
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
        Me.lbPlus1 = New System.Windows.Forms.Label
        Me.stok1 = New System.Windows.Forms.Label
        Me.Panel1e = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Stokje = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Ta = New System.Windows.Forms.Label
        Me.Tb = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Bij10 = New System.Windows.Forms.Label
        Me.Spl = New System.Windows.Forms.Label
        Me.Tot10 = New System.Windows.Forms.Label
        Me.Plus2 = New System.Windows.Forms.Label
        Me.Is1 = New System.Windows.Forms.Label
        Me.Plus1 = New System.Windows.Forms.Label
        Me.Panel1e4 = New System.Windows.Forms.Panel
        Me.Eenh0 = New System.Windows.Forms.Label
        Me.Tiental = New System.Windows.Forms.Label
        Me.Panel1e3 = New System.Windows.Forms.Panel
        Me.SomE = New System.Windows.Forms.Label
        Me.SomT = New System.Windows.Forms.Label
        Me.Panel1e2 = New System.Windows.Forms.Panel
        Me.Term2 = New System.Windows.Forms.Label
        Me.Panel1e1 = New System.Windows.Forms.Panel
        Me.Term1 = New System.Windows.Forms.Label
        Me.stok2 = New System.Windows.Forms.Label
        Me.Panel1c1 = New System.Windows.Forms.Panel
        Me.lbEenh0 = New System.Windows.Forms.Label
        Me.lbTiental = New System.Windows.Forms.Label
        Me.Panel1d = New System.Windows.Forms.Panel
        Me.lbPlus3 = New System.Windows.Forms.Label
        Me.lbBij10 = New System.Windows.Forms.Label
        Me.panel1c = New System.Windows.Forms.Panel
        Me.lijn0 = New System.Windows.Forms.Label
        Me.lbPlus4 = New System.Windows.Forms.Label
        Me.lbIs = New System.Windows.Forms.Label
        Me.lbPlus2 = New System.Windows.Forms.Label
        Me.lbStok4 = New System.Windows.Forms.Label
        Me.lbStok2 = New System.Windows.Forms.Label
        Me.lbStok3 = New System.Windows.Forms.Label
        Me.lbStok1 = New System.Windows.Forms.Label
        Me.goed1x = New System.Windows.Forms.PictureBox
        Me.lbSpl = New System.Windows.Forms.Label
        Me.lbTot10 = New System.Windows.Forms.Label
        Me.lbTerm2 = New System.Windows.Forms.Label
        Me.lbTerm1 = New System.Windows.Forms.Label
        Me.Panel1c2 = New System.Windows.Forms.Panel
        Me.lbSomE = New System.Windows.Forms.Label
        Me.lbSomT = New System.Windows.Forms.Label
        Me.Panel02 = New System.Windows.Forms.Panel
        Me.fout1b = New System.Windows.Forms.PictureBox
        Me.lIs3 = New System.Windows.Forms.Label
        Me.lIs2 = New System.Windows.Forms.Label
        Me.lIs1 = New System.Windows.Forms.Label
        Me.lbOef = New System.Windows.Forms.Label
        Me.lbDus = New System.Windows.Forms.Label
        Me.Stap2 = New System.Windows.Forms.Label
        Me.Stap1 = New System.Windows.Forms.Label
        Me.goed1b = New System.Windows.Forms.PictureBox
        Me.goed2b = New System.Windows.Forms.PictureBox
        Me.goed3b = New System.Windows.Forms.PictureBox
        Me.Panel2a6 = New System.Windows.Forms.Panel
        Me.lSomE2 = New System.Windows.Forms.Label
        Me.lSomT2 = New System.Windows.Forms.Label
        Me.Panel2a5 = New System.Windows.Forms.Panel
        Me.lSomE1 = New System.Windows.Forms.Label
        Me.lSomT1 = New System.Windows.Forms.Label
        Me.Panel2a4 = New System.Windows.Forms.Panel
        Me.lEenh0 = New System.Windows.Forms.Label
        Me.lTiental = New System.Windows.Forms.Label
        Me.Panel2a3 = New System.Windows.Forms.Panel
        Me.lPlus3 = New System.Windows.Forms.Label
        Me.lTermA = New System.Windows.Forms.Label
        Me.lTermB = New System.Windows.Forms.Label
        Me.Panel2a2 = New System.Windows.Forms.Panel
        Me.lEenh2 = New System.Windows.Forms.Label
        Me.lTiental2 = New System.Windows.Forms.Label
        Me.lPlus2 = New System.Windows.Forms.Label
        Me.lBij10 = New System.Windows.Forms.Label
        Me.Panel2a1 = New System.Windows.Forms.Panel
        Me.lPlus1 = New System.Windows.Forms.Label
        Me.lTot10 = New System.Windows.Forms.Label
        Me.lTerm1 = New System.Windows.Forms.Label
        Me.raad0b = New System.Windows.Forms.Label
        Me.lbTijd2 = New System.Windows.Forms.Label
        Me.lbTijd1 = New System.Windows.Forms.Label
        Me.lbSec = New System.Windows.Forms.Label
        Me.tChrono = New System.Windows.Forms.Timer(Me.components)
        Me.raad4 = New System.Windows.Forms.Label
        Me.raad3 = New System.Windows.Forms.Label
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.raad0 = New System.Windows.Forms.Label
        Me.btHulp = New System.Windows.Forms.Button
        Me.btNee = New System.Windows.Forms.Button
        Me.btJa = New System.Windows.Forms.Button
        Me.RaamSom4 = New System.Windows.Forms.Label
        Me.RaamSom1 = New System.Windows.Forms.Label
        Me.RaamSom3 = New System.Windows.Forms.Label
        Me.RaamSom2 = New System.Windows.Forms.Label
        Me.RaamPlus4 = New System.Windows.Forms.Label
        Me.RaamPlus1 = New System.Windows.Forms.Label
        Me.RaamPlus3 = New System.Windows.Forms.Label
        Me.RaamPlus2 = New System.Windows.Forms.Label
        Me.RaamPlus8 = New System.Windows.Forms.Label
        Me.RaamPlus5 = New System.Windows.Forms.Label
        Me.RaamPlus7 = New System.Windows.Forms.Label
        Me.RaamPlus6 = New System.Windows.Forms.Label
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.ProcessRapport = New System.Diagnostics.Process
        Me.punten = New System.Windows.Forms.Panel
        Me.lbRaad5 = New System.Windows.Forms.Label
        Me.lbTel8 = New System.Windows.Forms.Label
        Me.lbTel5 = New System.Windows.Forms.Label
        Me.lbTel = New System.Windows.Forms.Label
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
        Me.fout1a = New System.Windows.Forms.PictureBox
        Me.goed2a = New System.Windows.Forms.PictureBox
        Me.goed1a = New System.Windows.Forms.PictureBox
        Me.goed3a = New System.Windows.Forms.PictureBox
        Me.lbKlik = New System.Windows.Forms.Label
        Me.evaluatiepanel = New System.Windows.Forms.Panel
        Me.evaluatiepanel1a = New System.Windows.Forms.Panel
        Me.Ev3 = New System.Windows.Forms.Label
        Me.Ev2 = New System.Windows.Forms.Label
        Me.Ev1 = New System.Windows.Forms.Label
        Me.Ev6 = New System.Windows.Forms.Label
        Me.Ev5 = New System.Windows.Forms.Label
        Me.Ev4 = New System.Windows.Forms.Label
        Me.picBlij = New System.Windows.Forms.PictureBox
        Me.picFier = New System.Windows.Forms.PictureBox
        Me.picSip = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbEv1 = New System.Windows.Forms.Label
        Me.lbEv2 = New System.Windows.Forms.Label
        Me.lbEv3 = New System.Windows.Forms.Label
        Me.webpanel = New System.Windows.Forms.Panel
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.btCyronoStop = New System.Windows.Forms.Button
        Me.tbCyrono = New System.Windows.Forms.TextBox
        Me.Cyrono = New System.Windows.Forms.WebBrowser
        Me.naampanel = New System.Windows.Forms.Panel
        Me.tijd = New System.Windows.Forms.Label
        Me.tempo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panelx = New System.Windows.Forms.Panel
        Me.btOK = New System.Windows.Forms.Button
        Me.btSluit = New System.Windows.Forms.Button
        Me.Raad = New System.Windows.Forms.Label
        Me.Naam1 = New System.Windows.Forms.Label
        Me.Naam4 = New System.Windows.Forms.Label
        Me.Naam0 = New System.Windows.Forms.Label
        Me.tbNaam = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.Panel3b4.SuspendLayout()
        Me.Panel3b3.SuspendLayout()
        Me.Panel3b2.SuspendLayout()
        Me.Panel3b1.SuspendLayout()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a.SuspendLayout()
        Me.Panel3b.SuspendLayout()
        Me.Panel3a1.SuspendLayout()
        Me.Panel3a2.SuspendLayout()
        Me.Panel3a3.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.panel1a1.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1e.SuspendLayout()
        Me.Panel1e4.SuspendLayout()
        Me.Panel1e3.SuspendLayout()
        Me.Panel1e2.SuspendLayout()
        Me.Panel1e1.SuspendLayout()
        Me.Panel1c1.SuspendLayout()
        Me.Panel1d.SuspendLayout()
        Me.panel1c.SuspendLayout()
        CType(Me.goed1x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1c2.SuspendLayout()
        Me.Panel02.SuspendLayout()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a6.SuspendLayout()
        Me.Panel2a5.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.evaluatiepanel.SuspendLayout()
        Me.evaluatiepanel1a.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(725, 22)
        Me.mn1.Text = "1. Optellen tot 20 met brug  zonder verwisseling van de termen en ondersteund met" & _
            " getalbeelden."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(725, 22)
        Me.mn2.Text = "2. Optellen tot 20 met brug met verwisseling van de termen en ondersteund met get" & _
            "albeelden."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(725, 22)
        Me.mn3.Text = "3. Optellen tot 20 met brug met schema zonder verwisseling van de termen en met g" & _
            "etalbeelden bij klik om hulp."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(725, 22)
        Me.mn4.Text = "4. Optellen tot 20 met brug met verwisseling van de termen en zonder getalbeelden" & _
            "."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(725, 22)
        Me.mn5.Text = "5. Optellen tot 20 met brug met reeks van 40 oefeningen met tussenstappen en zond" & _
            "er getalbeelden."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(725, 22)
        Me.mn6.Text = "6. Optellen tot 20 met brug met reeks van 40 oefeningen zonder tussenstappen en m" & _
            "et tijdopname."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(725, 22)
        Me.mnStop.Text = "   Stoppen"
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
        Me.goedx.Location = New System.Drawing.Point(900, 646)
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
        Me.foutx.Location = New System.Drawing.Point(930, 646)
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
        Me.Timer100.Interval = 10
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
        Me.webstek.Text = "Alderix Ixnerio"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(870, 625)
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
        Me.Klik0.Text = "10"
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
        Me.Titel.Location = New System.Drawing.Point(302, 18)
        Me.Titel.Name = "Titel"
        Me.Titel.Size = New System.Drawing.Size(283, 42)
        Me.Titel.TabIndex = 5149
        Me.Titel.Text = "Ik doe eerst bij tot 10."
        Me.Titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel03
        '
        Me.Panel03.BackColor = System.Drawing.Color.Moccasin
        Me.Panel03.Controls.Add(Me.Panel3c4)
        Me.Panel03.Controls.Add(Me.Panel3c3)
        Me.Panel03.Controls.Add(Me.Panel3c2)
        Me.Panel03.Controls.Add(Me.Panel3c1)
        Me.Panel03.Controls.Add(Me.Panel3b4)
        Me.Panel03.Controls.Add(Me.Panel3b3)
        Me.Panel03.Controls.Add(Me.Panel3b2)
        Me.Panel03.Controls.Add(Me.Panel3b1)
        Me.Panel03.Controls.Add(Me.Oef40)
        Me.Panel03.Controls.Add(Me.Oef39)
        Me.Panel03.Controls.Add(Me.Oef38)
        Me.Panel03.Controls.Add(Me.Oef37)
        Me.Panel03.Controls.Add(Me.Oef30)
        Me.Panel03.Controls.Add(Me.Oef29)
        Me.Panel03.Controls.Add(Me.Oef28)
        Me.Panel03.Controls.Add(Me.Oef27)
        Me.Panel03.Controls.Add(Me.Oef20)
        Me.Panel03.Controls.Add(Me.Oef19)
        Me.Panel03.Controls.Add(Me.Oef18)
        Me.Panel03.Controls.Add(Me.Oef17)
        Me.Panel03.Controls.Add(Me.Oef10)
        Me.Panel03.Controls.Add(Me.Oef9)
        Me.Panel03.Controls.Add(Me.Oef8)
        Me.Panel03.Controls.Add(Me.Oef7)
        Me.Panel03.Controls.Add(Me.Oef36)
        Me.Panel03.Controls.Add(Me.Oef35)
        Me.Panel03.Controls.Add(Me.Oef34)
        Me.Panel03.Controls.Add(Me.Oef33)
        Me.Panel03.Controls.Add(Me.Oef32)
        Me.Panel03.Controls.Add(Me.Oef26)
        Me.Panel03.Controls.Add(Me.Oef25)
        Me.Panel03.Controls.Add(Me.Oef24)
        Me.Panel03.Controls.Add(Me.Oef23)
        Me.Panel03.Controls.Add(Me.Oef22)
        Me.Panel03.Controls.Add(Me.Oef16)
        Me.Panel03.Controls.Add(Me.info2a)
        Me.Panel03.Controls.Add(Me.Oef15)
        Me.Panel03.Controls.Add(Me.info1a)
        Me.Panel03.Controls.Add(Me.Oef14)
        Me.Panel03.Controls.Add(Me.Oef13)
        Me.Panel03.Controls.Add(Me.Oef12)
        Me.Panel03.Controls.Add(Me.Oef6)
        Me.Panel03.Controls.Add(Me.Oef5)
        Me.Panel03.Controls.Add(Me.Oef4)
        Me.Panel03.Controls.Add(Me.Oef3)
        Me.Panel03.Controls.Add(Me.Oef2)
        Me.Panel03.Controls.Add(Me.Oef31)
        Me.Panel03.Controls.Add(Me.Oef21)
        Me.Panel03.Controls.Add(Me.Oef11)
        Me.Panel03.Controls.Add(Me.Oef1)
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
        Me.Panel03.TabIndex = 4350
        Me.Panel03.Visible = False
        '
        'Panel3c4
        '
        Me.Panel3c4.Controls.Add(Me.Is40)
        Me.Panel3c4.Controls.Add(Me.Is39)
        Me.Panel3c4.Controls.Add(Me.Is38)
        Me.Panel3c4.Controls.Add(Me.Is37)
        Me.Panel3c4.Controls.Add(Me.Is36)
        Me.Panel3c4.Controls.Add(Me.Is35)
        Me.Panel3c4.Controls.Add(Me.Is34)
        Me.Panel3c4.Controls.Add(Me.Is33)
        Me.Panel3c4.Controls.Add(Me.Is32)
        Me.Panel3c4.Controls.Add(Me.Is31)
        Me.Panel3c4.Location = New System.Drawing.Point(652, 75)
        Me.Panel3c4.Name = "Panel3c4"
        Me.Panel3c4.Size = New System.Drawing.Size(42, 385)
        Me.Panel3c4.TabIndex = 4548
        '
        'Is40
        '
        Me.Is40.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is40.ForeColor = System.Drawing.Color.Blue
        Me.Is40.Location = New System.Drawing.Point(0, 352)
        Me.Is40.Name = "Is40"
        Me.Is40.Size = New System.Drawing.Size(40, 30)
        Me.Is40.TabIndex = 4550
        Me.Is40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is39
        '
        Me.Is39.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is39.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is39.ForeColor = System.Drawing.Color.Blue
        Me.Is39.Location = New System.Drawing.Point(0, 315)
        Me.Is39.Name = "Is39"
        Me.Is39.Size = New System.Drawing.Size(40, 30)
        Me.Is39.TabIndex = 4549
        Me.Is39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is38
        '
        Me.Is38.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is38.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is38.ForeColor = System.Drawing.Color.Blue
        Me.Is38.Location = New System.Drawing.Point(0, 278)
        Me.Is38.Name = "Is38"
        Me.Is38.Size = New System.Drawing.Size(40, 30)
        Me.Is38.TabIndex = 4548
        Me.Is38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is37
        '
        Me.Is37.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is37.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is37.ForeColor = System.Drawing.Color.Blue
        Me.Is37.Location = New System.Drawing.Point(0, 241)
        Me.Is37.Name = "Is37"
        Me.Is37.Size = New System.Drawing.Size(40, 30)
        Me.Is37.TabIndex = 4547
        Me.Is37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is36
        '
        Me.Is36.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is36.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is36.ForeColor = System.Drawing.Color.Blue
        Me.Is36.Location = New System.Drawing.Point(0, 204)
        Me.Is36.Name = "Is36"
        Me.Is36.Size = New System.Drawing.Size(40, 30)
        Me.Is36.TabIndex = 4546
        Me.Is36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is35
        '
        Me.Is35.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is35.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is35.ForeColor = System.Drawing.Color.Blue
        Me.Is35.Location = New System.Drawing.Point(0, 150)
        Me.Is35.Name = "Is35"
        Me.Is35.Size = New System.Drawing.Size(40, 30)
        Me.Is35.TabIndex = 4545
        Me.Is35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is34
        '
        Me.Is34.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is34.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is34.ForeColor = System.Drawing.Color.Blue
        Me.Is34.Location = New System.Drawing.Point(0, 113)
        Me.Is34.Name = "Is34"
        Me.Is34.Size = New System.Drawing.Size(40, 30)
        Me.Is34.TabIndex = 4544
        Me.Is34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is33
        '
        Me.Is33.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is33.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is33.ForeColor = System.Drawing.Color.Blue
        Me.Is33.Location = New System.Drawing.Point(0, 76)
        Me.Is33.Name = "Is33"
        Me.Is33.Size = New System.Drawing.Size(40, 30)
        Me.Is33.TabIndex = 4543
        Me.Is33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Is32
        '
        Me.Is32.BackColor = System.Drawing.Color.LemonChiffon
        Me.Is32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
