Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TE_min_TE_mb))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn8 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn9 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.raad3 = New System.Windows.Forms.Label
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.raad0 = New System.Windows.Forms.Label
        Me.btStop = New System.Windows.Forms.Button
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label
        Me.webstek = New System.Windows.Forms.Label
        Me.raad0b = New System.Windows.Forms.Label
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
        Me.lbKlik = New System.Windows.Forms.Label
        Me.btOef = New System.Windows.Forms.Button
        Me.Timer5000 = New System.Windows.Forms.Timer(Me.components)
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.ProcessRapport = New System.Diagnostics.Process
        Me.punten = New System.Windows.Forms.Panel
        Me.lbTel8 = New System.Windows.Forms.Label
        Me.lbTel9 = New System.Windows.Forms.Label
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
        Me.Panel3 = New System.Windows.Forms.Panel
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
        Me.Oef15 = New System.Windows.Forms.Label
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
        Me.raad3a = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.hulp4 = New System.Windows.Forms.Label
        Me.hulp3 = New System.Windows.Forms.Label
        Me.hulp2 = New System.Windows.Forms.Label
        Me.hulp1 = New System.Windows.Forms.Label
        Me.raad2d = New System.Windows.Forms.Label
        Me.raad1d = New System.Windows.Forms.Label
        Me.info1 = New System.Windows.Forms.Label
        Me.fout1d = New System.Windows.Forms.PictureBox
        Me.goed1d = New System.Windows.Forms.PictureBox
        Me.goed2d = New System.Windows.Forms.PictureBox
        Me.goed3d = New System.Windows.Forms.PictureBox
        Me.Panel3a = New System.Windows.Forms.Panel
        Me.een = New System.Windows.Forms.Label
        Me.tien = New System.Windows.Forms.Label
        Me.som1d = New System.Windows.Forms.Label
        Me.som1c = New System.Windows.Forms.Label
        Me.Panel02 = New System.Windows.Forms.Panel
        Me.Panel4a = New System.Windows.Forms.Panel
        Me.fout1 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.goed3 = New System.Windows.Forms.PictureBox
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.lb10 = New System.Windows.Forms.Label
        Me.lb5 = New System.Windows.Forms.Label
        Me.lb9 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lb8 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb7 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb6 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.vak4i = New System.Windows.Forms.Label
        Me.vak3i = New System.Windows.Forms.Label
        Me.vak2i = New System.Windows.Forms.Label
        Me.vak1i = New System.Windows.Forms.Label
        Me.vak4h = New System.Windows.Forms.Label
        Me.vak3h = New System.Windows.Forms.Label
        Me.vak2h = New System.Windows.Forms.Label
        Me.vak1h = New System.Windows.Forms.Label
        Me.vak4g = New System.Windows.Forms.Label
        Me.vak3g = New System.Windows.Forms.Label
        Me.vak2g = New System.Windows.Forms.Label
        Me.vak1g = New System.Windows.Forms.Label
        Me.vak4f = New System.Windows.Forms.Label
        Me.vak3f = New System.Windows.Forms.Label
        Me.vak2f = New System.Windows.Forms.Label
        Me.vak1f = New System.Windows.Forms.Label
        Me.vak4e = New System.Windows.Forms.Label
        Me.vak3e = New System.Windows.Forms.Label
        Me.vak2e = New System.Windows.Forms.Label
        Me.vak1e = New System.Windows.Forms.Label
        Me.vak4d = New System.Windows.Forms.Label
        Me.vak3d = New System.Windows.Forms.Label
        Me.vak2d = New System.Windows.Forms.Label
        Me.vak1d = New System.Windows.Forms.Label
        Me.vak4c = New System.Windows.Forms.Label
        Me.vak3c = New System.Windows.Forms.Label
        Me.vak2c = New System.Windows.Forms.Label
        Me.vak1c = New System.Windows.Forms.Label
        Me.vak4b = New System.Windows.Forms.Label
        Me.vak3b = New System.Windows.Forms.Label
        Me.vak2b = New System.Windows.Forms.Label
        Me.vak1b = New System.Windows.Forms.Label
        Me.vak4a = New System.Windows.Forms.Label
        Me.vak3a = New System.Windows.Forms.Label
        Me.vak2a = New System.Windows.Forms.Label
        Me.vak1a = New System.Windows.Forms.Label
        Me.lb9a = New System.Windows.Forms.Label
        Me.lb8a = New System.Windows.Forms.Label
        Me.lb6a = New System.Windows.Forms.Label
        Me.lb5a = New System.Windows.Forms.Label
        Me.lb7a = New System.Windows.Forms.Label
        Me.lb4a = New System.Windows.Forms.Label
        Me.lb3a = New System.Windows.Forms.Label
        Me.lb2a = New System.Windows.Forms.Label
        Me.lb1a = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel01a = New System.Windows.Forms.Panel
        Me.raadx = New System.Windows.Forms.Label
        Me.raam2 = New System.Windows.Forms.Label
        Me.raam3 = New System.Windows.Forms.Label
        Me.raam1 = New System.Windows.Forms.Label
        Me.raam4 = New System.Windows.Forms.Label
        Me.stok2a = New System.Windows.Forms.Label
        Me.stok1a = New System.Windows.Forms.Label
        Me.Panel1b = New System.Windows.Forms.Panel
        Me.tien1b = New System.Windows.Forms.Label
        Me.een10b = New System.Windows.Forms.Label
        Me.een2b = New System.Windows.Forms.Label
        Me.een8b = New System.Windows.Forms.Label
        Me.een4b = New System.Windows.Forms.Label
        Me.een6b = New System.Windows.Forms.Label
        Me.een5b = New System.Windows.Forms.Label
        Me.een7b = New System.Windows.Forms.Label
        Me.een3b = New System.Windows.Forms.Label
        Me.een9b = New System.Windows.Forms.Label
        Me.tien4b = New System.Windows.Forms.Label
        Me.tien3b = New System.Windows.Forms.Label
        Me.tien2b = New System.Windows.Forms.Label
        Me.tien5b = New System.Windows.Forms.Label
        Me.een1b = New System.Windows.Forms.Label
        Me.tien9b = New System.Windows.Forms.Label
        Me.tien8b = New System.Windows.Forms.Label
        Me.tien6b = New System.Windows.Forms.Label
        Me.tien7b = New System.Windows.Forms.Label
        Me.tien10b = New System.Windows.Forms.Label
        Me.Panel1a = New System.Windows.Forms.Panel
        Me.tien1a = New System.Windows.Forms.Label
        Me.een2a = New System.Windows.Forms.Label
        Me.een10a = New System.Windows.Forms.Label
        Me.een8a = New System.Windows.Forms.Label
        Me.een9a = New System.Windows.Forms.Label
        Me.een7a = New System.Windows.Forms.Label
        Me.een5a = New System.Windows.Forms.Label
        Me.een6a = New System.Windows.Forms.Label
        Me.een3a = New System.Windows.Forms.Label
        Me.een4a = New System.Windows.Forms.Label
        Me.tien2a = New System.Windows.Forms.Label
        Me.een1a = New System.Windows.Forms.Label
        Me.tien3a = New System.Windows.Forms.Label
        Me.tien9a = New System.Windows.Forms.Label
        Me.tien8a = New System.Windows.Forms.Label
        Me.tien6a = New System.Windows.Forms.Label
        Me.tien7a = New System.Windows.Forms.Label
        Me.tien5a = New System.Windows.Forms.Label
        Me.tien4a = New System.Windows.Forms.Label
        Me.tien10a = New System.Windows.Forms.Label
        Me.streep2 = New System.Windows.Forms.Label
        Me.streep1 = New System.Windows.Forms.Label
        Me.en4 = New System.Windows.Forms.Label
        Me.en3 = New System.Windows.Forms.Label
        Me.picy = New System.Windows.Forms.PictureBox
        Me.picx = New System.Windows.Forms.PictureBox
        Me.plus1 = New System.Windows.Forms.Label
        Me.min2 = New System.Windows.Forms.Label
        Me.min1 = New System.Windows.Forms.Label
        Me.min3 = New System.Windows.Forms.Label
        Me.goed3a = New System.Windows.Forms.PictureBox
        Me.goed1a = New System.Windows.Forms.PictureBox
        Me.goed2a = New System.Windows.Forms.PictureBox
        Me.fout1a = New System.Windows.Forms.PictureBox
        Me.spl3 = New System.Windows.Forms.Label
        Me.stok3c = New System.Windows.Forms.Label
        Me.stok2c = New System.Windows.Forms.Label
        Me.stok1c = New System.Windows.Forms.Label
        Me.spl1 = New System.Windows.Forms.Label
        Me.stok4b = New System.Windows.Forms.Label
        Me.stok2b = New System.Windows.Forms.Label
        Me.stok3b = New System.Windows.Forms.Label
        Me.stok1b = New System.Windows.Forms.Label
        Me.spl2 = New System.Windows.Forms.Label
        Me.is1 = New System.Windows.Forms.Label
        Me.Panel1b3 = New System.Windows.Forms.Panel
        Me.som2b = New System.Windows.Forms.Label
        Me.som2a = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1b2 = New System.Windows.Forms.Panel
        Me.som1b = New System.Windows.Forms.Label
        Me.som1a = New System.Windows.Forms.Label
        Me.Panel1b1 = New System.Windows.Forms.Panel
        Me.som3b = New System.Windows.Forms.Label
        Me.som3a = New System.Windows.Forms.Label
        Me.Panel1a3 = New System.Windows.Forms.Panel
        Me.stap0b = New System.Windows.Forms.Label
        Me.stap1b = New System.Windows.Forms.Label
        Me.stap1a = New System.Windows.Forms.Label
        Me.Panel1a2 = New System.Windows.Forms.Panel
        Me.e2 = New System.Windows.Forms.Label
        Me.t2 = New System.Windows.Forms.Label
        Me.Panel1a1 = New System.Windows.Forms.Panel
        Me.e1 = New System.Windows.Forms.Label
        Me.t1 = New System.Windows.Forms.Label
        Me.Panel01b = New System.Windows.Forms.Panel
        Me.goed3b = New System.Windows.Forms.PictureBox
        Me.goed1b = New System.Windows.Forms.PictureBox
        Me.goed2b = New System.Windows.Forms.PictureBox
        Me.fout1b = New System.Windows.Forms.PictureBox
        Me.is1d = New System.Windows.Forms.Label
        Me.is1c = New System.Windows.Forms.Label
        Me.is1b = New System.Windows.Forms.Label
        Me.is1a = New System.Windows.Forms.Label
        Me.stap3 = New System.Windows.Forms.Label
        Me.dus = New System.Windows.Forms.Label
        Me.stap2 = New System.Windows.Forms.Label
        Me.stap1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.e3d = New System.Windows.Forms.Label
        Me.t3d = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.e1d = New System.Windows.Forms.Label
        Me.t1d = New System.Windows.Forms.Label
        Me.min1d = New System.Windows.Forms.Label
        Me.e2d = New System.Windows.Forms.Label
        Me.t2d = New System.Windows.Forms.Label
        Me.Panel2a6 = New System.Windows.Forms.Panel
        Me.e3c = New System.Windows.Forms.Label
        Me.t3c = New System.Windows.Forms.Label
        Me.Panel2a5 = New System.Windows.Forms.Panel
        Me.e3b = New System.Windows.Forms.Label
        Me.t3b = New System.Windows.Forms.Label
        Me.Panel2a4 = New System.Windows.Forms.Panel
        Me.e3a = New System.Windows.Forms.Label
        Me.t3a = New System.Windows.Forms.Label
        Me.Panel2a3 = New System.Windows.Forms.Panel
        Me.e1c = New System.Windows.Forms.Label
        Me.t1c = New System.Windows.Forms.Label
        Me.min1c = New System.Windows.Forms.Label
        Me.e2c = New System.Windows.Forms.Label
        Me.t2c = New System.Windows.Forms.Label
        Me.Panel2a2 = New System.Windows.Forms.Panel
        Me.plus1b = New System.Windows.Forms.Label
        Me.min1b = New System.Windows.Forms.Label
        Me.e1b = New System.Windows.Forms.Label
        Me.t1b = New System.Windows.Forms.Label
        Me.e2b = New System.Windows.Forms.Label
        Me.t2b = New System.Windows.Forms.Label
        Me.Panel2a1 = New System.Windows.Forms.Panel
        Me.e1a = New System.Windows.Forms.Label
        Me.e2a = New System.Windows.Forms.Label
        Me.t1a = New System.Windows.Forms.Label
        Me.min1a = New System.Windows.Forms.Label
        Me.t2a = New System.Windows.Forms.Label
        Me.Panel01c = New System.Windows.Forms.Panel
        Me.goed3c = New System.Windows.Forms.PictureBox
        Me.goed1c = New System.Windows.Forms.PictureBox
        Me.goed2c = New System.Windows.Forms.PictureBox
        Me.fout1c = New System.Windows.Forms.PictureBox
        Me.Panel3a3 = New System.Windows.Forms.Panel
        Me.fase2c = New System.Windows.Forms.Label
        Me.fase1c = New System.Windows.Forms.Label
        Me.Panel3a2 = New System.Windows.Forms.Panel
        Me.fase2b = New System.Windows.Forms.Label
        Me.fase1b = New System.Windows.Forms.Label
        Me.Panel3a1 = New System.Windows.Forms.Panel
        Me.fase2a = New System.Windows.Forms.Label
        Me.fase1a = New System.Windows.Forms.Label
        Me.raad3b = New System.Windows.Forms.Label
        Me.raad1c = New System.Windows.Forms.Label
        Me.raad1b = New System.Windows.Forms.Label
        Me.raad2c = New System.Windows.Forms.Label
        Me.raad2b = New System.Windows.Forms.Label
        Me.raad2a = New System.Windows.Forms.Label
        Me.raad1a = New System.Windows.Forms.Label
        Me.btt = New System.Windows.Forms.Button
        Me.bte = New System.Windows.Forms.Button
        Me.vb = New System.Windows.Forms.Panel
        Me.raad3x = New System.Windows.Forms.Label
        Me.raad4x = New System.Windows.Forms.Label
        Me.raad1x = New System.Windows.Forms.Label
        Me.raad2x = New System.Windows.Forms.Label
        Me.titel = New System.Windows.Forms.Label
        Me.oef = New System.Windows.Forms.Label
        Me.evaluatiepanel = New System.Windows.Forms.Panel
        Me.picBlij = New System.Windows.Forms.PictureBox
        Me.picFier = New System.Windows.Forms.PictureBox
        Me.picSip = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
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
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panelx = New System.Windows.Forms.Panel
        Me.btOK = New System.Windows.Forms.Button
        Me.btSluit = New System.Windows.Forms.Button
        Me.Raad = New System.Windows.Forms.Label
        Me.Naam1 = New System.Windows.Forms.Label
        Me.Naam4 = New System.Windows.Forms.Label
        Me.Naam0 = New System.Windows.Forms.Label
        Me.tbNaam = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Naam3 = New System.Windows.Forms.Label
        Me.tbFam = New System.Windows.Forms.TextBox
        Me.Naam5 = New System.Windows.Forms.Label
        Me.Naam2 = New System.Windows.Forms.Label
        Me.Panely = New System.Windows.Forms.Panel
        Me.pic = New System.Windows.Forms.PictureBox
        Me.voldoende = New System.Windows.Forms.Label
        Me.auteurspanel = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.btSluiten = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel3c4.SuspendLayout()
        Me.Panel3c3.SuspendLayout()
        Me.Panel3c2.SuspendLayout()
        Me.Panel3c1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.fout1d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3d, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.Panel4a.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel01a.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.picy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1b3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1b2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1a3.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        Me.Panel01b.SuspendLayout()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2a6.SuspendLayout()
        Me.Panel2a5.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
        Me.Panel01c.SuspendLayout()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a3.SuspendLayout()
        Me.Panel3a2.SuspendLayout()
        Me.Panel3a1.SuspendLayout()
        Me.vb.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.auteurspanel.SuspendLayout()
        Me.Panel14.SuspendLayout()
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
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mn9, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(762, 22)
        Me.mn1.Text = "1.  Aftrekkingen zoals  85 - 37  in    d r i e    stappen oplossen  met grafisch" & _
            "e voorstelling."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(762, 22)
        Me.mn2.Text = "2.  Aftrekkingen zoals  85 - 37  in    t w e e    stappen oplossen  met gra" & _
            "fische voorstelling."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(762, 22)
        Me.mn3.Text = "3.  Aftrekkingen zoals  85 - 37  in    d r i e    stappen oplossen  met  tuss" & _
            "enbewerkingen  zonder grafische voorstelling."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(762, 22)
        Me.mn4.Text = "4.  Aftrekkingen zoals  85 - 37  in    t w e e    stappen oplossen  met  tuss" & _
            "enbewerkingen  zonder grafische voorstelling."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(762, 22)
        Me.mn5.Text = "5.  Aftrekkingen zoals  85 - 37  in    d r i e    stappen oplossen  met  tuss" & _
            "enuitkomsten  zonder grafische voorstelling."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(762, 22)
        Me.mn6.Text = "6.  Aftrekkingen zoals  85 - 37  in    t w e e    stappen oplossen  met  tuss" & _
            "enuitkomsten  zonder grafische voorstelling."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(762, 22)
        Me.mn7.Text = "7.  Aftrekkingen zoals  85 - 37   koppelen  aan  de  groep  -30   -5    -2"
        '
        'mn8
        '
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(762, 22)
        Me.mn8.Text = "8.  Aftrekkingen zoals  85 - 37   koppelen  aan  de  groep   -40     +3"
        '
        'mn9
        '
        Me.mn9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn9.Name = "mn9"
        Me.mn9.Size = New System.Drawing.Size(762, 22)
        Me.mn9.Text = "9.  Aftrekkingen zoals  85 - 37  invullen in een reeks van 40 oefeningen. "
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(762, 22)
        Me.mnStop.Text = "     Stoppen"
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
        Me.raad3.Location = New System.Drawing.Point(10, 522)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 45)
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
        Me.raad2.Location = New System.Drawing.Point(10, 522)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 45)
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
        Me.raad1.Location = New System.Drawing.Point(10, 522)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 45)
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
        Me.raad0.Location = New System.Drawing.Point(10, 522)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 45)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(890, 630)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(100, 42)
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(912, 639)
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
        Me.foutx.Location = New System.Drawing.Point(942, 639)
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
        'raad0b
        '
        Me.raad0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0b.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0b.ForeColor = System.Drawing.Color.Blue
        Me.raad0b.Location = New System.Drawing.Point(10, 567)
        Me.raad0b.Name = "raad0b"
        Me.raad0b.Size = New System.Drawing.Size(980, 45)
        Me.raad0b.TabIndex = 4323
        Me.raad0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Klik.Location = New System.Drawing.Point(912, 115)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 404)
        Me.Klik.TabIndex = 4355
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
        Me.KlikX.Size = New System.Drawing.Size(61, 400)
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
        Me.Klik9.Location = New System.Drawing.Point(2, 322)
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
        Me.Klik8.Location = New System.Drawing.Point(2, 282)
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
        Me.Klik7.Location = New System.Drawing.Point(2, 242)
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
        Me.Klik6.Location = New System.Drawing.Point(2, 202)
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
        Me.Klik5.Location = New System.Drawing.Point(2, 162)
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
        Me.Klik4.Location = New System.Drawing.Point(2, 122)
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
        Me.Klik3.Location = New System.Drawing.Point(2, 82)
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
        Me.Klik2.Location = New System.Drawing.Point(2, 42)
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
        Me.Klik1.Location = New System.Drawing.Point(2, 2)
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
        Me.Klik0.Location = New System.Drawing.Point(2, 362)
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
        Me.lbKlik.Location = New System.Drawing.Point(894, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TabIndex = 4354
        Me.lbKlik.Text = "Klik op het juiste cijfer."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(890, 613)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(100, 58)
        Me.btOef.TabIndex = 4356
        Me.btOef.Text = "Volgende oefening"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'Timer5000
        '
        Me.Timer5000.Interval = 5000
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4373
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
        Me.uit.TabIndex = 4377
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
        Me.aan.TabIndex = 4376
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
        Me.btUit.TabIndex = 4375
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
        Me.btAan.TabIndex = 4374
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
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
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
        Me.punten.Size = New System.Drawing.Size(848, 41)
        Me.punten.TabIndex = 5126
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
        'lbTel9
        '
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub

End Class
