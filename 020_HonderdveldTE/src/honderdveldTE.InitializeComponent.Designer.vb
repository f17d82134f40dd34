Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(honderdveldTE))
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
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Timer1000 = New System.Windows.Forms.Timer(Me.components)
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
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.zon = New System.Windows.Forms.PictureBox()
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
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.Panel1a3 = New System.Windows.Forms.Panel()
        Me.Som2 = New System.Windows.Forms.Label()
        Me.Som1 = New System.Windows.Forms.Label()
        Me.Panel1a4 = New System.Windows.Forms.Panel()
        Me.Getal3 = New System.Windows.Forms.Label()
        Me.Getal2 = New System.Windows.Forms.Label()
        Me.Getal1 = New System.Windows.Forms.Label()
        Me.pic0 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.btHulp = New System.Windows.Forms.Button()
        Me.btOef = New System.Windows.Forms.Button()
        Me.lbInfo = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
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
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.KlikY = New System.Windows.Forms.Label()
        Me.KlikT8 = New System.Windows.Forms.Label()
        Me.KlikT1 = New System.Windows.Forms.Label()
        Me.KlikT2 = New System.Windows.Forms.Label()
        Me.KlikT0 = New System.Windows.Forms.Label()
        Me.KlikT3 = New System.Windows.Forms.Label()
        Me.KlikT9 = New System.Windows.Forms.Label()
        Me.KlikT4 = New System.Windows.Forms.Label()
        Me.KlikT5 = New System.Windows.Forms.Label()
        Me.KlikT7 = New System.Windows.Forms.Label()
        Me.KlikT6 = New System.Windows.Forms.Label()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.vraagteken = New System.Windows.Forms.PictureBox()
        Me.lb200 = New System.Windows.Forms.Label()
        Me.lb199 = New System.Windows.Forms.Label()
        Me.lb198 = New System.Windows.Forms.Label()
        Me.lb197 = New System.Windows.Forms.Label()
        Me.lb196 = New System.Windows.Forms.Label()
        Me.lb195 = New System.Windows.Forms.Label()
        Me.lb194 = New System.Windows.Forms.Label()
        Me.lb193 = New System.Windows.Forms.Label()
        Me.lb192 = New System.Windows.Forms.Label()
        Me.lb191 = New System.Windows.Forms.Label()
        Me.lb190 = New System.Windows.Forms.Label()
        Me.lb189 = New System.Windows.Forms.Label()
        Me.lb188 = New System.Windows.Forms.Label()
        Me.lb187 = New System.Windows.Forms.Label()
        Me.lb186 = New System.Windows.Forms.Label()
        Me.lb185 = New System.Windows.Forms.Label()
        Me.lb184 = New System.Windows.Forms.Label()
        Me.lb183 = New System.Windows.Forms.Label()
        Me.lb182 = New System.Windows.Forms.Label()
        Me.lb181 = New System.Windows.Forms.Label()
        Me.lb180 = New System.Windows.Forms.Label()
        Me.lb179 = New System.Windows.Forms.Label()
        Me.lb178 = New System.Windows.Forms.Label()
        Me.lb177 = New System.Windows.Forms.Label()
        Me.lb176 = New System.Windows.Forms.Label()
        Me.lb175 = New System.Windows.Forms.Label()
        Me.lb174 = New System.Windows.Forms.Label()
        Me.lb173 = New System.Windows.Forms.Label()
        Me.lb172 = New System.Windows.Forms.Label()
        Me.lb171 = New System.Windows.Forms.Label()
        Me.lb170 = New System.Windows.Forms.Label()
        Me.lb169 = New System.Windows.Forms.Label()
        Me.lb168 = New System.Windows.Forms.Label()
        Me.lb167 = New System.Windows.Forms.Label()
        Me.lb166 = New System.Windows.Forms.Label()
        Me.lb165 = New System.Windows.Forms.Label()
        Me.lb164 = New System.Windows.Forms.Label()
        Me.lb163 = New System.Windows.Forms.Label()
        Me.lb162 = New System.Windows.Forms.Label()
        Me.lb161 = New System.Windows.Forms.Label()
        Me.lb160 = New System.Windows.Forms.Label()
        Me.lb159 = New System.Windows.Forms.Label()
        Me.lb158 = New System.Windows.Forms.Label()
        Me.lb157 = New System.Windows.Forms.Label()
        Me.lb156 = New System.Windows.Forms.Label()
        Me.lb155 = New System.Windows.Forms.Label()
        Me.lb154 = New System.Windows.Forms.Label()
        Me.lb153 = New System.Windows.Forms.Label()
        Me.lb152 = New System.Windows.Forms.Label()
        Me.lb151 = New System.Windows.Forms.Label()
        Me.lb111 = New System.Windows.Forms.Label()
        Me.lb150 = New System.Windows.Forms.Label()
        Me.lb149 = New System.Windows.Forms.Label()
        Me.lb148 = New System.Windows.Forms.Label()
        Me.lb147 = New System.Windows.Forms.Label()
        Me.lb146 = New System.Windows.Forms.Label()
        Me.lb145 = New System.Windows.Forms.Label()
        Me.lb144 = New System.Windows.Forms.Label()
        Me.lb143 = New System.Windows.Forms.Label()
        Me.lb142 = New System.Windows.Forms.Label()
        Me.lb141 = New System.Windows.Forms.Label()
        Me.lb140 = New System.Windows.Forms.Label()
        Me.lb139 = New System.Windows.Forms.Label()
        Me.lb138 = New System.Windows.Forms.Label()
        Me.lb137 = New System.Windows.Forms.Label()
        Me.lb136 = New System.Windows.Forms.Label()
        Me.lb135 = New System.Windows.Forms.Label()
        Me.lb134 = New System.Windows.Forms.Label()
        Me.lb133 = New System.Windows.Forms.Label()
        Me.lb132 = New System.Windows.Forms.Label()
        Me.lb131 = New System.Windows.Forms.Label()
        Me.lb130 = New System.Windows.Forms.Label()
        Me.lb129 = New System.Windows.Forms.Label()
        Me.lb128 = New System.Windows.Forms.Label()
        Me.lb127 = New System.Windows.Forms.Label()
        Me.lb126 = New System.Windows.Forms.Label()
        Me.lb125 = New System.Windows.Forms.Label()
        Me.lb124 = New System.Windows.Forms.Label()
        Me.lb123 = New System.Windows.Forms.Label()
        Me.lb122 = New System.Windows.Forms.Label()
        Me.lb121 = New System.Windows.Forms.Label()
        Me.lb120 = New System.Windows.Forms.Label()
        Me.lb119 = New System.Windows.Forms.Label()
        Me.lb118 = New System.Windows.Forms.Label()
        Me.lb117 = New System.Windows.Forms.Label()
        Me.lb116 = New System.Windows.Forms.Label()
        Me.lb115 = New System.Windows.Forms.Label()
        Me.lb114 = New System.Windows.Forms.Label()
        Me.lb113 = New System.Windows.Forms.Label()
        Me.lb112 = New System.Windows.Forms.Label()
        Me.lb110 = New System.Windows.Forms.Label()
        Me.lb109 = New System.Windows.Forms.Label()
        Me.lb108 = New System.Windows.Forms.Label()
        Me.lb107 = New System.Windows.Forms.Label()
        Me.lb106 = New System.Windows.Forms.Label()
        Me.lb105 = New System.Windows.Forms.Label()
        Me.lb104 = New System.Windows.Forms.Label()
        Me.lb103 = New System.Windows.Forms.Label()
        Me.lb102 = New System.Windows.Forms.Label()
        Me.lb101 = New System.Windows.Forms.Label()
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
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2a.SuspendLayout()
        CType(Me.zon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a3.SuspendLayout()
        Me.Panel1a4.SuspendLayout()
        CType(Me.pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.vraagteken, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(768, 22)
        Me.mn1.Text = "1.  Welk getal zit achter het vraagteken ? Het cijfer van de eenheden of van de t" & _
    "ientallen of beide cijfers invullen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(768, 22)
        Me.mn2.Text = "2.  Waar is de plaats van het gegeven getal ? Op het honderdveld in het juiste v" & _
    "akje klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(768, 22)
        Me.mn3.Text = "3.  Welke getallen staan rondom het gegeven getal ? Eén meer of minder en tien m" & _
    "eer of minder dan het gegeven getal."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(768, 22)
        Me.mn4.Text = "4.  Tellen per één en per tien - 1. De getallen vormen door op de juiste cijfers " & _
    "te klikken."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(768, 22)
        Me.mn5.Text = "5.  Tellen per één en per tien - 2.  Op het honderdveld in het juiste vakje klik" & _
    "ken."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(768, 22)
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
        Me.btStop.Location = New System.Drawing.Point(873, 630)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(113, 42)
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(888, 644)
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
        Me.foutx.Location = New System.Drawing.Point(918, 644)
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
        Me.Timer100.Interval = 300
        '
        'Timer2000
        '
        Me.Timer2000.Interval = 2000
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
        Me.webstek.Text = "Piet Claes"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1000
        '
        Me.Timer1000.Interval = 1000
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
        Me.uit.TabIndex = 4360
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
        Me.aan.TabIndex = 4359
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
        Me.btUit.TabIndex = 4358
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
        Me.audio.TabIndex = 4324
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
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 4363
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
        'lbTel
        '
        Me.lbTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.lbTel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.lbTel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.lbTel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.lbTel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbOp
        '
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(776, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = True
        Me.lbTel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(729, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = True
        Me.lbTel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.lbTel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(123, 34)
        Me.Label55.TabIndex = 3687
        Me.Label55.Text = "G o e d :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbTot
        '
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbGoed
        '
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(125, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(514, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbFout
        '
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(369, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel0
        '
        Me.Panel0.BackColor = System.Drawing.Color.Black
        Me.Panel0.Controls.Add(Me.titel)
        Me.Panel0.Controls.Add(Me.Panel1)
        Me.Panel0.Location = New System.Drawing.Point(11, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(980, 590)
        Me.Panel0.TabIndex = 4364
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(210, 16)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(560, 42)
        Me.titel.TabIndex = 4321
        Me.titel.Text = "Tellen per 1 en per 10 :  getallen vormen."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Moccasin
        Me.Panel1.Controls.Add(Me.Panel2a)
        Me.Panel1.Controls.Add(Me.raad2)
        Me.Panel1.Controls.Add(Me.raad1)
        Me.Panel1.Controls.Add(Me.Panel1a3)
        Me.Panel1.Controls.Add(Me.Panel1a4)
        Me.Panel1.Controls.Add(Me.pic0)
        Me.Panel1.Controls.Add(Me.goed2)
        Me.Panel1.Controls.Add(Me.goed1)
        Me.Panel1.Controls.Add(Me.btHulp)
        Me.Panel1.Controls.Add(Me.btOef)
        Me.Panel1.Controls.Add(Me.lbInfo)
        Me.Panel1.Controls.Add(Me.raad0)
        Me.Panel1.Controls.Add(Me.fout1)
        Me.Panel1.Controls.Add(Me.Panel1a2)
        Me.Panel1.Controls.Add(Me.Panel1a1)
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(974, 584)
        Me.Panel1.TabIndex = 4286
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.Moccasin
        Me.Panel2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2a.Controls.Add(Me.zon)
        Me.Panel2a.Controls.Add(Me.lb40)
        Me.Panel2a.Controls.Add(Me.lb100)
        Me.Panel2a.Controls.Add(Me.lb99)
        Me.Panel2a.Controls.Add(Me.lb98)
        Me.Panel2a.Controls.Add(Me.lb97)
        Me.Panel2a.Controls.Add(Me.lb96)
        Me.Panel2a.Controls.Add(Me.lb95)
        Me.Panel2a.Controls.Add(Me.lb94)
        Me.Panel2a.Controls.Add(Me.lb93)
        Me.Panel2a.Controls.Add(Me.lb92)
        Me.Panel2a.Controls.Add(Me.lb91)
        Me.Panel2a.Controls.Add(Me.lb90)
        Me.Panel2a.Controls.Add(Me.lb89)
        Me.Panel2a.Controls.Add(Me.lb88)
        Me.Panel2a.Controls.Add(Me.lb87)
        Me.Panel2a.Controls.Add(Me.lb86)
        Me.Panel2a.Controls.Add(Me.lb85)
        Me.Panel2a.Controls.Add(Me.lb84)
        Me.Panel2a.Controls.Add(Me.lb83)
        Me.Panel2a.Controls.Add(Me.lb82)
        Me.Panel2a.Controls.Add(Me.lb81)
        Me.Panel2a.Controls.Add(Me.lb80)
        Me.Panel2a.Controls.Add(Me.lb79)
        Me.Panel2a.Controls.Add(Me.lb78)
        Me.Panel2a.Controls.Add(Me.lb77)
        Me.Panel2a.Controls.Add(Me.lb76)
        Me.Panel2a.Controls.Add(Me.lb75)
        Me.Panel2a.Controls.Add(Me.lb74)
        Me.Panel2a.Controls.Add(Me.lb73)
        Me.Panel2a.Controls.Add(Me.lb72)
        Me.Panel2a.Controls.Add(Me.lb71)
        Me.Panel2a.Controls.Add(Me.lb70)
        Me.Panel2a.Controls.Add(Me.lb69)
        Me.Panel2a.Controls.Add(Me.lb68)
        Me.Panel2a.Controls.Add(Me.lb67)
        Me.Panel2a.Controls.Add(Me.lb66)
        Me.Panel2a.Controls.Add(Me.lb65)
        Me.Panel2a.Controls.Add(Me.lb64)
        Me.Panel2a.Controls.Add(Me.lb63)
        Me.Panel2a.Controls.Add(Me.lb62)
        Me.Panel2a.Controls.Add(Me.lb61)
        Me.Panel2a.Controls.Add(Me.lb60)
        Me.Panel2a.Controls.Add(Me.lb59)
        Me.Panel2a.Controls.Add(Me.lb58)
        Me.Panel2a.Controls.Add(Me.lb57)
        Me.Panel2a.Controls.Add(Me.lb56)
        Me.Panel2a.Controls.Add(Me.lb55)
        Me.Panel2a.Controls.Add(Me.lb54)
        Me.Panel2a.Controls.Add(Me.lb53)
        Me.Panel2a.Controls.Add(Me.lb52)
        Me.Panel2a.Controls.Add(Me.lb51)
        Me.Panel2a.Controls.Add(Me.lb50)
        Me.Panel2a.Controls.Add(Me.lb49)
        Me.Panel2a.Controls.Add(Me.lb48)
        Me.Panel2a.Controls.Add(Me.lb47)
        Me.Panel2a.Controls.Add(Me.lb46)
        Me.Panel2a.Controls.Add(Me.lb45)
        Me.Panel2a.Controls.Add(Me.lb44)
        Me.Panel2a.Controls.Add(Me.lb43)
        Me.Panel2a.Controls.Add(Me.lb42)
        Me.Panel2a.Controls.Add(Me.lb41)
        Me.Panel2a.Controls.Add(Me.lb39)
        Me.Panel2a.Controls.Add(Me.lb38)
        Me.Panel2a.Controls.Add(Me.lb37)
        Me.Panel2a.Controls.Add(Me.lb36)
        Me.Panel2a.Controls.Add(Me.lb35)
        Me.Panel2a.Controls.Add(Me.lb34)
        Me.Panel2a.Controls.Add(Me.lb33)
        Me.Panel2a.Controls.Add(Me.lb32)
        Me.Panel2a.Controls.Add(Me.lb31)
        Me.Panel2a.Controls.Add(Me.lb30)
        Me.Panel2a.Controls.Add(Me.lb29)
        Me.Panel2a.Controls.Add(Me.lb28)
        Me.Panel2a.Controls.Add(Me.lb27)
        Me.Panel2a.Controls.Add(Me.lb26)
        Me.Panel2a.Controls.Add(Me.lb25)
        Me.Panel2a.Controls.Add(Me.lb24)
        Me.Panel2a.Controls.Add(Me.lb23)
        Me.Panel2a.Controls.Add(Me.lb22)
        Me.Panel2a.Controls.Add(Me.lb21)
        Me.Panel2a.Controls.Add(Me.lb20)
        Me.Panel2a.Controls.Add(Me.lb19)
        Me.Panel2a.Controls.Add(Me.lb18)
        Me.Panel2a.Controls.Add(Me.lb17)
        Me.Panel2a.Controls.Add(Me.lb16)
        Me.Panel2a.Controls.Add(Me.lb15)
        Me.Panel2a.Controls.Add(Me.lb14)
        Me.Panel2a.Controls.Add(Me.lb13)
        Me.Panel2a.Controls.Add(Me.lb12)
        Me.Panel2a.Controls.Add(Me.lb11)
        Me.Panel2a.Controls.Add(Me.lb10)
        Me.Panel2a.Controls.Add(Me.lb9)
        Me.Panel2a.Controls.Add(Me.lb8)
        Me.Panel2a.Controls.Add(Me.lb7)
        Me.Panel2a.Controls.Add(Me.lb6)
        Me.Panel2a.Controls.Add(Me.lb5)
        Me.Panel2a.Controls.Add(Me.lb4)
        Me.Panel2a.Controls.Add(Me.lb3)
        Me.Panel2a.Controls.Add(Me.lb2)
        Me.Panel2a.Controls.Add(Me.lb1)
        Me.Panel2a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2a.Location = New System.Drawing.Point(10, 70)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(500, 500)
        Me.Panel2a.TabIndex = 1364
        '
        'zon
        '
        Me.zon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.zon.Image = CType(resources.GetObject("zon.Image"), System.Drawing.Image)
        Me.zon.Location = New System.Drawing.Point(7, 7)
        Me.zon.Name = "zon"
        Me.zon.Size = New System.Drawing.Size(485, 485)
        Me.zon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon.TabIndex = 1355
        Me.zon.TabStop = False
        Me.zon.Visible = False
        '
        'lb40
        '
        Me.lb40.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb40.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb40.ForeColor = System.Drawing.Color.Red
        Me.lb40.Location = New System.Drawing.Point(445, 151)
        Me.lb40.Name = "lb40"
        Me.lb40.Size = New System.Drawing.Size(44, 44)
        Me.lb40.TabIndex = 643
        Me.lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb100
        '
        Me.lb100.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb100.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb100.ForeColor = System.Drawing.Color.Red
        Me.lb100.Location = New System.Drawing.Point(447, 446)
        Me.lb100.Name = "lb100"
        Me.lb100.Size = New System.Drawing.Size(44, 44)
        Me.lb100.TabIndex = 642
        Me.lb100.Text = "100"
        Me.lb100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb99
        '
        Me.lb99.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb99.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb99.ForeColor = System.Drawing.Color.Red
        Me.lb99.Location = New System.Drawing.Point(399, 446)
        Me.lb99.Name = "lb99"
        Me.lb99.Size = New System.Drawing.Size(44, 44)
        Me.lb99.TabIndex = 641
        Me.lb99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb98
        '
        Me.lb98.BackColor = System.Drawing.Color.LemonChiffon
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
