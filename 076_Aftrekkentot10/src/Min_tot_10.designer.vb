Partial Class min_tot_10
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(min_tot_10))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1600 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.auteur2 = New System.Windows.Forms.Label()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.p6 = New System.Windows.Forms.Label()
        Me.p5 = New System.Windows.Forms.Label()
        Me.b6 = New System.Windows.Forms.Label()
        Me.b5 = New System.Windows.Forms.Label()
        Me.is3 = New System.Windows.Forms.Label()
        Me.verschil2a = New System.Windows.Forms.Panel()
        Me.verschil2 = New System.Windows.Forms.Label()
        Me.aftrektal2a = New System.Windows.Forms.Panel()
        Me.aftrekker2 = New System.Windows.Forms.Label()
        Me.aftrektal2 = New System.Windows.Forms.Label()
        Me.min2 = New System.Windows.Forms.Label()
        Me.kat2 = New System.Windows.Forms.PictureBox()
        Me.kat3 = New System.Windows.Forms.PictureBox()
        Me.kat1 = New System.Windows.Forms.PictureBox()
        Me.leren2 = New System.Windows.Forms.PictureBox()
        Me.leren3 = New System.Windows.Forms.PictureBox()
        Me.leren4 = New System.Windows.Forms.PictureBox()
        Me.leren1 = New System.Windows.Forms.PictureBox()
        Me.kat7 = New System.Windows.Forms.PictureBox()
        Me.lief3 = New System.Windows.Forms.PictureBox()
        Me.lief4 = New System.Windows.Forms.PictureBox()
        Me.lief2 = New System.Windows.Forms.PictureBox()
        Me.leren6 = New System.Windows.Forms.PictureBox()
        Me.lief1 = New System.Windows.Forms.PictureBox()
        Me.kat6 = New System.Windows.Forms.PictureBox()
        Me.kleuter2 = New System.Windows.Forms.PictureBox()
        Me.kleuter3 = New System.Windows.Forms.PictureBox()
        Me.kleuter4 = New System.Windows.Forms.PictureBox()
        Me.lief6 = New System.Windows.Forms.PictureBox()
        Me.lief7 = New System.Windows.Forms.PictureBox()
        Me.kleuter1 = New System.Windows.Forms.PictureBox()
        Me.leren5 = New System.Windows.Forms.PictureBox()
        Me.kat8 = New System.Windows.Forms.PictureBox()
        Me.blij2 = New System.Windows.Forms.PictureBox()
        Me.blij3 = New System.Windows.Forms.PictureBox()
        Me.blij4 = New System.Windows.Forms.PictureBox()
        Me.kleuter8 = New System.Windows.Forms.PictureBox()
        Me.kleuter9 = New System.Windows.Forms.PictureBox()
        Me.kleuter10 = New System.Windows.Forms.PictureBox()
        Me.blij1 = New System.Windows.Forms.PictureBox()
        Me.lief5 = New System.Windows.Forms.PictureBox()
        Me.kat4 = New System.Windows.Forms.PictureBox()
        Me.kat5 = New System.Windows.Forms.PictureBox()
        Me.wekker2 = New System.Windows.Forms.PictureBox()
        Me.wekker3 = New System.Windows.Forms.PictureBox()
        Me.wekker4 = New System.Windows.Forms.PictureBox()
        Me.wekker5 = New System.Windows.Forms.PictureBox()
        Me.wekker6 = New System.Windows.Forms.PictureBox()
        Me.wekker7 = New System.Windows.Forms.PictureBox()
        Me.wekker8 = New System.Windows.Forms.PictureBox()
        Me.wekker1 = New System.Windows.Forms.PictureBox()
        Me.kleuter5 = New System.Windows.Forms.PictureBox()
        Me.kleuter6 = New System.Windows.Forms.PictureBox()
        Me.kleuter7 = New System.Windows.Forms.PictureBox()
        Me.is2 = New System.Windows.Forms.Label()
        Me.aftrekker1 = New System.Windows.Forms.Label()
        Me.aftrektal1 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.verschil1 = New System.Windows.Forms.Label()
        Me.min1 = New System.Windows.Forms.Label()
        Me.r6 = New System.Windows.Forms.Label()
        Me.r5 = New System.Windows.Forms.Label()
        Me.p3 = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.Label()
        Me.p4 = New System.Windows.Forms.Label()
        Me.p2 = New System.Windows.Forms.Label()
        Me.b3 = New System.Windows.Forms.Label()
        Me.b1 = New System.Windows.Forms.Label()
        Me.b2 = New System.Windows.Forms.Label()
        Me.b4 = New System.Windows.Forms.Label()
        Me.r3 = New System.Windows.Forms.Label()
        Me.r4 = New System.Windows.Forms.Label()
        Me.r2 = New System.Windows.Forms.Label()
        Me.r1 = New System.Windows.Forms.Label()
        Me.som = New System.Windows.Forms.Panel()
        Me.som1 = New System.Windows.Forms.Label()
        Me.verschil1a = New System.Windows.Forms.Panel()
        Me.termen1a = New System.Windows.Forms.Panel()
        Me.term2 = New System.Windows.Forms.Label()
        Me.term1 = New System.Windows.Forms.Label()
        Me.plus1 = New System.Windows.Forms.Label()
        Me.aftrektal1a = New System.Windows.Forms.Panel()
        Me.Panel02 = New System.Windows.Forms.Panel()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.dans8 = New System.Windows.Forms.PictureBox()
        Me.zon13 = New System.Windows.Forms.PictureBox()
        Me.ernst11 = New System.Windows.Forms.PictureBox()
        Me.angst12 = New System.Windows.Forms.PictureBox()
        Me.verschil = New System.Windows.Forms.Label()
        Me.gelijk = New System.Windows.Forms.Label()
        Me.get4 = New System.Windows.Forms.Label()
        Me.min = New System.Windows.Forms.Label()
        Me.get3 = New System.Windows.Forms.Label()
        Me.stap3 = New System.Windows.Forms.Label()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.dans7 = New System.Windows.Forms.PictureBox()
        Me.zon12 = New System.Windows.Forms.PictureBox()
        Me.ernst10 = New System.Windows.Forms.PictureBox()
        Me.angst11 = New System.Windows.Forms.PictureBox()
        Me.minder = New System.Windows.Forms.Label()
        Me.get2 = New System.Windows.Forms.Label()
        Me.stap2 = New System.Windows.Forms.Label()
        Me.Panel02b = New System.Windows.Forms.Panel()
        Me.angst10 = New System.Windows.Forms.PictureBox()
        Me.dans6 = New System.Windows.Forms.PictureBox()
        Me.ernst9 = New System.Windows.Forms.PictureBox()
        Me.zon11 = New System.Windows.Forms.PictureBox()
        Me.get1 = New System.Windows.Forms.Label()
        Me.stap1 = New System.Windows.Forms.Label()
        Me.ernst2 = New System.Windows.Forms.PictureBox()
        Me.ernst3 = New System.Windows.Forms.PictureBox()
        Me.ernst4 = New System.Windows.Forms.PictureBox()
        Me.ernst5 = New System.Windows.Forms.PictureBox()
        Me.ernst1 = New System.Windows.Forms.PictureBox()
        Me.zon1 = New System.Windows.Forms.PictureBox()
        Me.zon2 = New System.Windows.Forms.PictureBox()
        Me.zon3 = New System.Windows.Forms.PictureBox()
        Me.zon4 = New System.Windows.Forms.PictureBox()
        Me.zon5 = New System.Windows.Forms.PictureBox()
        Me.ernst6 = New System.Windows.Forms.PictureBox()
        Me.ernst7 = New System.Windows.Forms.PictureBox()
        Me.ernst8 = New System.Windows.Forms.PictureBox()
        Me.dans1 = New System.Windows.Forms.PictureBox()
        Me.dans2 = New System.Windows.Forms.PictureBox()
        Me.dans3 = New System.Windows.Forms.PictureBox()
        Me.dans4 = New System.Windows.Forms.PictureBox()
        Me.dans5 = New System.Windows.Forms.PictureBox()
        Me.zon6 = New System.Windows.Forms.PictureBox()
        Me.zon7 = New System.Windows.Forms.PictureBox()
        Me.zon8 = New System.Windows.Forms.PictureBox()
        Me.zon9 = New System.Windows.Forms.PictureBox()
        Me.angst7 = New System.Windows.Forms.PictureBox()
        Me.angst8 = New System.Windows.Forms.PictureBox()
        Me.angst9 = New System.Windows.Forms.PictureBox()
        Me.angst1 = New System.Windows.Forms.PictureBox()
        Me.angst2 = New System.Windows.Forms.PictureBox()
        Me.angst3 = New System.Windows.Forms.PictureBox()
        Me.angst4 = New System.Windows.Forms.PictureBox()
        Me.angst5 = New System.Windows.Forms.PictureBox()
        Me.angst6 = New System.Windows.Forms.PictureBox()
        Me.zon10 = New System.Windows.Forms.PictureBox()
        Me.af2 = New System.Windows.Forms.Label()
        Me.af3 = New System.Windows.Forms.Label()
        Me.af4 = New System.Windows.Forms.Label()
        Me.af5 = New System.Windows.Forms.Label()
        Me.af6 = New System.Windows.Forms.Label()
        Me.af7 = New System.Windows.Forms.Label()
        Me.af8 = New System.Windows.Forms.Label()
        Me.af9 = New System.Windows.Forms.Label()
        Me.af10 = New System.Windows.Forms.Label()
        Me.af1 = New System.Windows.Forms.Label()
        Me.Panel03 = New System.Windows.Forms.Panel()
        Me.Panel3c = New System.Windows.Forms.Panel()
        Me.plus1b = New System.Windows.Forms.Label()
        Me.want1b = New System.Windows.Forms.Label()
        Me.ook1b = New System.Windows.Forms.Label()
        Me.min1b = New System.Windows.Forms.Label()
        Me.is2b = New System.Windows.Forms.Label()
        Me.is1b = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.som1b = New System.Windows.Forms.Label()
        Me.term2b = New System.Windows.Forms.Label()
        Me.term1b = New System.Windows.Forms.Label()
        Me.verschil1b = New System.Windows.Forms.Label()
        Me.aftrekker1b = New System.Windows.Forms.Label()
        Me.aftrektal1b = New System.Windows.Forms.Label()
        Me.lbStokje4 = New System.Windows.Forms.Label()
        Me.lbStok2 = New System.Windows.Forms.Label()
        Me.lbStokje3 = New System.Windows.Forms.Label()
        Me.lbStok1 = New System.Windows.Forms.Label()
        Me.lbStokje2 = New System.Windows.Forms.Label()
        Me.lbStokje1 = New System.Windows.Forms.Label()
        Me.lbMin1 = New System.Windows.Forms.Label()
        Me.lbPlus1 = New System.Windows.Forms.Label()
        Me.beeld2 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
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
        Me.beeld1 = New System.Windows.Forms.Panel()
        Me.panel6 = New System.Windows.Forms.Panel()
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
        Me.Panel3b = New System.Windows.Forms.Panel()
        Me.ook1 = New System.Windows.Forms.Label()
        Me.lbIs4 = New System.Windows.Forms.Label()
        Me.en2 = New System.Windows.Forms.Label()
        Me.lbSom2 = New System.Windows.Forms.Label()
        Me.lbSpl3 = New System.Windows.Forms.Label()
        Me.lbSpl4 = New System.Windows.Forms.Label()
        Me.lbIs3 = New System.Windows.Forms.Label()
        Me.en1 = New System.Windows.Forms.Label()
        Me.lbSom1 = New System.Windows.Forms.Label()
        Me.lbSpl1 = New System.Windows.Forms.Label()
        Me.lbSpl2 = New System.Windows.Forms.Label()
        Me.panel3a = New System.Windows.Forms.Panel()
        Me.want1 = New System.Windows.Forms.Label()
        Me.lbIs1 = New System.Windows.Forms.Label()
        Me.lbMin2 = New System.Windows.Forms.Label()
        Me.lbIs2 = New System.Windows.Forms.Label()
        Me.lbMin3 = New System.Windows.Forms.Label()
        Me.lbVerschil2 = New System.Windows.Forms.Label()
        Me.lbAftrektal2 = New System.Windows.Forms.Label()
        Me.lbAftrekker2 = New System.Windows.Forms.Label()
        Me.lbVerschil1 = New System.Windows.Forms.Label()
        Me.lbAftrekker1 = New System.Windows.Forms.Label()
        Me.lbAftrektal1 = New System.Windows.Forms.Label()
        Me.lbPlus2 = New System.Windows.Forms.Label()
        Me.ook = New System.Windows.Forms.Label()
        Me.lbPlus3 = New System.Windows.Forms.Label()
        Me.Panel05 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.spl3_2 = New System.Windows.Forms.PictureBox()
        Me.spl5_5 = New System.Windows.Forms.PictureBox()
        Me.spl2_6 = New System.Windows.Forms.PictureBox()
        Me.spl2_5 = New System.Windows.Forms.PictureBox()
        Me.spl7_3 = New System.Windows.Forms.PictureBox()
        Me.spl2_4 = New System.Windows.Forms.PictureBox()
        Me.gelijk2 = New System.Windows.Forms.Label()
        Me.gelijk1 = New System.Windows.Forms.Label()
        Me.oef = New System.Windows.Forms.Label()
        Me.lbStap3 = New System.Windows.Forms.Label()
        Me.lbStap2 = New System.Windows.Forms.Label()
        Me.lbStap1 = New System.Windows.Forms.Label()
        Me.Panel4e = New System.Windows.Forms.Panel()
        Me.soom2 = New System.Windows.Forms.Label()
        Me.Panel4d = New System.Windows.Forms.Panel()
        Me.soom1 = New System.Windows.Forms.Label()
        Me.Panel4c = New System.Windows.Forms.Panel()
        Me.lMin2 = New System.Windows.Forms.Label()
        Me.term3 = New System.Windows.Forms.Label()
        Me.term4 = New System.Windows.Forms.Label()
        Me.Panel4b = New System.Windows.Forms.Panel()
        Me.lMin1 = New System.Windows.Forms.Label()
        Me.lTerm2 = New System.Windows.Forms.Label()
        Me.lTerm1 = New System.Windows.Forms.Label()
        Me.Panel4a = New System.Windows.Forms.Panel()
        Me.spl4 = New System.Windows.Forms.Label()
        Me.spl2 = New System.Windows.Forms.Label()
        Me.kop = New System.Windows.Forms.Label()
        Me.spl3 = New System.Windows.Forms.Label()
        Me.spl1 = New System.Windows.Forms.Label()
        Me.Panel06 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.E23 = New System.Windows.Forms.Label()
        Me.E13 = New System.Windows.Forms.Label()
        Me.E16 = New System.Windows.Forms.Label()
        Me.Oef16 = New System.Windows.Forms.Label()
        Me.E40 = New System.Windows.Forms.Label()
        Me.Oef40 = New System.Windows.Forms.Label()
        Me.E39 = New System.Windows.Forms.Label()
        Me.Oef39 = New System.Windows.Forms.Label()
        Me.E38 = New System.Windows.Forms.Label()
        Me.Oef38 = New System.Windows.Forms.Label()
        Me.E37 = New System.Windows.Forms.Label()
        Me.Oef37 = New System.Windows.Forms.Label()
        Me.E36 = New System.Windows.Forms.Label()
        Me.Oef36 = New System.Windows.Forms.Label()
        Me.E30 = New System.Windows.Forms.Label()
        Me.Oef30 = New System.Windows.Forms.Label()
        Me.E29 = New System.Windows.Forms.Label()
        Me.Oef29 = New System.Windows.Forms.Label()
        Me.E28 = New System.Windows.Forms.Label()
        Me.Oef28 = New System.Windows.Forms.Label()
        Me.E27 = New System.Windows.Forms.Label()
        Me.Oef27 = New System.Windows.Forms.Label()
        Me.E26 = New System.Windows.Forms.Label()
        Me.Oef26 = New System.Windows.Forms.Label()
        Me.E20 = New System.Windows.Forms.Label()
        Me.Oef20 = New System.Windows.Forms.Label()
        Me.E19 = New System.Windows.Forms.Label()
        Me.Oef19 = New System.Windows.Forms.Label()
        Me.E18 = New System.Windows.Forms.Label()
        Me.Oef18 = New System.Windows.Forms.Label()
        Me.E17 = New System.Windows.Forms.Label()
        Me.Oef17 = New System.Windows.Forms.Label()
        Me.E10 = New System.Windows.Forms.Label()
        Me.Oef10 = New System.Windows.Forms.Label()
        Me.E9 = New System.Windows.Forms.Label()
        Me.Oef9 = New System.Windows.Forms.Label()
        Me.E8 = New System.Windows.Forms.Label()
        Me.Oef8 = New System.Windows.Forms.Label()
        Me.E7 = New System.Windows.Forms.Label()
        Me.Oef7 = New System.Windows.Forms.Label()
        Me.E6 = New System.Windows.Forms.Label()
        Me.Oef6 = New System.Windows.Forms.Label()
        Me.E14 = New System.Windows.Forms.Label()
        Me.Oef14 = New System.Windows.Forms.Label()
        Me.E35 = New System.Windows.Forms.Label()
        Me.Oef35 = New System.Windows.Forms.Label()
        Me.E34 = New System.Windows.Forms.Label()
        Me.Oef34 = New System.Windows.Forms.Label()
        Me.E33 = New System.Windows.Forms.Label()
        Me.Oef33 = New System.Windows.Forms.Label()
        Me.E32 = New System.Windows.Forms.Label()
        Me.Oef32 = New System.Windows.Forms.Label()
        Me.E31 = New System.Windows.Forms.Label()
        Me.Oef31 = New System.Windows.Forms.Label()
        Me.E25 = New System.Windows.Forms.Label()
        Me.Oef25 = New System.Windows.Forms.Label()
        Me.E24 = New System.Windows.Forms.Label()
        Me.Oef24 = New System.Windows.Forms.Label()
        Me.Oef23 = New System.Windows.Forms.Label()
        Me.E22 = New System.Windows.Forms.Label()
        Me.Oef22 = New System.Windows.Forms.Label()
        Me.E21 = New System.Windows.Forms.Label()
        Me.Oef21 = New System.Windows.Forms.Label()
        Me.E15 = New System.Windows.Forms.Label()
        Me.Oef15 = New System.Windows.Forms.Label()
        Me.Oef13 = New System.Windows.Forms.Label()
        Me.E12 = New System.Windows.Forms.Label()
        Me.Oef12 = New System.Windows.Forms.Label()
        Me.E11 = New System.Windows.Forms.Label()
        Me.Oef11 = New System.Windows.Forms.Label()
        Me.E5 = New System.Windows.Forms.Label()
        Me.Oef5 = New System.Windows.Forms.Label()
        Me.E4 = New System.Windows.Forms.Label()
        Me.Oef4 = New System.Windows.Forms.Label()
        Me.E3 = New System.Windows.Forms.Label()
        Me.Oef3 = New System.Windows.Forms.Label()
        Me.E2 = New System.Windows.Forms.Label()
        Me.Oef2 = New System.Windows.Forms.Label()
        Me.E1 = New System.Windows.Forms.Label()
        Me.Oef1 = New System.Windows.Forms.Label()
        Me.goed0 = New System.Windows.Forms.PictureBox()
        Me.somy = New System.Windows.Forms.Label()
        Me.somx = New System.Windows.Forms.Label()
        Me.raad5 = New System.Windows.Forms.Label()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.btHier = New System.Windows.Forms.Button()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1x = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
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
        Me.Klik0 = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.btOef = New System.Windows.Forms.Button()
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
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
        Me.btHier2 = New System.Windows.Forms.Button()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.btHier1 = New System.Windows.Forms.Button()
        Me.raad4 = New System.Windows.Forms.Label()
        Me.Titel = New System.Windows.Forms.Label()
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
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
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
        Me.Panel0.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.verschil2a.SuspendLayout()
        Me.aftrektal2a.SuspendLayout()
        CType(Me.kat2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leren2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leren3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leren4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leren1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leren6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leren5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blij1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lief5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kat5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wekker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kleuter7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.som.SuspendLayout()
        Me.termen1a.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.Panel2b.SuspendLayout()
        CType(Me.dans8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a.SuspendLayout()
        CType(Me.dans7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel02b.SuspendLayout()
        CType(Me.angst10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dans6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ernst8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dans1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dans2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dans3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dans4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dans5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.angst6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel03.SuspendLayout()
        Me.Panel3c.SuspendLayout()
        Me.beeld2.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.beeld1.SuspendLayout()
        Me.panel6.SuspendLayout()
        Me.Panel3b.SuspendLayout()
        Me.panel3a.SuspendLayout()
        Me.Panel05.SuspendLayout()
        CType(Me.spl3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl5_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4e.SuspendLayout()
        Me.Panel4d.SuspendLayout()
        Me.Panel4c.SuspendLayout()
        Me.Panel4b.SuspendLayout()
        Me.Panel4a.SuspendLayout()
        Me.Panel06.SuspendLayout()
        CType(Me.goed0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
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
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(537, 22)
        Me.mn1.Text = "1. min tot 10 met  ver-za-me-lin-gen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(537, 22)
        Me.mn2.Text = "2. min tot 10 met  een rij plaat-jes. "
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(537, 22)
        Me.mn3.Text = "3. min tot 10 met ge-tal-beel-den; af-trek-ker en ver-schil van plaats wis-se-len." & _
    ""
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(537, 22)
        Me.mn4.Text = "4. min tot 10 met ge-tal- beel-den; op-tel-ling als proef."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(537, 22)
        Me.mn5.Text = "5. min tot 10 met split-sin-gen."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.ShowShortcutKeys = False
        Me.mn6.Size = New System.Drawing.Size(537, 22)
        Me.mn6.Text = "6. min tot 10 met reek-sen"
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(537, 22)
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
        Me.goedx.Location = New System.Drawing.Point(868, 651)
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
        Me.foutx.Location = New System.Drawing.Point(898, 651)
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
        'auteur2
        '
        Me.auteur2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.auteur2.Font = New System.Drawing.Font("Monotype Corsiva", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur2.ForeColor = System.Drawing.Color.White
        Me.auteur2.Location = New System.Drawing.Point(885, 2)
        Me.auteur2.Name = "auteur2"
        Me.auteur2.Size = New System.Drawing.Size(100, 24)
        Me.auteur2.TabIndex = 4318
        Me.auteur2.Text = "Piet Janssens"
        Me.auteur2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.Panel01)
        Me.Panel0.Controls.Add(Me.Panel02)
        Me.Panel0.Controls.Add(Me.Panel03)
        Me.Panel0.Controls.Add(Me.Panel05)
        Me.Panel0.Controls.Add(Me.Panel06)
        Me.Panel0.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel0.Location = New System.Drawing.Point(13, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(865, 528)
        Me.Panel0.TabIndex = 4352
        '
        'Panel01
        '
        Me.Panel01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01.Controls.Add(Me.p6)
        Me.Panel01.Controls.Add(Me.p5)
        Me.Panel01.Controls.Add(Me.b6)
        Me.Panel01.Controls.Add(Me.b5)
        Me.Panel01.Controls.Add(Me.is3)
        Me.Panel01.Controls.Add(Me.verschil2a)
        Me.Panel01.Controls.Add(Me.aftrektal2a)
        Me.Panel01.Controls.Add(Me.kat2)
        Me.Panel01.Controls.Add(Me.kat3)
        Me.Panel01.Controls.Add(Me.kat1)
        Me.Panel01.Controls.Add(Me.leren2)
        Me.Panel01.Controls.Add(Me.leren3)
        Me.Panel01.Controls.Add(Me.leren4)
        Me.Panel01.Controls.Add(Me.leren1)
        Me.Panel01.Controls.Add(Me.kat7)
        Me.Panel01.Controls.Add(Me.lief3)
        Me.Panel01.Controls.Add(Me.lief4)
        Me.Panel01.Controls.Add(Me.lief2)
        Me.Panel01.Controls.Add(Me.leren6)
        Me.Panel01.Controls.Add(Me.lief1)
        Me.Panel01.Controls.Add(Me.kat6)
        Me.Panel01.Controls.Add(Me.kleuter2)
        Me.Panel01.Controls.Add(Me.kleuter3)
        Me.Panel01.Controls.Add(Me.kleuter4)
        Me.Panel01.Controls.Add(Me.lief6)
        Me.Panel01.Controls.Add(Me.lief7)
        Me.Panel01.Controls.Add(Me.kleuter1)
        Me.Panel01.Controls.Add(Me.leren5)
        Me.Panel01.Controls.Add(Me.kat8)
        Me.Panel01.Controls.Add(Me.blij2)
        Me.Panel01.Controls.Add(Me.blij3)
        Me.Panel01.Controls.Add(Me.blij4)
        Me.Panel01.Controls.Add(Me.kleuter8)
        Me.Panel01.Controls.Add(Me.kleuter9)
        Me.Panel01.Controls.Add(Me.kleuter10)
        Me.Panel01.Controls.Add(Me.blij1)
        Me.Panel01.Controls.Add(Me.lief5)
        Me.Panel01.Controls.Add(Me.kat4)
        Me.Panel01.Controls.Add(Me.kat5)
        Me.Panel01.Controls.Add(Me.wekker2)
        Me.Panel01.Controls.Add(Me.wekker3)
        Me.Panel01.Controls.Add(Me.wekker4)
        Me.Panel01.Controls.Add(Me.wekker5)
        Me.Panel01.Controls.Add(Me.wekker6)
        Me.Panel01.Controls.Add(Me.wekker7)
        Me.Panel01.Controls.Add(Me.wekker8)
        Me.Panel01.Controls.Add(Me.wekker1)
        Me.Panel01.Controls.Add(Me.kleuter5)
        Me.Panel01.Controls.Add(Me.kleuter6)
        Me.Panel01.Controls.Add(Me.kleuter7)
        Me.Panel01.Controls.Add(Me.is2)
        Me.Panel01.Controls.Add(Me.aftrekker1)
        Me.Panel01.Controls.Add(Me.aftrektal1)
        Me.Panel01.Controls.Add(Me.is1)
        Me.Panel01.Controls.Add(Me.verschil1)
        Me.Panel01.Controls.Add(Me.min1)
        Me.Panel01.Controls.Add(Me.r6)
        Me.Panel01.Controls.Add(Me.r5)
        Me.Panel01.Controls.Add(Me.p3)
        Me.Panel01.Controls.Add(Me.p1)
        Me.Panel01.Controls.Add(Me.p4)
        Me.Panel01.Controls.Add(Me.p2)
        Me.Panel01.Controls.Add(Me.b3)
        Me.Panel01.Controls.Add(Me.b1)
        Me.Panel01.Controls.Add(Me.b2)
        Me.Panel01.Controls.Add(Me.b4)
        Me.Panel01.Controls.Add(Me.r3)
        Me.Panel01.Controls.Add(Me.r4)
        Me.Panel01.Controls.Add(Me.r2)
        Me.Panel01.Controls.Add(Me.r1)
        Me.Panel01.Controls.Add(Me.som)
        Me.Panel01.Controls.Add(Me.verschil1a)
        Me.Panel01.Controls.Add(Me.termen1a)
        Me.Panel01.Controls.Add(Me.aftrektal1a)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(859, 522)
        Me.Panel01.TabIndex = 5134
        '
        'p6
        '
        Me.p6.BackColor = System.Drawing.Color.Magenta
        Me.p6.ForeColor = System.Drawing.Color.Black
        Me.p6.Location = New System.Drawing.Point(666, 328)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(5, 50)
        Me.p6.TabIndex = 1792
        Me.p6.Visible = False
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.Magenta
        Me.p5.ForeColor = System.Drawing.Color.Black
        Me.p5.Location = New System.Drawing.Point(491, 330)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(5, 50)
        Me.p5.TabIndex = 1791
        Me.p5.Visible = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.Blue
        Me.b6.ForeColor = System.Drawing.Color.Black
        Me.b6.Location = New System.Drawing.Point(266, 328)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(5, 50)
        Me.b6.TabIndex = 1790
        Me.b6.Visible = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.Blue
        Me.b5.ForeColor = System.Drawing.Color.Black
        Me.b5.Location = New System.Drawing.Point(91, 330)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(5, 50)
        Me.b5.TabIndex = 1789
        Me.b5.Visible = False
        '
        'is3
        '
        Me.is3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.is3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is3.ForeColor = System.Drawing.Color.Black
        Me.is3.Location = New System.Drawing.Point(414, 447)
        Me.is3.Name = "is3"
        Me.is3.Size = New System.Drawing.Size(55, 57)
        Me.is3.TabIndex = 1788
        Me.is3.Text = "="
        Me.is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is3.Visible = False
        '
        'verschil2a
        '
        Me.verschil2a.BackColor = System.Drawing.Color.Fuchsia
        Me.verschil2a.Controls.Add(Me.verschil2)
        Me.verschil2a.Location = New System.Drawing.Point(634, 375)
        Me.verschil2a.Name = "verschil2a"
        Me.verschil2a.Size = New System.Drawing.Size(68, 50)
        Me.verschil2a.TabIndex = 1787
        Me.verschil2a.Visible = False
        '
        'verschil2
        '
        Me.verschil2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verschil2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verschil2.ForeColor = System.Drawing.Color.Magenta
        Me.verschil2.Location = New System.Drawing.Point(4, 5)
        Me.verschil2.Name = "verschil2"
        Me.verschil2.Size = New System.Drawing.Size(60, 40)
        Me.verschil2.TabIndex = 1745
        Me.verschil2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.verschil2.Visible = False
        '
        'aftrektal2a
        '
        Me.aftrektal2a.BackColor = System.Drawing.Color.Fuchsia
        Me.aftrektal2a.Controls.Add(Me.aftrekker2)
        Me.aftrektal2a.Controls.Add(Me.aftrektal2)
        Me.aftrektal2a.Controls.Add(Me.min2)
        Me.aftrektal2a.Location = New System.Drawing.Point(405, 375)
        Me.aftrektal2a.Name = "aftrektal2a"
        Me.aftrektal2a.Size = New System.Drawing.Size(160, 50)
        Me.aftrektal2a.TabIndex = 1786
        Me.aftrektal2a.Visible = False
        '
        'aftrekker2
        '
        Me.aftrekker2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrekker2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrekker2.ForeColor = System.Drawing.Color.Blue
        Me.aftrekker2.Location = New System.Drawing.Point(100, 5)
        Me.aftrekker2.Name = "aftrekker2"
        Me.aftrekker2.Size = New System.Drawing.Size(55, 40)
        Me.aftrekker2.TabIndex = 1746
        Me.aftrekker2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrekker2.Visible = False
        '
        'aftrektal2
        '
        Me.aftrektal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.aftrektal2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aftrektal2.ForeColor = System.Drawing.Color.Red
        Me.aftrektal2.Location = New System.Drawing.Point(5, 5)
        Me.aftrektal2.Name = "aftrektal2"
        Me.aftrektal2.Size = New System.Drawing.Size(62, 40)
        Me.aftrektal2.TabIndex = 1745
        Me.aftrektal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aftrektal2.Visible = False
        '
        'min2
        '
        Me.min2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.min2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min2.ForeColor = System.Drawing.Color.Black
        Me.min2.Location = New System.Drawing.Point(60, 5)
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(45, 40)
        Me.min2.TabIndex = 1743
        Me.min2.Text = "-"
        Me.min2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.min2.Visible = False
        '
        'kat2
        '
        Me.kat2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat2.Image = CType(resources.GetObject("kat2.Image"), System.Drawing.Image)
        Me.kat2.Location = New System.Drawing.Point(124, 120)
        Me.kat2.Name = "kat2"
        Me.kat2.Size = New System.Drawing.Size(60, 60)
        Me.kat2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat2.TabIndex = 1785
        Me.kat2.TabStop = False
        Me.kat2.Visible = False
        '
        'kat3
        '
        Me.kat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat3.Image = CType(resources.GetObject("kat3.Image"), System.Drawing.Image)
        Me.kat3.Location = New System.Drawing.Point(205, 120)
        Me.kat3.Name = "kat3"
        Me.kat3.Size = New System.Drawing.Size(60, 60)
        Me.kat3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat3.TabIndex = 1784
        Me.kat3.TabStop = False
        Me.kat3.Visible = False
        '
        'kat1
        '
        Me.kat1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat1.Image = CType(resources.GetObject("kat1.Image"), System.Drawing.Image)
        Me.kat1.Location = New System.Drawing.Point(49, 120)
        Me.kat1.Name = "kat1"
        Me.kat1.Size = New System.Drawing.Size(60, 60)
        Me.kat1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat1.TabIndex = 1783
        Me.kat1.TabStop = False
        Me.kat1.Visible = False
        '
        'leren2
        '
        Me.leren2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leren2.Image = CType(resources.GetObject("leren2.Image"), System.Drawing.Image)
        Me.leren2.Location = New System.Drawing.Point(124, 120)
        Me.leren2.Name = "leren2"
        Me.leren2.Size = New System.Drawing.Size(60, 60)
        Me.leren2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.leren2.TabIndex = 1782
        Me.leren2.TabStop = False
        Me.leren2.Visible = False
        '
        'leren3
        '
        Me.leren3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leren3.Image = CType(resources.GetObject("leren3.Image"), System.Drawing.Image)
        Me.leren3.Location = New System.Drawing.Point(205, 120)
        Me.leren3.Name = "leren3"
        Me.leren3.Size = New System.Drawing.Size(60, 60)
        Me.leren3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.leren3.TabIndex = 1781
        Me.leren3.TabStop = False
        Me.leren3.Visible = False
        '
        'leren4
        '
        Me.leren4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leren4.Image = CType(resources.GetObject("leren4.Image"), System.Drawing.Image)
        Me.leren4.Location = New System.Drawing.Point(285, 120)
        Me.leren4.Name = "leren4"
        Me.leren4.Size = New System.Drawing.Size(60, 60)
        Me.leren4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.leren4.TabIndex = 1780
        Me.leren4.TabStop = False
        Me.leren4.Visible = False
        '
        'leren1
        '
        Me.leren1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leren1.Image = CType(resources.GetObject("leren1.Image"), System.Drawing.Image)
        Me.leren1.Location = New System.Drawing.Point(49, 120)
        Me.leren1.Name = "leren1"
        Me.leren1.Size = New System.Drawing.Size(60, 60)
        Me.leren1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.leren1.TabIndex = 1779
        Me.leren1.TabStop = False
        Me.leren1.Visible = False
        '
        'kat7
        '
        Me.kat7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.kat7.Image = CType(resources.GetObject("kat7.Image"), System.Drawing.Image)
        Me.kat7.Location = New System.Drawing.Point(525, 120)
        Me.kat7.Name = "kat7"
        Me.kat7.Size = New System.Drawing.Size(60, 60)
        Me.kat7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kat7.TabIndex = 1778
        Me.kat7.TabStop = False
        Me.kat7.Visible = False
        '
        'lief3
        '
        Me.lief3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief3.Image = CType(resources.GetObject("lief3.Image"), System.Drawing.Image)
        Me.lief3.Location = New System.Drawing.Point(205, 120)
        Me.lief3.Name = "lief3"
        Me.lief3.Size = New System.Drawing.Size(60, 60)
        Me.lief3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lief3.TabIndex = 1777
        Me.lief3.TabStop = False
        Me.lief3.Visible = False
        '
        'lief4
        '
        Me.lief4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lief4.Image = CType(resources.GetObject("lief4.Image"), System.Drawing.Image)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
