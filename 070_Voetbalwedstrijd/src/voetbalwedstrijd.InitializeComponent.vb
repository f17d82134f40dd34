Partial Public Class voetbalwedstrijd
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(voetbalwedstrijd))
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
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.info = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb11a = New System.Windows.Forms.Label()
        Me.lb12a = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lb2b = New System.Windows.Forms.Label()
        Me.lb3b = New System.Windows.Forms.Label()
        Me.lb4b = New System.Windows.Forms.Label()
        Me.lb5b = New System.Windows.Forms.Label()
        Me.lb6b = New System.Windows.Forms.Label()
        Me.lb7b = New System.Windows.Forms.Label()
        Me.lb8b = New System.Windows.Forms.Label()
        Me.lb9b = New System.Windows.Forms.Label()
        Me.lb10b = New System.Windows.Forms.Label()
        Me.lb1b = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.goed2c = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel2b = New System.Windows.Forms.Panel()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.zon1 = New System.Windows.Forms.PictureBox()
        Me.pic15 = New System.Windows.Forms.PictureBox()
        Me.pic14 = New System.Windows.Forms.PictureBox()
        Me.pic13 = New System.Windows.Forms.PictureBox()
        Me.pic12 = New System.Windows.Forms.PictureBox()
        Me.pic11 = New System.Windows.Forms.PictureBox()
        Me.pic10 = New System.Windows.Forms.PictureBox()
        Me.pic9 = New System.Windows.Forms.PictureBox()
        Me.pic8 = New System.Windows.Forms.PictureBox()
        Me.pic7 = New System.Windows.Forms.PictureBox()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.lbInfo = New System.Windows.Forms.Label()
        Me.voor14 = New System.Windows.Forms.Label()
        Me.na15 = New System.Windows.Forms.Label()
        Me.voor15 = New System.Windows.Forms.Label()
        Me.na16 = New System.Windows.Forms.Label()
        Me.voor16 = New System.Windows.Forms.Label()
        Me.na12 = New System.Windows.Forms.Label()
        Me.voor12 = New System.Windows.Forms.Label()
        Me.na13 = New System.Windows.Forms.Label()
        Me.voor13 = New System.Windows.Forms.Label()
        Me.na14 = New System.Windows.Forms.Label()
        Me.voor1 = New System.Windows.Forms.Label()
        Me.na1 = New System.Windows.Forms.Label()
        Me.voor2 = New System.Windows.Forms.Label()
        Me.na2 = New System.Windows.Forms.Label()
        Me.voor3 = New System.Windows.Forms.Label()
        Me.na3 = New System.Windows.Forms.Label()
        Me.voor4 = New System.Windows.Forms.Label()
        Me.na4 = New System.Windows.Forms.Label()
        Me.voor5 = New System.Windows.Forms.Label()
        Me.na5 = New System.Windows.Forms.Label()
        Me.voor6 = New System.Windows.Forms.Label()
        Me.na6 = New System.Windows.Forms.Label()
        Me.na7 = New System.Windows.Forms.Label()
        Me.voor7 = New System.Windows.Forms.Label()
        Me.na8 = New System.Windows.Forms.Label()
        Me.voor8 = New System.Windows.Forms.Label()
        Me.voor9 = New System.Windows.Forms.Label()
        Me.na9 = New System.Windows.Forms.Label()
        Me.voor10 = New System.Windows.Forms.Label()
        Me.na10 = New System.Windows.Forms.Label()
        Me.na11 = New System.Windows.Forms.Label()
        Me.voor11 = New System.Windows.Forms.Label()
        Me.pica = New System.Windows.Forms.PictureBox()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.Panel2c = New System.Windows.Forms.Panel()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.deel1 = New System.Windows.Forms.Label()
        Me.deel2 = New System.Windows.Forms.Label()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.lbTel10 = New System.Windows.Forms.Label()
        Me.lbTel9 = New System.Windows.Forms.Label()
        Me.punten = New System.Windows.Forms.Panel()
        Me.lbTel8 = New System.Windows.Forms.Label()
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
        Me.auteur2 = New System.Windows.Forms.Label()
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo, Me.mnAudio})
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
        Me.mn1.Size = New System.Drawing.Size(714, 22)
        Me.mn1.Text = "1. Van twee woorden één woord maken : appel + boom   =   appelboom."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(714, 22)
        Me.mn2.Text = "2. Van twee woorden één woord maken : regen + boog   =   regenboog."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(714, 22)
        Me.mn3.Text = "3. Van twee woorden één woord maken : aard + beving   =   aardbeving."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(714, 22)
        Me.mn4.Text = "4. Van twee woorden één woord maken : bos + paadje   =   bospaadje."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(714, 22)
        Me.mn5.Text = "5. Van twee woorden één woord maken : apen + staartje   =   apenstaartje."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(714, 22)
        Me.mn6.Text = "6. Van twee woorden één woord maken : examen + uitslag   =   examenuitslag."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(714, 22)
        Me.mn7.Text = "7. De naam van een afbeelding vormen door op de twee samenstellende woorden te k" & _
            "likken : potlood + slijper."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(714, 22)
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
        'mnAudio
        '
        Me.mnAudio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1a})
        Me.mnAudio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAudio.Name = "mnAudio"
        Me.mnAudio.Size = New System.Drawing.Size(63, 23)
        Me.mnAudio.Text = "Audio"
        '
        'mn1a
        '
        Me.mn1a.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1a.Name = "mn1a"
        Me.mn1a.Size = New System.Drawing.Size(412, 22)
        Me.mn1a.Text = "Staan de luidsprekers aan  of  ligt de hoofdtelefoon klaar ?"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4284
        Me.Panel1.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Location = New System.Drawing.Point(484, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(9, 529)
        Me.Panel5.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel4.Controls.Add(Me.info)
        Me.Panel4.Controls.Add(Me.lb1a)
        Me.Panel4.Controls.Add(Me.lb7a)
        Me.Panel4.Controls.Add(Me.lb2a)
        Me.Panel4.Controls.Add(Me.lb8a)
        Me.Panel4.Controls.Add(Me.lb3a)
        Me.Panel4.Controls.Add(Me.lb4a)
        Me.Panel4.Controls.Add(Me.lb5a)
        Me.Panel4.Controls.Add(Me.lb6a)
        Me.Panel4.Controls.Add(Me.lb9a)
        Me.Panel4.Controls.Add(Me.lb10a)
        Me.Panel4.Controls.Add(Me.lb11a)
        Me.Panel4.Controls.Add(Me.lb12a)
        Me.Panel4.Location = New System.Drawing.Point(494, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(480, 529)
        Me.Panel4.TabIndex = 1
        '
        'info
        '
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.ForeColor = System.Drawing.Color.Blue
        Me.info.Location = New System.Drawing.Point(10, 13)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(458, 139)
        Me.info.TabIndex = 1062
        Me.info.Text = "Klik op het woord dat met het woord links een nieuw woord vormt, zoals voetbal + " & _
            "wedstrijd."
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Red
        Me.lb1a.Location = New System.Drawing.Point(10, 166)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(220, 50)
        Me.lb1a.TabIndex = 1061
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Red
        Me.lb7a.Location = New System.Drawing.Point(248, 166)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(220, 50)
        Me.lb7a.TabIndex = 1060
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Red
        Me.lb2a.Location = New System.Drawing.Point(10, 226)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(220, 50)
        Me.lb2a.TabIndex = 1059
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Red
        Me.lb8a.Location = New System.Drawing.Point(248, 226)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(220, 50)
        Me.lb8a.TabIndex = 1058
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Red
        Me.lb3a.Location = New System.Drawing.Point(10, 287)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(220, 50)
        Me.lb3a.TabIndex = 1057
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Red
        Me.lb4a.Location = New System.Drawing.Point(10, 347)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(220, 50)
        Me.lb4a.TabIndex = 1056
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Red
        Me.lb5a.Location = New System.Drawing.Point(10, 408)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(220, 50)
        Me.lb5a.TabIndex = 1055
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Red
        Me.lb6a.Location = New System.Drawing.Point(10, 468)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(220, 50)
        Me.lb6a.TabIndex = 1054
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Red
        Me.lb9a.Location = New System.Drawing.Point(248, 287)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(220, 50)
        Me.lb9a.TabIndex = 1053
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Red
        Me.lb10a.Location = New System.Drawing.Point(248, 347)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(220, 50)
        Me.lb10a.TabIndex = 1052
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb11a
        '
        Me.lb11a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb11a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a.ForeColor = System.Drawing.Color.Red
        Me.lb11a.Location = New System.Drawing.Point(248, 407)
        Me.lb11a.Name = "lb11a"
        Me.lb11a.Size = New System.Drawing.Size(220, 50)
        Me.lb11a.TabIndex = 1051
        Me.lb11a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb12a
        '
        Me.lb12a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb12a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a.ForeColor = System.Drawing.Color.Red
        Me.lb12a.Location = New System.Drawing.Point(248, 468)
        Me.lb12a.Name = "lb12a"
        Me.lb12a.Size = New System.Drawing.Size(220, 50)
        Me.lb12a.TabIndex = 1050
        Me.lb12a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel3.Controls.Add(Me.lb2b)
        Me.Panel3.Controls.Add(Me.lb3b)
        Me.Panel3.Controls.Add(Me.lb4b)
        Me.Panel3.Controls.Add(Me.lb5b)
        Me.Panel3.Controls.Add(Me.lb6b)
        Me.Panel3.Controls.Add(Me.lb7b)
        Me.Panel3.Controls.Add(Me.lb8b)
        Me.Panel3.Controls.Add(Me.lb9b)
        Me.Panel3.Controls.Add(Me.lb10b)
        Me.Panel3.Controls.Add(Me.lb1b)
        Me.Panel3.Controls.Add(Me.lb1)
        Me.Panel3.Controls.Add(Me.lb10)
        Me.Panel3.Controls.Add(Me.lb2)
        Me.Panel3.Controls.Add(Me.lb3)
        Me.Panel3.Controls.Add(Me.lb4)
        Me.Panel3.Controls.Add(Me.lb5)
        Me.Panel3.Controls.Add(Me.lb6)
        Me.Panel3.Controls.Add(Me.lb7)
        Me.Panel3.Controls.Add(Me.lb8)
        Me.Panel3.Controls.Add(Me.lb9)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(480, 529)
        Me.Panel3.TabIndex = 0
        '
        'lb2b
        '
        Me.lb2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.ForeColor = System.Drawing.Color.Red
        Me.lb2b.Location = New System.Drawing.Point(270, 60)
        Me.lb2b.Name = "lb2b"
        Me.lb2b.Size = New System.Drawing.Size(200, 49)
        Me.lb2b.TabIndex = 1094
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb2b.Visible = False
        '
        'lb3b
        '
        Me.lb3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.ForeColor = System.Drawing.Color.Red
        Me.lb3b.Location = New System.Drawing.Point(271, 111)
        Me.lb3b.Name = "lb3b"
        Me.lb3b.Size = New System.Drawing.Size(200, 49)
        Me.lb3b.TabIndex = 1093
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb3b.Visible = False
        '
        'lb4b
        '
        Me.lb4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.ForeColor = System.Drawing.Color.Red
        Me.lb4b.Location = New System.Drawing.Point(271, 162)
        Me.lb4b.Name = "lb4b"
        Me.lb4b.Size = New System.Drawing.Size(200, 49)
        Me.lb4b.TabIndex = 1092
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb4b.Visible = False
        '
        'lb5b
        '
        Me.lb5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.ForeColor = System.Drawing.Color.Red
        Me.lb5b.Location = New System.Drawing.Point(270, 213)
        Me.lb5b.Name = "lb5b"
        Me.lb5b.Size = New System.Drawing.Size(200, 49)
        Me.lb5b.TabIndex = 1091
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb5b.Visible = False
        '
        'lb6b
        '
        Me.lb6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.ForeColor = System.Drawing.Color.Red
        Me.lb6b.Location = New System.Drawing.Point(270, 264)
        Me.lb6b.Name = "lb6b"
        Me.lb6b.Size = New System.Drawing.Size(200, 49)
        Me.lb6b.TabIndex = 1090
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb6b.Visible = False
        '
        'lb7b
        '
        Me.lb7b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.ForeColor = System.Drawing.Color.Red
        Me.lb7b.Location = New System.Drawing.Point(270, 315)
        Me.lb7b.Name = "lb7b"
        Me.lb7b.Size = New System.Drawing.Size(200, 49)
        Me.lb7b.TabIndex = 1089
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb7b.Visible = False
        '
        'lb8b
        '
        Me.lb8b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.ForeColor = System.Drawing.Color.Red
        Me.lb8b.Location = New System.Drawing.Point(270, 366)
        Me.lb8b.Name = "lb8b"
        Me.lb8b.Size = New System.Drawing.Size(200, 49)
        Me.lb8b.TabIndex = 1088
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb8b.Visible = False
        '
        'lb9b
        '
        Me.lb9b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.ForeColor = System.Drawing.Color.Red
        Me.lb9b.Location = New System.Drawing.Point(270, 417)
        Me.lb9b.Name = "lb9b"
        Me.lb9b.Size = New System.Drawing.Size(200, 49)
        Me.lb9b.TabIndex = 1087
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb9b.Visible = False
        '
        'lb10b
        '
        Me.lb10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.ForeColor = System.Drawing.Color.Red
        Me.lb10b.Location = New System.Drawing.Point(270, 468)
        Me.lb10b.Name = "lb10b"
        Me.lb10b.Size = New System.Drawing.Size(200, 49)
        Me.lb10b.TabIndex = 1086
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb10b.Visible = False
        '
        'lb1b
        '
        Me.lb1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.ForeColor = System.Drawing.Color.Red
        Me.lb1b.Location = New System.Drawing.Point(270, 9)
        Me.lb1b.Name = "lb1b"
        Me.lb1b.Size = New System.Drawing.Size(200, 49)
        Me.lb1b.TabIndex = 1085
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb1b.Visible = False
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(5, 9)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(272, 49)
        Me.lb1.TabIndex = 1084
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(5, 468)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(272, 49)
        Me.lb10.TabIndex = 1083
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(5, 60)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(272, 49)
        Me.lb2.TabIndex = 1082
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(5, 111)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(272, 49)
        Me.lb3.TabIndex = 1081
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(5, 162)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(272, 49)
        Me.lb4.TabIndex = 1080
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(5, 213)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(272, 49)
        Me.lb5.TabIndex = 1079
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(5, 264)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(272, 49)
        Me.lb6.TabIndex = 1078
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(5, 315)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(272, 49)
        Me.lb7.TabIndex = 1077
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(5, 366)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(272, 49)
        Me.lb8.TabIndex = 1076
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(5, 417)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(272, 49)
        Me.lb9.TabIndex = 1075
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4304
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4303
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4302
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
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
        Me.goedx.Location = New System.Drawing.Point(884, 645)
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
        Me.foutx.Location = New System.Drawing.Point(914, 645)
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
        'Timer2000
        '
        Me.Timer2000.Interval = 2000
        '
        'auteur1
        '
        Me.auteur1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.webstek.Text = "Piet Maes"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.goed2c)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel2b)
        Me.Panel2.Controls.Add(Me.audio)
        Me.Panel2.Controls.Add(Me.zon1)
        Me.Panel2.Controls.Add(Me.pic15)
        Me.Panel2.Controls.Add(Me.pic14)
        Me.Panel2.Controls.Add(Me.pic13)
        Me.Panel2.Controls.Add(Me.pic12)
        Me.Panel2.Controls.Add(Me.pic11)
        Me.Panel2.Controls.Add(Me.pic10)
        Me.Panel2.Controls.Add(Me.pic9)
        Me.Panel2.Controls.Add(Me.pic8)
        Me.Panel2.Controls.Add(Me.pic7)
        Me.Panel2.Controls.Add(Me.pic6)
        Me.Panel2.Controls.Add(Me.pic5)
        Me.Panel2.Controls.Add(Me.pic4)
        Me.Panel2.Controls.Add(Me.pic3)
        Me.Panel2.Controls.Add(Me.pic2)
        Me.Panel2.Controls.Add(Me.pic1)
        Me.Panel2.Controls.Add(Me.lbInfo)
        Me.Panel2.Controls.Add(Me.voor14)
        Me.Panel2.Controls.Add(Me.na15)
        Me.Panel2.Controls.Add(Me.voor15)
        Me.Panel2.Controls.Add(Me.na16)
        Me.Panel2.Controls.Add(Me.voor16)
        Me.Panel2.Controls.Add(Me.na12)
        Me.Panel2.Controls.Add(Me.voor12)
        Me.Panel2.Controls.Add(Me.na13)
        Me.Panel2.Controls.Add(Me.voor13)
        Me.Panel2.Controls.Add(Me.na14)
        Me.Panel2.Controls.Add(Me.voor1)
        Me.Panel2.Controls.Add(Me.na1)
        Me.Panel2.Controls.Add(Me.voor2)
        Me.Panel2.Controls.Add(Me.na2)
        Me.Panel2.Controls.Add(Me.voor3)
        Me.Panel2.Controls.Add(Me.na3)
        Me.Panel2.Controls.Add(Me.voor4)
        Me.Panel2.Controls.Add(Me.na4)
        Me.Panel2.Controls.Add(Me.voor5)
        Me.Panel2.Controls.Add(Me.na5)
        Me.Panel2.Controls.Add(Me.voor6)
        Me.Panel2.Controls.Add(Me.na6)
        Me.Panel2.Controls.Add(Me.na7)
        Me.Panel2.Controls.Add(Me.voor7)
        Me.Panel2.Controls.Add(Me.na8)
        Me.Panel2.Controls.Add(Me.voor8)
        Me.Panel2.Controls.Add(Me.voor9)
        Me.Panel2.Controls.Add(Me.na9)
        Me.Panel2.Controls.Add(Me.voor10)
        Me.Panel2.Controls.Add(Me.na10)
        Me.Panel2.Controls.Add(Me.na11)
        Me.Panel2.Controls.Add(Me.voor11)
        Me.Panel2.Controls.Add(Me.pica)
        Me.Panel2.Controls.Add(Me.goed1b)
        Me.Panel2.Controls.Add(Me.goed1a)
        Me.Panel2.Controls.Add(Me.Panel2c)
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.goed2b)
        Me.Panel2.Controls.Add(Me.deel1)
        Me.Panel2.Controls.Add(Me.deel2)
        Me.Panel2.Location = New System.Drawing.Point(10, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(977, 535)
        Me.Panel2.TabIndex = 4321
        Me.Panel2.Visible = False
        '
        'goed2c
        '
        Me.goed2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(670, 488)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(40, 40)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 4359
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel6.Location = New System.Drawing.Point(252, 474)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(467, 8)
        Me.Panel6.TabIndex = 4356
        Me.Panel6.Visible = False
        '
        'Panel2b
        '
        Me.Panel2b.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2b.Location = New System.Drawing.Point(0, 474)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(254, 61)
        Me.Panel2b.TabIndex = 4358
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(16, 55)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(10, 23)
        Me.audio.TabIndex = 4357
        Me.audio.Visible = False
        '
        'zon1
        '
        Me.zon1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.zon1.Image = CType(resources.GetObject("zon1.Image"), System.Drawing.Image)
        Me.zon1.Location = New System.Drawing.Point(3, 3)
        Me.zon1.Name = "zon1"
        Me.zon1.Size = New System.Drawing.Size(971, 468)
        Me.zon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.zon1.TabIndex = 4356
        Me.zon1.TabStop = False
        Me.zon1.Visible = False
        '
        'pic15
        '
        Me.pic15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic15.Image = CType(resources.GetObject("pic15.Image"), System.Drawing.Image)
        Me.pic15.Location = New System.Drawing.Point(393, 195)
        Me.pic15.Name = "pic15"
        Me.pic15.Size = New System.Drawing.Size(192, 168)
        Me.pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic15.TabIndex = 4355
        Me.pic15.TabStop = False
        Me.pic15.Visible = False
        '
        'pic14
        '
        Me.pic14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pic14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic14.Image = CType(resources.GetObject("pic14.Image"), System.Drawing.Image)
        Me.pic14.Location = New System.Drawing.Point(393, 195)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(192, 168)
        Me.pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic14.TabIndex = 4354
        Me.pic14.TabStop = False
        Me.pic14.Visible = False
        '
        'pic13
        '
        Me.pic13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic13.Image = CType(resources.GetObject("pic13.Image"), System.Drawing.Image)
        Me.pic13.Location = New System.Drawing.Point(393, 195)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(192, 168)
        Me.pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic13.TabIndex = 4353
        Me.pic13.TabStop = False
        Me.pic13.Visible = False
        '
        'pic12
        '
        Me.pic12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic12.Image = CType(resources.GetObject("pic12.Image"), System.Drawing.Image)
        Me.pic12.Location = New System.Drawing.Point(393, 195)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(192, 168)
        Me.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic12.TabIndex = 4352
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic11
        '
        Me.pic11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic11.Image = CType(resources.GetObject("pic11.Image"), System.Drawing.Image)
        Me.pic11.Location = New System.Drawing.Point(393, 195)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(192, 168)
        Me.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic11.TabIndex = 4351
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'pic10
        '
        Me.pic10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        Me.pic10.Location = New System.Drawing.Point(393, 195)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(192, 168)
        Me.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10.TabIndex = 4350
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'pic9
        '
        Me.pic9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        Me.pic9.Location = New System.Drawing.Point(393, 195)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(192, 168)
        Me.pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic9.TabIndex = 4349
        Me.pic9.TabStop = False
        Me.pic9.Visible = False
        '
        'pic8
        '
        Me.pic8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        Me.pic8.Location = New System.Drawing.Point(393, 195)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(192, 168)
        Me.pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic8.TabIndex = 4348
        Me.pic8.TabStop = False
        Me.pic8.Visible = False
        '
        'pic7
        '
        Me.pic7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        Me.pic7.Location = New System.Drawing.Point(393, 195)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(192, 168)
        Me.pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic7.TabIndex = 4347
        Me.pic7.TabStop = False
        Me.pic7.Visible = False
        '
        'pic6
        '
        Me.pic6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.Location = New System.Drawing.Point(393, 195)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(192, 168)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic6.TabIndex = 4346
        Me.pic6.TabStop = False
        Me.pic6.Visible = False
        '
        'pic5
        '
        Me.pic5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.Location = New System.Drawing.Point(393, 195)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(192, 168)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5.TabIndex = 4345
        Me.pic5.TabStop = False
        Me.pic5.Visible = False
        '
        'pic4
        '
        Me.pic4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.Location = New System.Drawing.Point(393, 195)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(192, 168)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 4344
        Me.pic4.TabStop = False
        Me.pic4.Visible = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.Location = New System.Drawing.Point(393, 195)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(192, 168)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 4343
        Me.pic3.TabStop = False
        Me.pic3.Visible = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.Location = New System.Drawing.Point(393, 195)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(192, 168)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 4342
        Me.pic2.TabStop = False
        Me.pic2.Visible = False
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(393, 195)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(192, 168)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 4341
        Me.pic1.TabStop = False
        Me.pic1.Visible = False
        '
        'lbInfo
        '
        Me.lbInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbInfo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo.ForeColor = System.Drawing.Color.Red
        Me.lbInfo.Location = New System.Drawing.Point(2, 2)
        Me.lbInfo.Name = "lbInfo"
        Me.lbInfo.Size = New System.Drawing.Size(973, 85)
        Me.lbInfo.TabIndex = 4340
        Me.lbInfo.Text = "Vorm de naam van de afbeelding door eerst op een donker vakje te klikken en daarn" & _
            "a op een licht."
        Me.lbInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'voor14
        '
        Me.voor14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor14.ForeColor = System.Drawing.Color.Blue
        Me.voor14.Location = New System.Drawing.Point(2, 416)
        Me.voor14.Name = "voor14"
        Me.voor14.Size = New System.Drawing.Size(196, 56)
        Me.voor14.TabIndex = 4339
        Me.voor14.Text = "sleutel"
        Me.voor14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor14.Visible = False
        '
        'na15
        '
        Me.na15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na15.ForeColor = System.Drawing.Color.Blue
        Me.na15.Location = New System.Drawing.Point(197, 416)
        Me.na15.Name = "na15"
        Me.na15.Size = New System.Drawing.Size(196, 56)
        Me.na15.TabIndex = 4338
        Me.na15.Text = "loper"
        Me.na15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na15.Visible = False
        '
        'voor15
        '
        Me.voor15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor15.ForeColor = System.Drawing.Color.Blue
        Me.voor15.Location = New System.Drawing.Point(392, 416)
        Me.voor15.Name = "voor15"
        Me.voor15.Size = New System.Drawing.Size(195, 56)
        Me.voor15.TabIndex = 4337
        Me.voor15.Text = "zieken"
        Me.voor15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor15.Visible = False
        '
        'na16
        '
        Me.na16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na16.ForeColor = System.Drawing.Color.Blue
        Me.na16.Location = New System.Drawing.Point(586, 416)
        Me.na16.Name = "na16"
        Me.na16.Size = New System.Drawing.Size(195, 56)
        Me.na16.TabIndex = 4336
        Me.na16.Text = "kijker"
        Me.na16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na16.Visible = False
        '
        'voor16
        '
        Me.voor16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor16.ForeColor = System.Drawing.Color.Blue
        Me.voor16.Location = New System.Drawing.Point(780, 416)
        Me.voor16.Name = "voor16"
        Me.voor16.Size = New System.Drawing.Size(195, 56)
        Me.voor16.TabIndex = 4335
        Me.voor16.Text = "water"
        Me.voor16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor16.Visible = False
        '
        'na12
        '
        Me.na12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na12.ForeColor = System.Drawing.Color.Blue
        Me.na12.Location = New System.Drawing.Point(2, 361)
        Me.na12.Name = "na12"
        Me.na12.Size = New System.Drawing.Size(196, 56)
        Me.na12.TabIndex = 4334
        Me.na12.Text = "wijzer"
        Me.na12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na12.Visible = False
        '
        'voor12
        '
        Me.voor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor12.ForeColor = System.Drawing.Color.Blue
        Me.voor12.Location = New System.Drawing.Point(197, 361)
        Me.voor12.Name = "voor12"
        Me.voor12.Size = New System.Drawing.Size(196, 56)
        Me.voor12.TabIndex = 4333
        Me.voor12.Text = "boeken"
        Me.voor12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor12.Visible = False
        '
        'na13
        '
        Me.na13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na13.ForeColor = System.Drawing.Color.Blue
        Me.na13.Location = New System.Drawing.Point(392, 361)
        Me.na13.Name = "na13"
        Me.na13.Size = New System.Drawing.Size(195, 56)
        Me.na13.TabIndex = 4332
        Me.na13.Text = "middelen"
        Me.na13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na13.Visible = False
        '
        'voor13
        '
        Me.voor13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor13.ForeColor = System.Drawing.Color.Blue
        Me.voor13.Location = New System.Drawing.Point(586, 361)
        Me.voor13.Name = "voor13"
        Me.voor13.Size = New System.Drawing.Size(195, 56)
        Me.voor13.TabIndex = 4331
        Me.voor13.Text = "schommel"
        Me.voor13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor13.Visible = False
        '
        'na14
        '
        Me.na14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na14.ForeColor = System.Drawing.Color.Blue
        Me.na14.Location = New System.Drawing.Point(780, 361)
        Me.na14.Name = "na14"
        Me.na14.Size = New System.Drawing.Size(195, 56)
        Me.na14.TabIndex = 4330
        Me.na14.Text = "slijper"
        Me.na14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na14.Visible = False
        '
        'voor1
        '
        Me.voor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor1.ForeColor = System.Drawing.Color.Blue
        Me.voor1.Location = New System.Drawing.Point(2, 87)
        Me.voor1.Name = "voor1"
        Me.voor1.Size = New System.Drawing.Size(196, 56)
        Me.voor1.TabIndex = 4329
        Me.voor1.Text = "genees"
        Me.voor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor1.Visible = False
        '
        'na1
        '
        Me.na1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na1.ForeColor = System.Drawing.Color.Blue
        Me.na1.Location = New System.Drawing.Point(197, 87)
        Me.na1.Name = "na1"
        Me.na1.Size = New System.Drawing.Size(196, 56)
        Me.na1.TabIndex = 4328
        Me.na1.Text = "wagen"
        Me.na1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na1.Visible = False
        '
        'voor2
        '
        Me.voor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor2.ForeColor = System.Drawing.Color.Blue
        Me.voor2.Location = New System.Drawing.Point(392, 87)
        Me.voor2.Name = "voor2"
        Me.voor2.Size = New System.Drawing.Size(195, 56)
        Me.voor2.TabIndex = 4327
        Me.voor2.Text = "auto"
        Me.voor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor2.Visible = False
        '
        'na2
        '
        Me.na2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na2.ForeColor = System.Drawing.Color.Blue
        Me.na2.Location = New System.Drawing.Point(586, 87)
        Me.na2.Name = "na2"
        Me.na2.Size = New System.Drawing.Size(195, 56)
        Me.na2.TabIndex = 4326
        Me.na2.Text = "kast"
        Me.na2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na2.Visible = False
        '
        'voor3
        '
        Me.voor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor3.ForeColor = System.Drawing.Color.Blue
        Me.voor3.Location = New System.Drawing.Point(780, 87)
        Me.voor3.Name = "voor3"
        Me.voor3.Size = New System.Drawing.Size(195, 56)
        Me.voor3.TabIndex = 4325
        Me.voor3.Text = "weg"
        Me.voor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor3.Visible = False
        '
        'na3
        '
        Me.na3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na3.ForeColor = System.Drawing.Color.Blue
        Me.na3.Location = New System.Drawing.Point(2, 142)
        Me.na3.Name = "na3"
        Me.na3.Size = New System.Drawing.Size(196, 56)
        Me.na3.TabIndex = 4324
        Me.na3.Text = "tent"
        Me.na3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na3.Visible = False
        '
        'voor4
        '
        Me.voor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor4.ForeColor = System.Drawing.Color.Blue
        Me.voor4.Location = New System.Drawing.Point(197, 142)
        Me.voor4.Name = "voor4"
        Me.voor4.Size = New System.Drawing.Size(196, 56)
        Me.voor4.TabIndex = 4323
        Me.voor4.Text = "potlood"
        Me.voor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor4.Visible = False
        '
        'na4
        '
        Me.na4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na4.ForeColor = System.Drawing.Color.Blue
        Me.na4.Location = New System.Drawing.Point(392, 141)
        Me.na4.Name = "na4"
        Me.na4.Size = New System.Drawing.Size(195, 56)
        Me.na4.TabIndex = 4322
        Me.na4.Text = "ketel"
        Me.na4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na4.Visible = False
        '
        'voor5
        '
        Me.voor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor5.ForeColor = System.Drawing.Color.Blue
        Me.voor5.Location = New System.Drawing.Point(586, 141)
        Me.voor5.Name = "voor5"
        Me.voor5.Size = New System.Drawing.Size(195, 56)
        Me.voor5.TabIndex = 4321
        Me.voor5.Text = "zand"
        Me.voor5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor5.Visible = False
        '
        'na5
        '
        Me.na5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na5.ForeColor = System.Drawing.Color.Blue
        Me.na5.Location = New System.Drawing.Point(780, 141)
        Me.na5.Name = "na5"
        Me.na5.Size = New System.Drawing.Size(195, 56)
        Me.na5.TabIndex = 4320
        Me.na5.Text = "potloden"
        Me.na5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na5.Visible = False
        '
        'voor6
        '
        Me.voor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor6.ForeColor = System.Drawing.Color.Blue
        Me.voor6.Location = New System.Drawing.Point(2, 197)
        Me.voor6.Name = "voor6"
        Me.voor6.Size = New System.Drawing.Size(196, 56)
        Me.voor6.TabIndex = 4319
        Me.voor6.Text = "kleur"
        Me.voor6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor6.Visible = False
        '
        'na6
        '
        Me.na6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na6.ForeColor = System.Drawing.Color.Blue
        Me.na6.Location = New System.Drawing.Point(197, 197)
        Me.na6.Name = "na6"
        Me.na6.Size = New System.Drawing.Size(196, 56)
        Me.na6.TabIndex = 4318
        Me.na6.Text = "paard"
        Me.na6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na6.Visible = False
        '
        'na7
        '
        Me.na7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na7.ForeColor = System.Drawing.Color.Blue
        Me.na7.Location = New System.Drawing.Point(586, 196)
        Me.na7.Name = "na7"
        Me.na7.Size = New System.Drawing.Size(195, 56)
        Me.na7.TabIndex = 4317
        Me.na7.Text = "gat"
        Me.na7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na7.Visible = False
        '
        'voor7
        '
        Me.voor7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor7.ForeColor = System.Drawing.Color.Blue
        Me.voor7.Location = New System.Drawing.Point(780, 196)
        Me.voor7.Name = "voor7"
        Me.voor7.Size = New System.Drawing.Size(195, 56)
        Me.voor7.TabIndex = 4316
        Me.voor7.Text = "vergroot"
        Me.voor7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor7.Visible = False
        '
        'na8
        '
        Me.na8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na8.ForeColor = System.Drawing.Color.Blue
        Me.na8.Location = New System.Drawing.Point(2, 252)
        Me.na8.Name = "na8"
        Me.na8.Size = New System.Drawing.Size(196, 56)
        Me.na8.TabIndex = 4315
        Me.na8.Text = "toestel"
        Me.na8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na8.Visible = False
        '
        'voor8
        '
        Me.voor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor8.ForeColor = System.Drawing.Color.Blue
        Me.voor8.Location = New System.Drawing.Point(196, 252)
        Me.voor8.Name = "voor8"
        Me.voor8.Size = New System.Drawing.Size(196, 56)
        Me.voor8.TabIndex = 4314
        Me.voor8.Text = "vuur"
        Me.voor8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor8.Visible = False
        '
        'voor9
        '
        Me.voor9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor9.ForeColor = System.Drawing.Color.Blue
        Me.voor9.Location = New System.Drawing.Point(586, 251)
        Me.voor9.Name = "voor9"
        Me.voor9.Size = New System.Drawing.Size(195, 56)
        Me.voor9.TabIndex = 4313
        Me.voor9.Text = "televisie"
        Me.voor9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor9.Visible = False
        '
        'na9
        '
        Me.na9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na9.ForeColor = System.Drawing.Color.Blue
        Me.na9.Location = New System.Drawing.Point(780, 251)
        Me.na9.Name = "na9"
        Me.na9.Size = New System.Drawing.Size(195, 56)
        Me.na9.TabIndex = 4312
        Me.na9.Text = "bus"
        Me.na9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na9.Visible = False
        '
        'voor10
        '
        Me.voor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor10.ForeColor = System.Drawing.Color.Blue
        Me.voor10.Location = New System.Drawing.Point(2, 306)
        Me.voor10.Name = "voor10"
        Me.voor10.Size = New System.Drawing.Size(196, 56)
        Me.voor10.TabIndex = 4311
        Me.voor10.Text = "sterren"
        Me.voor10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor10.Visible = False
        '
        'na10
        '
        Me.na10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na10.ForeColor = System.Drawing.Color.Blue
        Me.na10.Location = New System.Drawing.Point(197, 307)
        Me.na10.Name = "na10"
        Me.na10.Size = New System.Drawing.Size(196, 56)
        Me.na10.TabIndex = 4310
        Me.na10.Text = "glas"
        Me.na10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na10.Visible = False
        '
        'na11
        '
        Me.na11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.na11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.na11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.na11.ForeColor = System.Drawing.Color.Blue
        Me.na11.Location = New System.Drawing.Point(586, 306)
        Me.na11.Name = "na11"
        Me.na11.Size = New System.Drawing.Size(195, 56)
        Me.na11.TabIndex = 4309
        Me.na11.Text = "toren"
        Me.na11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.na11.Visible = False
        '
        'voor11
        '
        Me.voor11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.voor11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voor11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voor11.ForeColor = System.Drawing.Color.Blue
        Me.voor11.Location = New System.Drawing.Point(780, 306)
        Me.voor11.Name = "voor11"
        Me.voor11.Size = New System.Drawing.Size(195, 56)
        Me.voor11.TabIndex = 4308
        Me.voor11.Text = "circus"
        Me.voor11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.voor11.Visible = False
        '
        'pica
        '
        Me.pica.Image = CType(resources.GetObject("pica.Image"), System.Drawing.Image)
        Me.pica.Location = New System.Drawing.Point(3, 3)
        Me.pica.Name = "pica"
        Me.pica.Size = New System.Drawing.Size(972, 468)
        Me.pica.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pica.TabIndex = 4307
        Me.pica.TabStop = False
        '
        'goed1b
        '
        Me.goed1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(259, 488)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(40, 40)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4305
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(261, 489)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(40, 40)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 4304
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'Panel2c
        '
        Me.Panel2c.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2c.Location = New System.Drawing.Point(143, 364)
        Me.Panel2c.Name = "Panel2c"
        Me.Panel2c.Size = New System.Drawing.Size(486, 3)
        Me.Panel2c.TabIndex = 4288
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2a.Location = New System.Drawing.Point(717, 474)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(263, 65)
        Me.Panel2a.TabIndex = 4287
        '
        'goed2b
        '
        Me.goed2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(575, 375)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(40, 40)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 2447
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'deel1
        '
        Me.deel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.deel1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel1.ForeColor = System.Drawing.Color.Blue
        Me.deel1.Location = New System.Drawing.Point(256, 484)
        Me.deel1.Name = "deel1"
        Me.deel1.Size = New System.Drawing.Size(232, 49)
        Me.deel1.TabIndex = 2446
        Me.deel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'deel2
        '
        Me.deel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.deel2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deel2.ForeColor = System.Drawing.Color.Red
        Me.deel2.Location = New System.Drawing.Point(480, 484)
        Me.deel2.Name = "deel2"
        Me.deel2.Size = New System.Drawing.Size(235, 49)
        Me.deel2.TabIndex = 2445
        Me.deel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(17, 584)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(32, 32)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4328
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(17, 583)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(32, 32)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4327
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(15, 584)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(32, 32)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4326
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(540, 3)
        Me.uit.Name = "uit"
        Me.uit.Size = New System.Drawing.Size(24, 24)
        Me.uit.TabIndex = 4354
        Me.uit.Text = "X"
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.Visible = False
        '
        'aan
        '
        Me.aan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.aan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.aan.Image = CType(resources.GetObject("aan.Image"), System.Drawing.Image)
        Me.aan.Location = New System.Drawing.Point(540, 3)
        Me.aan.Name = "aan"
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.TabIndex = 4353
        Me.aan.TabStop = False
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Location = New System.Drawing.Point(368, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(170, 29)
        Me.btUit.TabIndex = 4352
        Me.btUit.Text = "Verbetergeluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(368, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(170, 29)
        Me.btAan.TabIndex = 4351
        Me.btAan.Text = "Verbetergeluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-t.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        '
        'lbTel10
        '
        Me.lbTel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel10.Location = New System.Drawing.Point(565, 9)
        Me.lbTel10.Name = "lbTel10"
        Me.lbTel10.Size = New System.Drawing.Size(16, 16)
        Me.lbTel10.TabIndex = 4356
        Me.lbTel10.Text = "0"
        Me.lbTel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel10.Visible = False
        '
        'lbTel9
        '
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel9.Location = New System.Drawing.Point(515, 9)
        Me.lbTel9.Name = "lbTel9"
        Me.lbTel9.Size = New System.Drawing.Size(16, 16)
        Me.lbTel9.TabIndex = 4355
        Me.lbTel9.Text = "0"
        Me.lbTel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel9.Visible = False
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
        Me.punten.Controls.Add(Me.lbTel10)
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
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 4357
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
        'evaluatiepanel
        '
        Me.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.evaluatiepanel.Controls.Add(Me.picBlij)
        Me.evaluatiepanel.Controls.Add(Me.picFier)
        Me.evaluatiepanel.Controls.Add(Me.picSip)
        Me.evaluatiepanel.Controls.Add(Me.PictureBox1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv2)
        Me.evaluatiepanel.Controls.Add(Me.lbEv3)
        Me.evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5122
        '
        'picBlij
        '
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = False
        Me.picBlij.Visible = False
        '
        'picFier
        '
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = False
        Me.picFier.Visible = False
        '
        'picSip
        '
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = False
        Me.picSip.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        '
        'lbEv1
        '
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Location = New System.Drawing.Point(575, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(379, 300)
        Me.lbEv1.TabIndex = 3646
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lbEv2
        '
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Location = New System.Drawing.Point(599, 302)
        Me.lbEv2.Name = "lbEv2"
        Me.lbEv2.Size = New System.Drawing.Size(379, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(379, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5123
        Me.webpanel.Visible = False
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://users.provider.example/pietsoft/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        '
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5124
        '
        'Panelx
        '
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Raad)
        Me.Panelx.Controls.Add(Me.Naam1)
        Me.Panelx.Controls.Add(Me.Naam4)
        Me.Panelx.Controls.Add(Me.Naam0)
        Me.Panelx.Controls.Add(Me.tbNaam)
        Me.Panelx.Controls.Add(Me.Label4)
        Me.Panelx.Controls.Add(Me.Naam3)
        Me.Panelx.Controls.Add(Me.tbFam)
        Me.Panelx.Controls.Add(Me.Naam5)
        Me.Panelx.Controls.Add(Me.Naam2)
        Me.Panelx.Location = New System.Drawing.Point(616, 48)
        Me.Panelx.Name = "Panelx"
        Me.Panelx.Size = New System.Drawing.Size(364, 610)
        Me.Panelx.TabIndex = 5125
        '
        'btOK
        '
        Me.btOK.AutoSize = True
        Me.btOK.BackColor = System.Drawing.Color.SandyBrown
        Me.btOK.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOK.Location = New System.Drawing.Point(146, 466)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(75, 39)
        Me.btOK.TabIndex = 3725
        Me.btOK.Text = "O K"
        Me.btOK.UseVisualStyleBackColor = False
        Me.btOK.Visible = False
        '
        'btSluit
        '
        Me.btSluit.AutoSize = True
        Me.btSluit.BackColor = System.Drawing.Color.SandyBrown
        Me.btSluit.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluit.Location = New System.Drawing.Point(146, 466)
        Me.btSluit.Name = "btSluit"
        Me.btSluit.Size = New System.Drawing.Size(75, 39)
        Me.btSluit.TabIndex = 3724
        Me.btSluit.Text = "O K"
        Me.btSluit.UseVisualStyleBackColor = False
        '
        'Raad
        '
        Me.Raad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Raad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Raad.Cursor = System.Windows.Forms.Cursors.No
        Me.Raad.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raad.ForeColor = System.Drawing.Color.Red
        Me.Raad.Location = New System.Drawing.Point(2, 1)
        Me.Raad.Name = "Raad"
        Me.Raad.Size = New System.Drawing.Size(360, 606)
        Me.Raad.TabIndex = 3723
        Me.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"
        Me.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Raad.Visible = False
        '
        'Naam1
        '
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  " & _
            "je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam4
        '
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam4.ForeColor = System.Drawing.Color.Blue
        Me.Naam4.Location = New System.Drawing.Point(2, 365)
        Me.Naam4.Name = "Naam4"
        Me.Naam4.Size = New System.Drawing.Size(360, 88)
        Me.Naam4.TabIndex = 3709
        Me.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam0
        '
        Me.Naam0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Naam0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam0.ForeColor = System.Drawing.Color.Black
        Me.Naam0.Location = New System.Drawing.Point(2, 532)
        Me.Naam0.Name = "Naam0"
        Me.Naam0.Size = New System.Drawing.Size(180, 40)
        Me.Naam0.TabIndex = 3710
        Me.Naam0.Text = "roepnaam :"
        Me.Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbNaam
        '
        Me.tbNaam.BackColor = System.Drawing.Color.Silver
        Me.tbNaam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Name = "tbNaam"
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.TabIndex = 3711
        Me.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(183, 532)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 40)
        Me.Label4.TabIndex = 3718
        Me.Label4.Text = "familienaam :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam3
        '
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Name = "Naam3"
        Me.Naam3.Size = New System.Drawing.Size(360, 160)
        Me.Naam3.TabIndex = 3712
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knip" & _
            "pert  je  familienaam."
        Me.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbFam
        '
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        '
        'Naam5
        '
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Name = "Naam5"
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TabIndex = 3713
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Naam2
        '
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam2.ForeColor = System.Drawing.Color.Blue
        Me.Naam2.Location = New System.Drawing.Point(2, 111)
        Me.Naam2.Name = "Naam2"
        Me.Naam2.Size = New System.Drawing.Size(360, 102)
        Me.Naam2.TabIndex = 3714
        Me.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panely
        '
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Controls.Add(Me.pic)
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        '
        'pic
        '
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 3667
        Me.pic.TabStop = False
        '
        'voldoende
        '
        Me.voldoende.AutoSize = True
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = False
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5125
        Me.auteurspanel.Visible = False
        '
        'infopanel
        '
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.lbInfo1)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.lbInfo2)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.Location = New System.Drawing.Point(197, 72)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.TabIndex = 5063
        Me.infopanel.Visible = False
        '
        'btSluiten
        '
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(89, 34)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        '
        'lbInfo1
        '
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Name = "lbInfo1"
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TabIndex = 3693
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Piet  Maes ontworpen  met  V i s u a l   B a s i " & _
            "c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 263)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.maes@mail.example"
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo2
        '
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo2.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo2.Location = New System.Drawing.Point(3, 152)
        Me.lbInfo2.Name = "lbInfo2"
        Me.lbInfo2.Size = New System.Drawing.Size(597, 113)
        Me.lbInfo2.TabIndex = 3692
        Me.lbInfo2.Text = "Dit  taalsofwareprogramma  mag  vrij  gebruikt worden."
        Me.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo4
        '
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Name = "lbInfo4"
        Me.lbInfo4.Size = New System.Drawing.Size(597, 96)
        Me.lbInfo4.TabIndex = 3694
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'auteur2
        '
        Me.auteur2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.auteur2.Font = New System.Drawing.Font("Monotype Corsiva", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.auteur2.ForeColor = System.Drawing.Color.White
        Me.auteur2.Location = New System.Drawing.Point(707, 4)
        Me.auteur2.Name = "auteur2"
        Me.auteur2.Size = New System.Drawing.Size(71, 16)
        Me.auteur2.TabIndex = 4318
        Me.auteur2.Text = "Piet Maes"
        Me.auteur2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(3, 34)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(1, 1)
        Me.audio1.TabIndex = 4329
        '
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
        '
        'voetbalwedstrijd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.goed2)
        Me.Controls.Add(Me.goed1)
        Me.Controls.Add(Me.fout1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "voetbalwedstrijd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "voetbal + wedstrijd    =    voetbalwedstrijd"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
