<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.deel = New System.Windows.Forms.Label()
        Me.min = New System.Windows.Forms.Label()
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
        Me.lbTijd2 = New System.Windows.Forms.Label()
        Me.lbTijd1 = New System.Windows.Forms.Label()
        Me.lbSec = New System.Windows.Forms.Label()
        Me.tChrono = New System.Windows.Forms.Timer(Me.components)
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.lab4 = New System.Windows.Forms.Label()
        Me.lab5 = New System.Windows.Forms.Label()
        Me.lab2 = New System.Windows.Forms.Label()
        Me.lab3 = New System.Windows.Forms.Label()
        Me.lab1 = New System.Windows.Forms.Label()
        Me.lab17 = New System.Windows.Forms.Label()
        Me.lab18 = New System.Windows.Forms.Label()
        Me.lab20 = New System.Windows.Forms.Label()
        Me.lab19 = New System.Windows.Forms.Label()
        Me.lab16 = New System.Windows.Forms.Label()
        Me.lab12 = New System.Windows.Forms.Label()
        Me.lab13 = New System.Windows.Forms.Label()
        Me.lab15 = New System.Windows.Forms.Label()
        Me.lab14 = New System.Windows.Forms.Label()
        Me.lab11 = New System.Windows.Forms.Label()
        Me.lab7 = New System.Windows.Forms.Label()
        Me.lab8 = New System.Windows.Forms.Label()
        Me.lab10 = New System.Windows.Forms.Label()
        Me.lab9 = New System.Windows.Forms.Label()
        Me.lab6 = New System.Windows.Forms.Label()
        Me.Panel08 = New System.Windows.Forms.Panel()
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
        Me.verschil1c = New System.Windows.Forms.Label()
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
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.Panel05 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.is8e = New System.Windows.Forms.Label()
        Me.is6e = New System.Windows.Forms.Label()
        Me.is4e = New System.Windows.Forms.Label()
        Me.is2e = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.prod4ee = New System.Windows.Forms.Label()
        Me.prod4et = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.prod2ee = New System.Windows.Forms.Label()
        Me.prod2et = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.prod3ee = New System.Windows.Forms.Label()
        Me.prod3et = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.prod1ee = New System.Windows.Forms.Label()
        Me.prod1et = New System.Windows.Forms.Label()
        Me.want4e = New System.Windows.Forms.Label()
        Me.want3e = New System.Windows.Forms.Label()
        Me.want2e = New System.Windows.Forms.Label()
        Me.want1e = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.fac8e = New System.Windows.Forms.Label()
        Me.maal4e = New System.Windows.Forms.Label()
        Me.fac7e = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.fac4e = New System.Windows.Forms.Label()
        Me.maal3e = New System.Windows.Forms.Label()
        Me.fac3e = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.fac6e = New System.Windows.Forms.Label()
        Me.maal2e = New System.Windows.Forms.Label()
        Me.fac5e = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.fac2e = New System.Windows.Forms.Label()
        Me.maal1e = New System.Windows.Forms.Label()
        Me.fac1e = New System.Windows.Forms.Label()
        Me.is7e = New System.Windows.Forms.Label()
        Me.is5e = New System.Windows.Forms.Label()
        Me.is3e = New System.Windows.Forms.Label()
        Me.is1e = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.elk2e = New System.Windows.Forms.Label()
        Me.quot4e = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.elk1e = New System.Windows.Forms.Label()
        Me.quot2e = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.keer2e = New System.Windows.Forms.Label()
        Me.quot3e = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.keer1e = New System.Windows.Forms.Label()
        Me.quot1e = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.deeltal4ee = New System.Windows.Forms.Label()
        Me.deeltal4et = New System.Windows.Forms.Label()
        Me.deel2e = New System.Windows.Forms.Label()
        Me.deler4e = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.deeltal2ee = New System.Windows.Forms.Label()
        Me.deeltal2et = New System.Windows.Forms.Label()
        Me.deel1e = New System.Windows.Forms.Label()
        Me.deler2e = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.deeltal3ee = New System.Windows.Forms.Label()
        Me.deeltal3et = New System.Windows.Forms.Label()
        Me.in2e = New System.Windows.Forms.Label()
        Me.deler3e = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.deeltal1ee = New System.Windows.Forms.Label()
        Me.deeltal1et = New System.Windows.Forms.Label()
        Me.in1e = New System.Windows.Forms.Label()
        Me.deler1e = New System.Windows.Forms.Label()
        Me.oef1e = New System.Windows.Forms.Label()
        Me.Panel03 = New System.Windows.Forms.Panel()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.is2c = New System.Windows.Forms.Label()
        Me.is1c = New System.Windows.Forms.Label()
        Me.deeltal0ce = New System.Windows.Forms.Label()
        Me.quot0c = New System.Windows.Forms.Label()
        Me.deeltal0ct = New System.Windows.Forms.Label()
        Me.deler0c = New System.Windows.Forms.Label()
        Me.stap3 = New System.Windows.Forms.Label()
        Me.stap2 = New System.Windows.Forms.Label()
        Me.stap1 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.keer1c = New System.Windows.Forms.Label()
        Me.quot2c = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.deeltal2ce = New System.Windows.Forms.Label()
        Me.deeltal2ct = New System.Windows.Forms.Label()
        Me.deel2c = New System.Windows.Forms.Label()
        Me.deler2c = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.ieder1c = New System.Windows.Forms.Label()
        Me.quot1c = New System.Windows.Forms.Label()
        Me.Panel2b1 = New System.Windows.Forms.Panel()
        Me.deler1c = New System.Windows.Forms.Label()
        Me.deel1c = New System.Windows.Forms.Label()
        Me.deeltal1ce = New System.Windows.Forms.Label()
        Me.deeltal1ct = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.is3d = New System.Windows.Forms.Label()
        Me.want1d = New System.Windows.Forms.Label()
        Me.is2d = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.blij10d = New System.Windows.Forms.PictureBox()
        Me.prod2d1 = New System.Windows.Forms.Label()
        Me.prod2de = New System.Windows.Forms.Label()
        Me.prod2dt = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.blij6d = New System.Windows.Forms.PictureBox()
        Me.prod1d1 = New System.Windows.Forms.Label()
        Me.prod1de = New System.Windows.Forms.Label()
        Me.prod1dt = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.blij9d = New System.Windows.Forms.PictureBox()
        Me.fac4d1 = New System.Windows.Forms.Label()
        Me.fac4d = New System.Windows.Forms.Label()
        Me.maal2d = New System.Windows.Forms.Label()
        Me.fac3d = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.blij5d = New System.Windows.Forms.PictureBox()
        Me.fac2d1 = New System.Windows.Forms.Label()
        Me.fac2d = New System.Windows.Forms.Label()
        Me.maal1d = New System.Windows.Forms.Label()
        Me.fac1d = New System.Windows.Forms.Label()
        Me.Panel2c2 = New System.Windows.Forms.Panel()
        Me.blij4d = New System.Windows.Forms.PictureBox()
        Me.quot2d1 = New System.Windows.Forms.Label()
        Me.ieder1d = New System.Windows.Forms.Label()
        Me.quot2d = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.keer2d = New System.Windows.Forms.Label()
        Me.quot3d = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.blij3d = New System.Windows.Forms.PictureBox()
        Me.deeltal2d1 = New System.Windows.Forms.Label()
        Me.deler2d = New System.Windows.Forms.Label()
        Me.deel2d = New System.Windows.Forms.Label()
        Me.deeltal2de = New System.Windows.Forms.Label()
        Me.deeltal2dt = New System.Windows.Forms.Label()
        Me.Panel2c1 = New System.Windows.Forms.Panel()
        Me.blij8d = New System.Windows.Forms.PictureBox()
        Me.blij7d = New System.Windows.Forms.PictureBox()
        Me.deler3d1 = New System.Windows.Forms.Label()
        Me.deeltal3d1 = New System.Windows.Forms.Label()
        Me.deler3d = New System.Windows.Forms.Label()
        Me.deel3d = New System.Windows.Forms.Label()
        Me.deeltal3de = New System.Windows.Forms.Label()
        Me.deeltal3dt = New System.Windows.Forms.Label()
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
        Me.blij23 = New System.Windows.Forms.PictureBox()
        Me.blij22 = New System.Windows.Forms.PictureBox()
        Me.blij21 = New System.Windows.Forms.PictureBox()
        Me.blij20 = New System.Windows.Forms.PictureBox()
        Me.blij19 = New System.Windows.Forms.PictureBox()
        Me.blij18 = New System.Windows.Forms.PictureBox()
        Me.blij17 = New System.Windows.Forms.PictureBox()
        Me.blij16 = New System.Windows.Forms.PictureBox()
        Me.blij15 = New System.Windows.Forms.PictureBox()
        Me.blij14 = New System.Windows.Forms.PictureBox()
        Me.blij13 = New System.Windows.Forms.PictureBox()
        Me.blij12 = New System.Windows.Forms.PictureBox()
        Me.blij11 = New System.Windows.Forms.PictureBox()
        Me.blij10 = New System.Windows.Forms.PictureBox()
        Me.blij9 = New System.Windows.Forms.PictureBox()
        Me.blij8 = New System.Windows.Forms.PictureBox()
        Me.blij7 = New System.Windows.Forms.PictureBox()
        Me.blij6 = New System.Windows.Forms.PictureBox()
        Me.blij5 = New System.Windows.Forms.PictureBox()
        Me.blij4 = New System.Windows.Forms.PictureBox()
        Me.blij3 = New System.Windows.Forms.PictureBox()
        Me.blij2 = New System.Windows.Forms.PictureBox()
        Me.blij1 = New System.Windows.Forms.PictureBox()
        Me.is1d = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.keer1d = New System.Windows.Forms.Label()
        Me.quot1d = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.blij2d = New System.Windows.Forms.PictureBox()
        Me.blij1d = New System.Windows.Forms.PictureBox()
        Me.deeltal1d1 = New System.Windows.Forms.Label()
        Me.deler1d1 = New System.Windows.Forms.Label()
        Me.deeltal1de = New System.Windows.Forms.Label()
        Me.deeltal1dt = New System.Windows.Forms.Label()
        Me.deel1d = New System.Windows.Forms.Label()
        Me.deler1d = New System.Windows.Forms.Label()
        Me.vb7a = New System.Windows.Forms.Label()
        Me.vb6a = New System.Windows.Forms.Label()
        Me.vb5a = New System.Windows.Forms.Label()
        Me.vb4a = New System.Windows.Forms.Label()
        Me.vb1a = New System.Windows.Forms.Label()
        Me.vb3a = New System.Windows.Forms.Label()
        Me.vb2a = New System.Windows.Forms.Label()
        Me.v7 = New System.Windows.Forms.Label()
        Me.h5 = New System.Windows.Forms.Label()
        Me.h4 = New System.Windows.Forms.Label()
        Me.h3 = New System.Windows.Forms.Label()
        Me.h2 = New System.Windows.Forms.Label()
        Me.v5 = New System.Windows.Forms.Label()
        Me.v6 = New System.Windows.Forms.Label()
        Me.v4 = New System.Windows.Forms.Label()
        Me.v2 = New System.Windows.Forms.Label()
        Me.v3 = New System.Windows.Forms.Label()
        Me.h1 = New System.Windows.Forms.Label()
        Me.v1 = New System.Windows.Forms.Label()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.is1 = New System.Windows.Forms.Label()
        Me.deeltal1e = New System.Windows.Forms.Label()
        Me.deeltal1t = New System.Windows.Forms.Label()
        Me.quot1 = New System.Windows.Forms.Label()
        Me.deler1 = New System.Windows.Forms.Label()
        Me.deel1 = New System.Windows.Forms.Label()
        Me.Panel1b2 = New System.Windows.Forms.Panel()
        Me.fac2 = New System.Windows.Forms.Label()
        Me.fac1 = New System.Windows.Forms.Label()
        Me.maal1 = New System.Windows.Forms.Label()
        Me.Panel1b1 = New System.Windows.Forms.Panel()
        Me.prod1e = New System.Windows.Forms.Label()
        Me.prod1t = New System.Windows.Forms.Label()
        Me.Panel1b3 = New System.Windows.Forms.Panel()
        Me.keer1b = New System.Windows.Forms.Label()
        Me.gelijk1b = New System.Windows.Forms.Label()
        Me.deeltal1be = New System.Windows.Forms.Label()
        Me.deeltal1bt = New System.Windows.Forms.Label()
        Me.quot1b = New System.Windows.Forms.Label()
        Me.deler1b = New System.Windows.Forms.Label()
        Me.in1b = New System.Windows.Forms.Label()
        Me.Panel1a7 = New System.Windows.Forms.Panel()
        Me.is7 = New System.Windows.Forms.Label()
        Me.deeltal7e = New System.Windows.Forms.Label()
        Me.deeltal7t = New System.Windows.Forms.Label()
        Me.quot7 = New System.Windows.Forms.Label()
        Me.deler7 = New System.Windows.Forms.Label()
        Me.deel7 = New System.Windows.Forms.Label()
        Me.Panel1a6 = New System.Windows.Forms.Panel()
        Me.is6 = New System.Windows.Forms.Label()
        Me.deeltal6e = New System.Windows.Forms.Label()
        Me.deeltal6t = New System.Windows.Forms.Label()
        Me.quot6 = New System.Windows.Forms.Label()
        Me.deler6 = New System.Windows.Forms.Label()
        Me.deel6 = New System.Windows.Forms.Label()
        Me.Panel1a5 = New System.Windows.Forms.Panel()
        Me.is5 = New System.Windows.Forms.Label()
        Me.deeltal5e = New System.Windows.Forms.Label()
        Me.deeltal5t = New System.Windows.Forms.Label()
        Me.quot5 = New System.Windows.Forms.Label()
        Me.deler5 = New System.Windows.Forms.Label()
        Me.deel5 = New System.Windows.Forms.Label()
        Me.Panel1a4 = New System.Windows.Forms.Panel()
        Me.is4 = New System.Windows.Forms.Label()
        Me.deeltal4e = New System.Windows.Forms.Label()
        Me.deeltal4t = New System.Windows.Forms.Label()
        Me.quot4 = New System.Windows.Forms.Label()
        Me.deler4 = New System.Windows.Forms.Label()
        Me.deel4 = New System.Windows.Forms.Label()
        Me.Panel1a3 = New System.Windows.Forms.Panel()
        Me.is3 = New System.Windows.Forms.Label()
        Me.deeltal3e = New System.Windows.Forms.Label()
        Me.deeltal3t = New System.Windows.Forms.Label()
        Me.quot3 = New System.Windows.Forms.Label()
        Me.deler3 = New System.Windows.Forms.Label()
        Me.deel3 = New System.Windows.Forms.Label()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.is2 = New System.Windows.Forms.Label()
        Me.deeltal2e = New System.Windows.Forms.Label()
        Me.deeltal2t = New System.Windows.Forms.Label()
        Me.quot2 = New System.Windows.Forms.Label()
        Me.deler2 = New System.Windows.Forms.Label()
        Me.deel2 = New System.Windows.Forms.Label()
        Me.r6 = New System.Windows.Forms.Label()
        Me.r5 = New System.Windows.Forms.Label()
        Me.b6a0 = New System.Windows.Forms.Label()
        Me.b4a0 = New System.Windows.Forms.Label()
        Me.b2a0 = New System.Windows.Forms.Label()
        Me.b7a0 = New System.Windows.Forms.Label()
        Me.b5a0 = New System.Windows.Forms.Label()
        Me.b3a0 = New System.Windows.Forms.Label()
        Me.b1a0 = New System.Windows.Forms.Label()
        Me.clown35 = New System.Windows.Forms.PictureBox()
        Me.clown34 = New System.Windows.Forms.PictureBox()
        Me.clown33 = New System.Windows.Forms.PictureBox()
        Me.clown32 = New System.Windows.Forms.PictureBox()
        Me.clown31 = New System.Windows.Forms.PictureBox()
        Me.clown30 = New System.Windows.Forms.PictureBox()
        Me.clown29 = New System.Windows.Forms.PictureBox()
        Me.clown28 = New System.Windows.Forms.PictureBox()
        Me.clown27 = New System.Windows.Forms.PictureBox()
        Me.clown26 = New System.Windows.Forms.PictureBox()
        Me.clown25 = New System.Windows.Forms.PictureBox()
        Me.clown24 = New System.Windows.Forms.PictureBox()
        Me.clown23 = New System.Windows.Forms.PictureBox()
        Me.clown22 = New System.Windows.Forms.PictureBox()
        Me.clown21 = New System.Windows.Forms.PictureBox()
        Me.clown20 = New System.Windows.Forms.PictureBox()
        Me.clown19 = New System.Windows.Forms.PictureBox()
        Me.clown18 = New System.Windows.Forms.PictureBox()
        Me.clown17 = New System.Windows.Forms.PictureBox()
        Me.clown16 = New System.Windows.Forms.PictureBox()
        Me.clown15 = New System.Windows.Forms.PictureBox()
        Me.clown14 = New System.Windows.Forms.PictureBox()
        Me.clown13 = New System.Windows.Forms.PictureBox()
        Me.clown12 = New System.Windows.Forms.PictureBox()
        Me.clown11 = New System.Windows.Forms.PictureBox()
        Me.clown10 = New System.Windows.Forms.PictureBox()
        Me.clown9 = New System.Windows.Forms.PictureBox()
        Me.clown8 = New System.Windows.Forms.PictureBox()
        Me.clown7 = New System.Windows.Forms.PictureBox()
        Me.clown6 = New System.Windows.Forms.PictureBox()
        Me.clown5 = New System.Windows.Forms.PictureBox()
        Me.clown4 = New System.Windows.Forms.PictureBox()
        Me.clown3 = New System.Windows.Forms.PictureBox()
        Me.clown2 = New System.Windows.Forms.PictureBox()
        Me.clown1 = New System.Windows.Forms.PictureBox()
        Me.b7c = New System.Windows.Forms.Label()
        Me.b7a = New System.Windows.Forms.Label()
        Me.b7b = New System.Windows.Forms.Label()
        Me.b7d = New System.Windows.Forms.Label()
        Me.b6c = New System.Windows.Forms.Label()
        Me.b6a = New System.Windows.Forms.Label()
        Me.b6b = New System.Windows.Forms.Label()
        Me.b6d = New System.Windows.Forms.Label()
        Me.b5c = New System.Windows.Forms.Label()
        Me.b5a = New System.Windows.Forms.Label()
        Me.b5b = New System.Windows.Forms.Label()
        Me.b5d = New System.Windows.Forms.Label()
        Me.b3c = New System.Windows.Forms.Label()
        Me.b3a = New System.Windows.Forms.Label()
        Me.b3b = New System.Windows.Forms.Label()
        Me.b3d = New System.Windows.Forms.Label()
        Me.b4c = New System.Windows.Forms.Label()
        Me.b4a = New System.Windows.Forms.Label()
        Me.b4b = New System.Windows.Forms.Label()
        Me.b4d = New System.Windows.Forms.Label()
        Me.b2c = New System.Windows.Forms.Label()
        Me.b2a = New System.Windows.Forms.Label()
        Me.b2b = New System.Windows.Forms.Label()
        Me.b2d = New System.Windows.Forms.Label()
        Me.b1c = New System.Windows.Forms.Label()
        Me.b1a = New System.Windows.Forms.Label()
        Me.b1b = New System.Windows.Forms.Label()
        Me.b1d = New System.Windows.Forms.Label()
        Me.r3 = New System.Windows.Forms.Label()
        Me.r4 = New System.Windows.Forms.Label()
        Me.r2 = New System.Windows.Forms.Label()
        Me.r1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel00 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.Panel4a = New System.Windows.Forms.Panel()
        Me.l16 = New System.Windows.Forms.Label()
        Me.info = New System.Windows.Forms.Label()
        Me.l7 = New System.Windows.Forms.Label()
        Me.l14 = New System.Windows.Forms.Label()
        Me.l6 = New System.Windows.Forms.Label()
        Me.l8 = New System.Windows.Forms.Label()
        Me.l9 = New System.Windows.Forms.Label()
        Me.l15 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l10 = New System.Windows.Forms.Label()
        Me.l11 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.l4 = New System.Windows.Forms.Label()
        Me.l5 = New System.Windows.Forms.Label()
        Me.l12 = New System.Windows.Forms.Label()
        Me.l13 = New System.Windows.Forms.Label()
        Me.l1 = New System.Windows.Forms.Label()
        Me.info1a = New System.Windows.Forms.Label()
        Me.raad3a = New System.Windows.Forms.Label()
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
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
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.tijd = New System.Windows.Forms.Label()
        Me.tempo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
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
        Me.Timer3000 = New System.Windows.Forms.Timer(Me.components)

        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        '
        'mn0
        '
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mnStop})
        Me.mn0.Name = "mn0"
        Me.mn0.Text = "Menu"
        Me.mn1.Name = "mn1"
        Me.mn1.Text = "1.  Verdelingsdelingen met verzamelingen."
        Me.mn2.Name = "mn2"
        Me.mn2.Text = "2.  Verhoudingsdelingen met verzamelingen."
        Me.mn3.Name = "mn3"
        Me.mn3.Text = "3.  Verdelings- en verhoudingsdelingen met rij plaatjes."
        Me.mn4.Name = "mn4"
        Me.mn4.Text = "4.  Deler en quotiënt omwisselen met rij plaatjes."
        Me.mn5.Name = "mn5"
        Me.mn5.Text = "5.  Oefeningen zoals 15 - 3 - 3 - 3 - 3 - 3 = 0 met de delingen 15 : 5 en 3 in 15."
        Me.mn6.Name = "mn6"
        Me.mn6.Text = "6.  Delingen koppelen aan de passende producten."
        Me.mn7.Name = "mn7"
        Me.mn7.Text = "7.  Oefeningen zoals 15 : 3 en 15 - 3 in confrontatie."
        Me.mn8.Name = "mn8"
        Me.mn8.Text = "8.  Veertig quotiënten invullen met tijdopname."
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Text = "     Stoppen"
        '
        'mnInfo
        '
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.mnRapport, Me.mnWebstek})
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Text = "Info"
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Text = "Auteur"
        Me.mnRapport.Name = "mnRapport"
        Me.mnRapport.Text = "Rapport"
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Text = "Webstek  CYRONO"
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Location = New System.Drawing.Point(740, 0)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(100, 29)
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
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
        Me.auteur1.Location = New System.Drawing.Point(860, 2)
        Me.auteur1.Name = "auteur1"
        Me.auteur1.Size = New System.Drawing.Size(24, 24)
        Me.auteur1.Text = "©"
        '
        'webstek
        '
        Me.webstek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webstek.Location = New System.Drawing.Point(885, 2)
        Me.webstek.Name = "webstek"
        Me.webstek.Size = New System.Drawing.Size(100, 24)
        Me.webstek.Text = "Webstek"
        '
        'raad3
        '
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.raad3.ForeColor = System.Drawing.Color.Red
        Me.raad3.Location = New System.Drawing.Point(13, 565)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(878, 50)
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.raad2.ForeColor = System.Drawing.Color.Purple
        Me.raad2.Location = New System.Drawing.Point(13, 565)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(878, 50)
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(13, 565)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(878, 50)
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad0
        '
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.raad0.ForeColor = System.Drawing.Color.Blue
        Me.raad0.Location = New System.Drawing.Point(13, 565)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(878, 50)
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbKlik
        '
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(900, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(90, 62)
        Me.lbKlik.Text = "Klik op het juiste antwoord."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik
        '
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.deel)
        Me.Klik.Controls.Add(Me.min)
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
        Me.Klik.Location = New System.Drawing.Point(916, 96)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 508)
        '
        'KlikX
        '
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(61, 504)
        Me.KlikX.Visible = False
        '
        'deel
        '
        Me.deel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.deel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.deel.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel.ForeColor = System.Drawing.Color.White
        Me.deel.Location = New System.Drawing.Point(2, 422)
        Me.deel.Name = "deel"
        Me.deel.Size = New System.Drawing.Size(61, 42)
        Me.deel.Text = ":"
        Me.deel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'min
        '
        Me.min.BackColor = System.Drawing.SystemColors.HotTrack
        Me.min.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.min.Cursor = System.Windows.Forms.Cursors.Hand
        Me.min.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.ForeColor = System.Drawing.Color.White
        Me.min.Location = New System.Drawing.Point(2, 464)
        Me.min.Name = "min"
        Me.min.Size = New System.Drawing.Size(61, 42)
        Me.min.Text = "-"
        Me.min.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 380)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 42)
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 338)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 42)
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 296)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 42)
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik6
        '
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 254)
        Me.Klik6.Name = "Klik6"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub


    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents deel As System.Windows.Forms.Label
    Friend WithEvents min As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents lbTijd2 As System.Windows.Forms.Label
    Friend WithEvents lbTijd1 As System.Windows.Forms.Label
    Friend WithEvents lbSec As System.Windows.Forms.Label
    Friend WithEvents tChrono As System.Windows.Forms.Timer
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents lab4 As System.Windows.Forms.Label
    Friend WithEvents lab5 As System.Windows.Forms.Label
    Friend WithEvents lab2 As System.Windows.Forms.Label
    Friend WithEvents lab3 As System.Windows.Forms.Label
    Friend WithEvents lab1 As System.Windows.Forms.Label
    Friend WithEvents lab17 As System.Windows.Forms.Label
    Friend WithEvents lab18 As System.Windows.Forms.Label
    Friend WithEvents lab20 As System.Windows.Forms.Label
    Friend WithEvents lab19 As System.Windows.Forms.Label
    Friend WithEvents lab16 As System.Windows.Forms.Label
    Friend WithEvents lab12 As System.Windows.Forms.Label
    Friend WithEvents lab13 As System.Windows.Forms.Label
    Friend WithEvents lab15 As System.Windows.Forms.Label
    Friend WithEvents lab14 As System.Windows.Forms.Label
    Friend WithEvents lab11 As System.Windows.Forms.Label
    Friend WithEvents lab7 As System.Windows.Forms.Label
    Friend WithEvents lab8 As System.Windows.Forms.Label
    Friend WithEvents lab10 As System.Windows.Forms.Label
    Friend WithEvents lab9 As System.Windows.Forms.Label
    Friend WithEvents lab6 As System.Windows.Forms.Label
    Friend WithEvents Panel08 As System.Windows.Forms.Panel
    Friend WithEvents oefx As System.Windows.Forms.Label
    Friend WithEvents oef0 As System.Windows.Forms.Label
    Friend WithEvents v40 As System.Windows.Forms.Label
    Friend WithEvents v39 As System.Windows.Forms.Label
    Friend WithEvents v38 As System.Windows.Forms.Label
    Friend WithEvents v37 As System.Windows.Forms.Label
    Friend WithEvents v36 As System.Windows.Forms.Label
    Friend WithEvents v35 As System.Windows.Forms.Label
    Friend WithEvents v34 As System.Windows.Forms.Label
    Friend WithEvents v33 As System.Windows.Forms.Label
    Friend WithEvents v32 As System.Windows.Forms.Label
    Friend WithEvents v31 As System.Windows.Forms.Label
    Friend WithEvents v30 As System.Windows.Forms.Label
    Friend WithEvents v29 As System.Windows.Forms.Label
    Friend WithEvents v28 As System.Windows.Forms.Label
    Friend WithEvents v27 As System.Windows.Forms.Label
    Friend WithEvents v26 As System.Windows.Forms.Label
    Friend WithEvents v25 As System.Windows.Forms.Label
    Friend WithEvents v24 As System.Windows.Forms.Label
    Friend WithEvents v23 As System.Windows.Forms.Label
    Friend WithEvents v22 As System.Windows.Forms.Label
    Friend WithEvents v21 As System.Windows.Forms.Label
    Friend WithEvents v20 As System.Windows.Forms.Label
    Friend WithEvents v19 As System.Windows.Forms.Label
    Friend WithEvents v18 As System.Windows.Forms.Label
    Friend WithEvents v17 As System.Windows.Forms.Label
    Friend WithEvents v16 As System.Windows.Forms.Label
    Friend WithEvents v15 As System.Windows.Forms.Label
    Friend WithEvents v14 As System.Windows.Forms.Label
    Friend WithEvents v13 As System.Windows.Forms.Label
    Friend WithEvents v12 As System.Windows.Forms.Label
    Friend WithEvents v11 As System.Windows.Forms.Label
    Friend WithEvents p10 As System.Windows.Forms.Label
    Friend WithEvents p9 As System.Windows.Forms.Label
    Friend WithEvents p8 As System.Windows.Forms.Label
    Friend WithEvents p7 As System.Windows.Forms.Label
    Friend WithEvents p6 As System.Windows.Forms.Label
    Friend WithEvents p5 As System.Windows.Forms.Label
    Friend WithEvents p4 As System.Windows.Forms.Label
    Friend WithEvents p3 As System.Windows.Forms.Label
    Friend WithEvents p2 As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.Label
    Friend WithEvents Panel4a1 As System.Windows.Forms.Panel
    Friend WithEvents verschil1c As System.Windows.Forms.Label
    Friend WithEvents oef40 As System.Windows.Forms.Label
    Friend WithEvents oef39 As System.Windows.Forms.Label
    Friend WithEvents oef38 As System.Windows.Forms.Label
    Friend WithEvents oef37 As System.Windows.Forms.Label
    Friend WithEvents oef36 As System.Windows.Forms.Label
    Friend WithEvents oef35 As System.Windows.Forms.Label
    Friend WithEvents oef34 As System.Windows.Forms.Label
    Friend WithEvents oef33 As System.Windows.Forms.Label
    Friend WithEvents oef32 As System.Windows.Forms.Label
    Friend WithEvents oef31 As System.Windows.Forms.Label
    Friend WithEvents oef30 As System.Windows.Forms.Label
    Friend WithEvents oef29 As System.Windows.Forms.Label
    Friend WithEvents oef28 As System.Windows.Forms.Label
    Friend WithEvents oef27 As System.Windows.Forms.Label
    Friend WithEvents oef26 As System.Windows.Forms.Label
    Friend WithEvents oef25 As System.Windows.Forms.Label
    Friend WithEvents oef24 As System.Windows.Forms.Label
    Friend WithEvents oef23 As System.Windows.Forms.Label
    Friend WithEvents oef22 As System.Windows.Forms.Label
    Friend WithEvents oef21 As System.Windows.Forms.Label
    Friend WithEvents oef11 As System.Windows.Forms.Label
    Friend WithEvents oef12 As System.Windows.Forms.Label
    Friend WithEvents oef13 As System.Windows.Forms.Label
    Friend WithEvents oef14 As System.Windows.Forms.Label
    Friend WithEvents oef15 As System.Windows.Forms.Label
    Friend WithEvents oef20 As System.Windows.Forms.Label
    Friend WithEvents oef19 As System.Windows.Forms.Label
    Friend WithEvents oef18 As System.Windows.Forms.Label
    Friend WithEvents oef17 As System.Windows.Forms.Label
    Friend WithEvents oef16 As System.Windows.Forms.Label
    Friend WithEvents oef10 As System.Windows.Forms.Label
    Friend WithEvents oef9 As System.Windows.Forms.Label
    Friend WithEvents oef8 As System.Windows.Forms.Label
    Friend WithEvents oef7 As System.Windows.Forms.Label
    Friend WithEvents oef6 As System.Windows.Forms.Label
    Friend WithEvents oef5 As System.Windows.Forms.Label
    Friend WithEvents oef4 As System.Windows.Forms.Label
    Friend WithEvents oef3 As System.Windows.Forms.Label
    Friend WithEvents oef2 As System.Windows.Forms.Label
    Friend WithEvents oef1 As System.Windows.Forms.Label
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents Panel05 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents is8e As System.Windows.Forms.Label
    Friend WithEvents is6e As System.Windows.Forms.Label
    Friend WithEvents is4e As System.Windows.Forms.Label
    Friend WithEvents is2e As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents prod4ee As System.Windows.Forms.Label
    Friend WithEvents prod4et As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents prod2ee As System.Windows.Forms.Label
    Friend WithEvents prod2et As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents prod3ee As System.Windows.Forms.Label
    Friend WithEvents prod3et As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents prod1ee As System.Windows.Forms.Label
    Friend WithEvents prod1et As System.Windows.Forms.Label
    Friend WithEvents want4e As System.Windows.Forms.Label
    Friend WithEvents want3e As System.Windows.Forms.Label
    Friend WithEvents want2e As System.Windows.Forms.Label
    Friend WithEvents want1e As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents fac8e As System.Windows.Forms.Label
    Friend WithEvents maal4e As System.Windows.Forms.Label
    Friend WithEvents fac7e As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents fac4e As System.Windows.Forms.Label
    Friend WithEvents maal3e As System.Windows.Forms.Label
    Friend WithEvents fac3e As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents fac6e As System.Windows.Forms.Label
    Friend WithEvents maal2e As System.Windows.Forms.Label
    Friend WithEvents fac5e As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents fac2e As System.Windows.Forms.Label
    Friend WithEvents maal1e As System.Windows.Forms.Label
    Friend WithEvents fac1e As System.Windows.Forms.Label
    Friend WithEvents is7e As System.Windows.Forms.Label
    Friend WithEvents is5e As System.Windows.Forms.Label
    Friend WithEvents is3e As System.Windows.Forms.Label
    Friend WithEvents is1e As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents elk2e As System.Windows.Forms.Label
    Friend WithEvents quot4e As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents elk1e As System.Windows.Forms.Label
    Friend WithEvents quot2e As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents keer2e As System.Windows.Forms.Label
    Friend WithEvents quot3e As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents keer1e As System.Windows.Forms.Label
    Friend WithEvents quot1e As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents deeltal4ee As System.Windows.Forms.Label
    Friend WithEvents deeltal4et As System.Windows.Forms.Label
    Friend WithEvents deel2e As System.Windows.Forms.Label
    Friend WithEvents deler4e As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents deeltal2ee As System.Windows.Forms.Label
    Friend WithEvents deeltal2et As System.Windows.Forms.Label
    Friend WithEvents deel1e As System.Windows.Forms.Label
    Friend WithEvents deler2e As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents deeltal3ee As System.Windows.Forms.Label
    Friend WithEvents deeltal3et As System.Windows.Forms.Label
    Friend WithEvents in2e As System.Windows.Forms.Label
    Friend WithEvents deler3e As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents deeltal1ee As System.Windows.Forms.Label
    Friend WithEvents deeltal1et As System.Windows.Forms.Label
    Friend WithEvents in1e As System.Windows.Forms.Label
    Friend WithEvents deler1e As System.Windows.Forms.Label
    Friend WithEvents oef1e As System.Windows.Forms.Label
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents is2c As System.Windows.Forms.Label
    Friend WithEvents is1c As System.Windows.Forms.Label
    Friend WithEvents deeltal0ce As System.Windows.Forms.Label
    Friend WithEvents quot0c As System.Windows.Forms.Label
    Friend WithEvents deeltal0ct As System.Windows.Forms.Label
    Friend WithEvents deler0c As System.Windows.Forms.Label
    Friend WithEvents stap3 As System.Windows.Forms.Label
    Friend WithEvents stap2 As System.Windows.Forms.Label
    Friend WithEvents stap1 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents keer1c As System.Windows.Forms.Label
    Friend WithEvents quot2c As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents deeltal2ce As System.Windows.Forms.Label
    Friend WithEvents deeltal2ct As System.Windows.Forms.Label
    Friend WithEvents deel2c As System.Windows.Forms.Label
    Friend WithEvents deler2c As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents ieder1c As System.Windows.Forms.Label
    Friend WithEvents quot1c As System.Windows.Forms.Label
    Friend WithEvents Panel2b1 As System.Windows.Forms.Panel
    Friend WithEvents deler1c As System.Windows.Forms.Label
    Friend WithEvents deel1c As System.Windows.Forms.Label
    Friend WithEvents deeltal1ce As System.Windows.Forms.Label
    Friend WithEvents deeltal1ct As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents is3d As System.Windows.Forms.Label
    Friend WithEvents want1d As System.Windows.Forms.Label
    Friend WithEvents is2d As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents blij10d As System.Windows.Forms.PictureBox
    Friend WithEvents prod2d1 As System.Windows.Forms.Label
    Friend WithEvents prod2de As System.Windows.Forms.Label
    Friend WithEvents prod2dt As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents blij6d As System.Windows.Forms.PictureBox
    Friend WithEvents prod1d1 As System.Windows.Forms.Label
    Friend WithEvents prod1de As System.Windows.Forms.Label
    Friend WithEvents prod1dt As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents blij9d As System.Windows.Forms.PictureBox
    Friend WithEvents fac4d1 As System.Windows.Forms.Label
    Friend WithEvents fac4d As System.Windows.Forms.Label
    Friend WithEvents maal2d As System.Windows.Forms.Label
    Friend WithEvents fac3d As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents blij5d As System.Windows.Forms.PictureBox
    Friend WithEvents fac2d1 As System.Windows.Forms.Label
    Friend WithEvents fac2d As System.Windows.Forms.Label
    Friend WithEvents maal1d As System.Windows.Forms.Label
    Friend WithEvents fac1d As System.Windows.Forms.Label
    Friend WithEvents Panel2c2 As System.Windows.Forms.Panel
    Friend WithEvents blij4d As System.Windows.Forms.PictureBox
    Friend WithEvents quot2d1 As System.Windows.Forms.Label
    Friend WithEvents ieder1d As System.Windows.Forms.Label
    Friend WithEvents quot2d As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents keer2d As System.Windows.Forms.Label
    Friend WithEvents quot3d As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents blij3d As System.Windows.Forms.PictureBox
    Friend WithEvents deeltal2d1 As System.Windows.Forms.Label
    Friend WithEvents deler2d As System.Windows.Forms.Label
    Friend WithEvents deel2d As System.Windows.Forms.Label
    Friend WithEvents deeltal2de As System.Windows.Forms.Label
    Friend WithEvents deeltal2dt As System.Windows.Forms.Label
    Friend WithEvents Panel2c1 As System.Windows.Forms.Panel
    Friend WithEvents blij8d As System.Windows.Forms.PictureBox
    Friend WithEvents blij7d As System.Windows.Forms.PictureBox
    Friend WithEvents deler3d1 As System.Windows.Forms.Label
    Friend WithEvents deeltal3d1 As System.Windows.Forms.Label
    Friend WithEvents deler3d As System.Windows.Forms.Label
    Friend WithEvents deel3d As System.Windows.Forms.Label
    Friend WithEvents deeltal3de As System.Windows.Forms.Label
    Friend WithEvents deeltal3dt As System.Windows.Forms.Label
    Friend WithEvents blij35 As System.Windows.Forms.PictureBox
    Friend WithEvents blij34 As System.Windows.Forms.PictureBox
    Friend WithEvents blij33 As System.Windows.Forms.PictureBox
    Friend WithEvents blij32 As System.Windows.Forms.PictureBox
    Friend WithEvents blij31 As System.Windows.Forms.PictureBox
    Friend WithEvents blij30 As System.Windows.Forms.PictureBox
    Friend WithEvents blij29 As System.Windows.Forms.PictureBox
    Friend WithEvents blij28 As System.Windows.Forms.PictureBox
    Friend WithEvents blij27 As System.Windows.Forms.PictureBox
    Friend WithEvents blij26 As System.Windows.Forms.PictureBox
    Friend WithEvents blij25 As System.Windows.Forms.PictureBox
    Friend WithEvents blij24 As System.Windows.Forms.PictureBox
    Friend WithEvents blij23 As System.Windows.Forms.PictureBox
    Friend WithEvents blij22 As System.Windows.Forms.PictureBox
    Friend WithEvents blij21 As System.Windows.Forms.PictureBox
    Friend WithEvents blij20 As System.Windows.Forms.PictureBox
    Friend WithEvents blij19 As System.Windows.Forms.PictureBox
    Friend WithEvents blij18 As System.Windows.Forms.PictureBox
    Friend WithEvents blij17 As System.Windows.Forms.PictureBox
    Friend WithEvents blij16 As System.Windows.Forms.PictureBox
    Friend WithEvents blij15 As System.Windows.Forms.PictureBox
    Friend WithEvents blij14 As System.Windows.Forms.PictureBox
    Friend WithEvents blij13 As System.Windows.Forms.PictureBox
    Friend WithEvents blij12 As System.Windows.Forms.PictureBox
    Friend WithEvents blij11 As System.Windows.Forms.PictureBox
    Friend WithEvents blij10 As System.Windows.Forms.PictureBox
    Friend WithEvents blij9 As System.Windows.Forms.PictureBox
    Friend WithEvents blij8 As System.Windows.Forms.PictureBox
    Friend WithEvents blij7 As System.Windows.Forms.PictureBox
    Friend WithEvents blij6 As System.Windows.Forms.PictureBox
    Friend WithEvents blij5 As System.Windows.Forms.PictureBox
    Friend WithEvents blij4 As System.Windows.Forms.PictureBox
    Friend WithEvents blij3 As System.Windows.Forms.PictureBox
    Friend WithEvents blij2 As System.Windows.Forms.PictureBox
    Friend WithEvents blij1 As System.Windows.Forms.PictureBox
    Friend WithEvents is1d As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents keer1d As System.Windows.Forms.Label
    Friend WithEvents quot1d As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents blij2d As System.Windows.Forms.PictureBox
    Friend WithEvents blij1d As System.Windows.Forms.PictureBox
    Friend WithEvents deeltal1d1 As System.Windows.Forms.Label
    Friend WithEvents deler1d1 As System.Windows.Forms.Label
    Friend WithEvents deeltal1de As System.Windows.Forms.Label
    Friend WithEvents deeltal1dt As System.Windows.Forms.Label
    Friend WithEvents deel1d As System.Windows.Forms.Label
    Friend WithEvents deler1d As System.Windows.Forms.Label
    Friend WithEvents vb7a As System.Windows.Forms.Label
    Friend WithEvents vb6a As System.Windows.Forms.Label
    Friend WithEvents vb5a As System.Windows.Forms.Label
    Friend WithEvents vb4a As System.Windows.Forms.Label
    Friend WithEvents vb1a As System.Windows.Forms.Label
    Friend WithEvents vb3a As System.Windows.Forms.Label
    Friend WithEvents vb2a As System.Windows.Forms.Label
    Friend WithEvents v7 As System.Windows.Forms.Label
    Friend WithEvents h5 As System.Windows.Forms.Label
    Friend WithEvents h4 As System.Windows.Forms.Label
    Friend WithEvents h3 As System.Windows.Forms.Label
    Friend WithEvents h2 As System.Windows.Forms.Label
    Friend WithEvents v5 As System.Windows.Forms.Label
    Friend WithEvents v6 As System.Windows.Forms.Label
    Friend WithEvents v4 As System.Windows.Forms.Label
    Friend WithEvents v2 As System.Windows.Forms.Label
    Friend WithEvents v3 As System.Windows.Forms.Label
    Friend WithEvents h1 As System.Windows.Forms.Label
    Friend WithEvents v1 As System.Windows.Forms.Label
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a1 As System.Windows.Forms.Panel
    Friend WithEvents is1 As System.Windows.Forms.Label
    Friend WithEvents deeltal1e As System.Windows.Forms.Label
    Friend WithEvents deeltal1t As System.Windows.Forms.Label
    Friend WithEvents quot1 As System.Windows.Forms.Label
    Friend WithEvents deler1 As System.Windows.Forms.Label
    Friend WithEvents deel1 As System.Windows.Forms.Label
    Friend WithEvents Panel1b2 As System.Windows.Forms.Panel
    Friend WithEvents fac2 As System.Windows.Forms.Label
    Friend WithEvents fac1 As System.Windows.Forms.Label
    Friend WithEvents maal1 As System.Windows.Forms.Label
    Friend WithEvents Panel1b1 As System.Windows.Forms.Panel
    Friend WithEvents prod1e As System.Windows.Forms.Label
    Friend WithEvents prod1t As System.Windows.Forms.Label
    Friend WithEvents Panel1b3 As System.Windows.Forms.Panel
    Friend WithEvents keer1b As System.Windows.Forms.Label
    Friend WithEvents gelijk1b As System.Windows.Forms.Label
    Friend WithEvents deeltal1be As System.Windows.Forms.Label
    Friend WithEvents deeltal1bt As System.Windows.Forms.Label
    Friend WithEvents quot1b As System.Windows.Forms.Label
    Friend WithEvents deler1b As System.Windows.Forms.Label
    Friend WithEvents in1b As System.Windows.Forms.Label
    Friend WithEvents Panel1a7 As System.Windows.Forms.Panel
    Friend WithEvents is7 As System.Windows.Forms.Label
    Friend WithEvents deeltal7e As System.Windows.Forms.Label
    Friend WithEvents deeltal7t As System.Windows.Forms.Label
    Friend WithEvents quot7 As System.Windows.Forms.Label
    Friend WithEvents deler7 As System.Windows.Forms.Label
    Friend WithEvents deel7 As System.Windows.Forms.Label
    Friend WithEvents Panel1a6 As System.Windows.Forms.Panel
    Friend WithEvents is6 As System.Windows.Forms.Label
    Friend WithEvents deeltal6e As System.Windows.Forms.Label
    Friend WithEvents deeltal6t As System.Windows.Forms.Label
    Friend WithEvents quot6 As System.Windows.Forms.Label
    Friend WithEvents deler6 As System.Windows.Forms.Label
    Friend WithEvents deel6 As System.Windows.Forms.Label
    Friend WithEvents Panel1a5 As System.Windows.Forms.Panel
    Friend WithEvents is5 As System.Windows.Forms.Label
    Friend WithEvents deeltal5e As System.Windows.Forms.Label
    Friend WithEvents deeltal5t As System.Windows.Forms.Label
    Friend WithEvents quot5 As System.Windows.Forms.Label
    Friend WithEvents deler5 As System.Windows.Forms.Label
    Friend WithEvents deel5 As System.Windows.Forms.Label
    Friend WithEvents Panel1a4 As System.Windows.Forms.Panel
    Friend WithEvents is4 As System.Windows.Forms.Label
    Friend WithEvents deeltal4e As System.Windows.Forms.Label
    Friend WithEvents deeltal4t As System.Windows.Forms.Label
    Friend WithEvents quot4 As System.Windows.Forms.Label
    Friend WithEvents deler4 As System.Windows.Forms.Label
    Friend WithEvents deel4 As System.Windows.Forms.Label
    Friend WithEvents Panel1a3 As System.Windows.Forms.Panel
    Friend WithEvents is3 As System.Windows.Forms.Label
    Friend WithEvents deeltal3e As System.Windows.Forms.Label
    Friend WithEvents deeltal3t As System.Windows.Forms.Label
    Friend WithEvents quot3 As System.Windows.Forms.Label
    Friend WithEvents deler3 As System.Windows.Forms.Label
    Friend WithEvents deel3 As System.Windows.Forms.Label
    Friend WithEvents Panel1a2 As System.Windows.Forms.Panel
    Friend WithEvents is2 As System.Windows.Forms.Label
    Friend WithEvents deeltal2e As System.Windows.Forms.Label
    Friend WithEvents deeltal2t As System.Windows.Forms.Label
    Friend WithEvents quot2 As System.Windows.Forms.Label
    Friend WithEvents deler2 As System.Windows.Forms.Label
    Friend WithEvents deel2 As System.Windows.Forms.Label
    Friend WithEvents r6 As System.Windows.Forms.Label
    Friend WithEvents r5 As System.Windows.Forms.Label
    Friend WithEvents b6a0 As System.Windows.Forms.Label
    Friend WithEvents b4a0 As System.Windows.Forms.Label
    Friend WithEvents b2a0 As System.Windows.Forms.Label
    Friend WithEvents b7a0 As System.Windows.Forms.Label
    Friend WithEvents b5a0 As System.Windows.Forms.Label
    Friend WithEvents b3a0 As System.Windows.Forms.Label
    Friend WithEvents b1a0 As System.Windows.Forms.Label
    Friend WithEvents clown35 As System.Windows.Forms.PictureBox
    Friend WithEvents clown34 As System.Windows.Forms.PictureBox
    Friend WithEvents clown33 As System.Windows.Forms.PictureBox
    Friend WithEvents clown32 As System.Windows.Forms.PictureBox
    Friend WithEvents clown31 As System.Windows.Forms.PictureBox
    Friend WithEvents clown30 As System.Windows.Forms.PictureBox
    Friend WithEvents clown29 As System.Windows.Forms.PictureBox
    Friend WithEvents clown28 As System.Windows.Forms.PictureBox
    Friend WithEvents clown27 As System.Windows.Forms.PictureBox
    Friend WithEvents clown26 As System.Windows.Forms.PictureBox
    Friend WithEvents clown25 As System.Windows.Forms.PictureBox
    Friend WithEvents clown24 As System.Windows.Forms.PictureBox
    Friend WithEvents clown23 As System.Windows.Forms.PictureBox
    Friend WithEvents clown22 As System.Windows.Forms.PictureBox
    Friend WithEvents clown21 As System.Windows.Forms.PictureBox
    Friend WithEvents clown20 As System.Windows.Forms.PictureBox
    Friend WithEvents clown19 As System.Windows.Forms.PictureBox
    Friend WithEvents clown18 As System.Windows.Forms.PictureBox
    Friend WithEvents clown17 As System.Windows.Forms.PictureBox
    Friend WithEvents clown16 As System.Windows.Forms.PictureBox
    Friend WithEvents clown15 As System.Windows.Forms.PictureBox
    Friend WithEvents clown14 As System.Windows.Forms.PictureBox
    Friend WithEvents clown13 As System.Windows.Forms.PictureBox
    Friend WithEvents clown12 As System.Windows.Forms.PictureBox
    Friend WithEvents clown11 As System.Windows.Forms.PictureBox
    Friend WithEvents clown10 As System.Windows.Forms.PictureBox
    Friend WithEvents clown9 As System.Windows.Forms.PictureBox
    Friend WithEvents clown8 As System.Windows.Forms.PictureBox
    Friend WithEvents clown7 As System.Windows.Forms.PictureBox
    Friend WithEvents clown6 As System.Windows.Forms.PictureBox
    Friend WithEvents clown5 As System.Windows.Forms.PictureBox
    Friend WithEvents clown4 As System.Windows.Forms.PictureBox
    Friend WithEvents clown3 As System.Windows.Forms.PictureBox
    Friend WithEvents clown2 As System.Windows.Forms.PictureBox
    Friend WithEvents clown1 As System.Windows.Forms.PictureBox
    Friend WithEvents b7c As System.Windows.Forms.Label
    Friend WithEvents b7a As System.Windows.Forms.Label
    Friend WithEvents b7b As System.Windows.Forms.Label
    Friend WithEvents b7d As System.Windows.Forms.Label
    Friend WithEvents b6c As System.Windows.Forms.Label
    Friend WithEvents b6a As System.Windows.Forms.Label
    Friend WithEvents b6b As System.Windows.Forms.Label
    Friend WithEvents b6d As System.Windows.Forms.Label
    Friend WithEvents b5c As System.Windows.Forms.Label
    Friend WithEvents b5a As System.Windows.Forms.Label
    Friend WithEvents b5b As System.Windows.Forms.Label
    Friend WithEvents b5d As System.Windows.Forms.Label
    Friend WithEvents b3c As System.Windows.Forms.Label
    Friend WithEvents b3a As System.Windows.Forms.Label
    Friend WithEvents b3b As System.Windows.Forms.Label
    Friend WithEvents b3d As System.Windows.Forms.Label
    Friend WithEvents b4c As System.Windows.Forms.Label
    Friend WithEvents b4a As System.Windows.Forms.Label
    Friend WithEvents b4b As System.Windows.Forms.Label
    Friend WithEvents b4d As System.Windows.Forms.Label
    Friend WithEvents b2c As System.Windows.Forms.Label
    Friend WithEvents b2a As System.Windows.Forms.Label
    Friend WithEvents b2b As System.Windows.Forms.Label
    Friend WithEvents b2d As System.Windows.Forms.Label
    Friend WithEvents b1c As System.Windows.Forms.Label
    Friend WithEvents b1a As System.Windows.Forms.Label
    Friend WithEvents b1b As System.Windows.Forms.Label
    Friend WithEvents b1d As System.Windows.Forms.Label
    Friend WithEvents r3 As System.Windows.Forms.Label
    Friend WithEvents r4 As System.Windows.Forms.Label
    Friend WithEvents r2 As System.Windows.Forms.Label
    Friend WithEvents r1 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel00 As System.Windows.Forms.Panel
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents Panel4a As System.Windows.Forms.Panel
    Friend WithEvents l16 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents l14 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l15 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l10 As System.Windows.Forms.Label
    Friend WithEvents l11 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents l12 As System.Windows.Forms.Label
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents info1a As System.Windows.Forms.Label
    Friend WithEvents raad3a As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents evaluatiepanel1a As System.Windows.Forms.Panel
    Friend WithEvents Ev3 As System.Windows.Forms.Label
    Friend WithEvents Ev2 As System.Windows.Forms.Label
    Friend WithEvents Ev1 As System.Windows.Forms.Label
    Friend WithEvents Ev6 As System.Windows.Forms.Label
    Friend WithEvents Ev5 As System.Windows.Forms.Label
    Friend WithEvents Ev4 As System.Windows.Forms.Label
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer

End Class
