<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plaatjesdictee_1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1a = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1b = New System.Windows.Forms.Panel
        Me.fout0 = New System.Windows.Forms.PictureBox
        Me.btOef = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1c = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.fout6 = New System.Windows.Forms.PictureBox
        Me.fout5 = New System.Windows.Forms.PictureBox
        Me.fout4 = New System.Windows.Forms.PictureBox
        Me.fout3 = New System.Windows.Forms.PictureBox
        Me.fout2 = New System.Windows.Forms.PictureBox
        Me.fout1 = New System.Windows.Forms.PictureBox
        Me.tb6 = New System.Windows.Forms.TextBox
        Me.tb5 = New System.Windows.Forms.TextBox
        Me.tb4 = New System.Windows.Forms.TextBox
        Me.tb3 = New System.Windows.Forms.TextBox
        Me.tb2 = New System.Windows.Forms.TextBox
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.woord1 = New System.Windows.Forms.Label
        Me.goed4 = New System.Windows.Forms.PictureBox
        Me.goed3 = New System.Windows.Forms.PictureBox
        Me.btOef1 = New System.Windows.Forms.Button
        Me.puz6a = New System.Windows.Forms.Label
        Me.puz5a = New System.Windows.Forms.Label
        Me.puz3a = New System.Windows.Forms.Label
        Me.puz4a = New System.Windows.Forms.Label
        Me.puz1a = New System.Windows.Forms.Label
        Me.puz2a = New System.Windows.Forms.Label
        Me.klikX = New System.Windows.Forms.Label
        Me.puz6 = New System.Windows.Forms.Label
        Me.puz5 = New System.Windows.Forms.Label
        Me.puz2 = New System.Windows.Forms.Label
        Me.puz3 = New System.Windows.Forms.Label
        Me.puz4 = New System.Windows.Forms.Label
        Me.puz1 = New System.Windows.Forms.Label
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.raad0 = New System.Windows.Forms.Label
        Me.btStop = New System.Windows.Forms.Button
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label
        Me.webstek = New System.Windows.Forms.Label
        Me.Panel1a = New System.Windows.Forms.Panel
        Me.pic40 = New System.Windows.Forms.PictureBox
        Me.pic39 = New System.Windows.Forms.PictureBox
        Me.pic38 = New System.Windows.Forms.PictureBox
        Me.pic37 = New System.Windows.Forms.PictureBox
        Me.pic36 = New System.Windows.Forms.PictureBox
        Me.pic35 = New System.Windows.Forms.PictureBox
        Me.pic34 = New System.Windows.Forms.PictureBox
        Me.pic33 = New System.Windows.Forms.PictureBox
        Me.pic32 = New System.Windows.Forms.PictureBox
        Me.pic31 = New System.Windows.Forms.PictureBox
        Me.pic30 = New System.Windows.Forms.PictureBox
        Me.pic29 = New System.Windows.Forms.PictureBox
        Me.pic28 = New System.Windows.Forms.PictureBox
        Me.pic27 = New System.Windows.Forms.PictureBox
        Me.pic26 = New System.Windows.Forms.PictureBox
        Me.pic25 = New System.Windows.Forms.PictureBox
        Me.pic24 = New System.Windows.Forms.PictureBox
        Me.pic23 = New System.Windows.Forms.PictureBox
        Me.pic22 = New System.Windows.Forms.PictureBox
        Me.pic21 = New System.Windows.Forms.PictureBox
        Me.pic20 = New System.Windows.Forms.PictureBox
        Me.pic19 = New System.Windows.Forms.PictureBox
        Me.pic18 = New System.Windows.Forms.PictureBox
        Me.pic17 = New System.Windows.Forms.PictureBox
        Me.pic16 = New System.Windows.Forms.PictureBox
        Me.pic15 = New System.Windows.Forms.PictureBox
        Me.pic14 = New System.Windows.Forms.PictureBox
        Me.pic13 = New System.Windows.Forms.PictureBox
        Me.pic12 = New System.Windows.Forms.PictureBox
        Me.pic11 = New System.Windows.Forms.PictureBox
        Me.pic10 = New System.Windows.Forms.PictureBox
        Me.pic9 = New System.Windows.Forms.PictureBox
        Me.pic8 = New System.Windows.Forms.PictureBox
        Me.pic7 = New System.Windows.Forms.PictureBox
        Me.pic6 = New System.Windows.Forms.PictureBox
        Me.pic5 = New System.Windows.Forms.PictureBox
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.woordx = New System.Windows.Forms.Label
        Me.woord = New System.Windows.Forms.Label
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.ProcessRapport = New System.Diagnostics.Process
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.raad3 = New System.Windows.Forms.Label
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
        Me.auteurspanel = New System.Windows.Forms.Panel
        Me.infopanel = New System.Windows.Forms.Panel
        Me.btSluiten = New System.Windows.Forms.Button
        Me.lbInfo1 = New System.Windows.Forms.Label
        Me.lbInfo3 = New System.Windows.Forms.Label
        Me.lbInfo2 = New System.Windows.Forms.Label
        Me.lbInfo4 = New System.Windows.Forms.Label
        Me.naampanel = New System.Windows.Forms.Panel
        Me.Panelx = New System.Windows.Forms.Panel
        Me.btOK = New System.Windows.Forms.Button
        Me.btSluit = New System.Windows.Forms.Button
        Me.Raad = New System.Windows.Forms.Label
        Me.Naam1 = New System.Windows.Forms.Label
        Me.Naam4 = New System.Windows.Forms.Label
        Me.Naam0 = New System.Windows.Forms.Label
        Me.tbNaam = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Naam3 = New System.Windows.Forms.Label
        Me.tbFam = New System.Windows.Forms.TextBox
        Me.Naam5 = New System.Windows.Forms.Label
        Me.Naam2 = New System.Windows.Forms.Label
        Me.Panely = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.voldoende = New System.Windows.Forms.Label
        Me.webpanel = New System.Windows.Forms.Panel
        Me.btCyronoStop = New System.Windows.Forms.Button
        Me.tbCyrono = New System.Windows.Forms.TextBox
        Me.Cyrono = New System.Windows.Forms.WebBrowser
        Me.evaluatiepanel = New System.Windows.Forms.Panel
        Me.picBlij = New System.Windows.Forms.PictureBox
        Me.picFier = New System.Windows.Forms.PictureBox
        Me.picSip = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbEv1 = New System.Windows.Forms.Label
        Me.lbEv2 = New System.Windows.Forms.Label
        Me.lbEv3 = New System.Windows.Forms.Label
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        CType(Me.fout0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1c.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.fout6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a.SuspendLayout()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(641, 22)
        Me.mn1.Text = "1. Twintig  woorden  zoals    b o o m     vormen  door  op  de  passende  lette" & _
            "rs  te  klikken."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(641, 22)
        Me.mn2.Text = "2. Twintig  woorden  zoals    z w a a n     vormen  door  op  de  passende  lette" & _
            "rs  te  klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(641, 22)
        Me.mn3.Text = "3. Twintig  woorden  zoals    b e e r     schrijven  bij  aanbieding  van  de  b" & _
            "etreffende  afbeelding."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(641, 22)
        Me.mn4.Text = "4. Twintig  woorden  zoals    h e r t     schrijven  bij  aanbieding  van  de  b" & _
            "etreffende  afbeelding."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(641, 22)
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
        'Panel1b
        '
        Me.Panel1b.BackColor = System.Drawing.Color.Black
        Me.Panel1b.Controls.Add(Me.fout0)
        Me.Panel1b.Controls.Add(Me.btOef)
        Me.Panel1b.Controls.Add(Me.Label1)
        Me.Panel1b.Controls.Add(Me.Panel1c)
        Me.Panel1b.Controls.Add(Me.puz6a)
        Me.Panel1b.Controls.Add(Me.puz5a)
        Me.Panel1b.Controls.Add(Me.puz3a)
        Me.Panel1b.Controls.Add(Me.puz4a)
        Me.Panel1b.Controls.Add(Me.puz1a)
        Me.Panel1b.Controls.Add(Me.puz2a)
        Me.Panel1b.Controls.Add(Me.klikX)
        Me.Panel1b.Controls.Add(Me.puz6)
        Me.Panel1b.Controls.Add(Me.puz5)
        Me.Panel1b.Controls.Add(Me.puz2)
        Me.Panel1b.Controls.Add(Me.puz3)
        Me.Panel1b.Controls.Add(Me.puz4)
        Me.Panel1b.Controls.Add(Me.puz1)
        Me.Panel1b.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1b.Location = New System.Drawing.Point(0, 195)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(978, 340)
        Me.Panel1b.TabIndex = 4285
        Me.Panel1b.Visible = False
        '
        'fout0
        '
        Me.fout0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout0.Image = CType(resources.GetObject("fout0.Image"), System.Drawing.Image)
        Me.fout0.Location = New System.Drawing.Point(460, 146)
        Me.fout0.Name = "fout0"
        Me.fout0.Size = New System.Drawing.Size(50, 50)
        Me.fout0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout0.TabIndex = 2949
        Me.fout0.TabStop = False
        Me.fout0.Visible = False
        '
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.ForeColor = System.Drawing.Color.Blue
        Me.btOef.Location = New System.Drawing.Point(380, 140)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(208, 60)
        Me.btOef.TabIndex = 2948
        Me.btOef.Text = "Volgend woord"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.No
        Me.Label1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(972, 73)
        Me.Label1.TabIndex = 2947
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1c
        '
        Me.Panel1c.BackColor = System.Drawing.Color.LightGreen
        Me.Panel1c.Controls.Add(Me.Panel2)
        Me.Panel1c.Controls.Add(Me.woord1)
        Me.Panel1c.Controls.Add(Me.goed4)
        Me.Panel1c.Controls.Add(Me.goed3)
        Me.Panel1c.Controls.Add(Me.btOef1)
        Me.Panel1c.Location = New System.Drawing.Point(3, 0)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(972, 337)
        Me.Panel1c.TabIndex = 2934
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.fout6)
        Me.Panel2.Controls.Add(Me.fout5)
        Me.Panel2.Controls.Add(Me.fout4)
        Me.Panel2.Controls.Add(Me.fout3)
        Me.Panel2.Controls.Add(Me.fout2)
        Me.Panel2.Controls.Add(Me.fout1)
        Me.Panel2.Controls.Add(Me.tb6)
        Me.Panel2.Controls.Add(Me.tb5)
        Me.Panel2.Controls.Add(Me.tb4)
        Me.Panel2.Controls.Add(Me.tb3)
        Me.Panel2.Controls.Add(Me.tb2)
        Me.Panel2.Controls.Add(Me.tb1)
        Me.Panel2.Location = New System.Drawing.Point(216, 209)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(544, 78)
        Me.Panel2.TabIndex = 2945
        '
        'fout6
        '
        Me.fout6.BackColor = System.Drawing.Color.LemonChiffon
        Me.fout6.Image = CType(resources.GetObject("fout6.Image"), System.Drawing.Image)
        Me.fout6.Location = New System.Drawing.Point(481, 24)
        Me.fout6.Name = "fout6"
        Me.fout6.Size = New System.Drawing.Size(36, 36)
        Me.fout6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout6.TabIndex = 2956
        Me.fout6.TabStop = False
        Me.fout6.Visible = False
        '
        'fout5
        '
        Me.fout5.BackColor = System.Drawing.Color.LemonChiffon
        Me.fout5.Image = CType(resources.GetObject("fout5.Image"), System.Drawing.Image)
        Me.fout5.Location = New System.Drawing.Point(390, 24)
        Me.fout5.Name = "fout5"
        Me.fout5.Size = New System.Drawing.Size(36, 36)
        Me.fout5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout5.TabIndex = 2955
        Me.fout5.TabStop = False
        Me.fout5.Visible = False
        '
        'fout4
        '
        Me.fout4.BackColor = System.Drawing.Color.LemonChiffon
        Me.fout4.Image = CType(resources.GetObject("fout4.Image"), System.Drawing.Image)
        Me.fout4.Location = New System.Drawing.Point(300, 24)
        Me.fout4.Name = "fout4"
        Me.fout4.Size = New System.Drawing.Size(36, 36)
        Me.fout4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout4.TabIndex = 2954
        Me.fout4.TabStop = False
        Me.fout4.Visible = False
        '
        'fout3
        '
        Me.fout3.BackColor = System.Drawing.Color.LemonChiffon
        Me.fout3.Image = CType(resources.GetObject("fout3.Image"), System.Drawing.Image)
        Me.fout3.Location = New System.Drawing.Point(210, 24)
        Me.fout3.Name = "fout3"
        Me.fout3.Size = New System.Drawing.Size(36, 36)
        Me.fout3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout3.TabIndex = 2953
        Me.fout3.TabStop = False
        Me.fout3.Visible = False
        '
        'fout2
        '
        Me.fout2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fout2.Image = CType(resources.GetObject("fout2.Image"), System.Drawing.Image)
        Me.fout2.Location = New System.Drawing.Point(120, 24)
        Me.fout2.Name = "fout2"
        Me.fout2.Size = New System.Drawing.Size(36, 36)
        Me.fout2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout2.TabIndex = 2952
        Me.fout2.TabStop = False
        Me.fout2.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(30, 24)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(36, 36)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2951
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'tb6
        '
        Me.tb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6.ForeColor = System.Drawing.Color.Blue
        Me.tb6.Location = New System.Drawing.Point(452, 2)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(90, 74)
        Me.tb6.TabIndex = 2950
        Me.tb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb5
        '
        Me.tb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5.ForeColor = System.Drawing.Color.Blue
        Me.tb5.Location = New System.Drawing.Point(362, 2)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(90, 74)
        Me.tb5.TabIndex = 2949
        Me.tb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4
        '
        Me.tb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4.ForeColor = System.Drawing.Color.Blue
        Me.tb4.Location = New System.Drawing.Point(272, 2)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(90, 74)
        Me.tb4.TabIndex = 2948
        Me.tb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3
        '
        Me.tb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3.ForeColor = System.Drawing.Color.Blue
        Me.tb3.Location = New System.Drawing.Point(182, 2)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(90, 74)
        Me.tb3.TabIndex = 2947
        Me.tb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2
        '
        Me.tb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2.ForeColor = System.Drawing.Color.Blue
        Me.tb2.Location = New System.Drawing.Point(92, 2)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(90, 74)
        Me.tb2.TabIndex = 2946
        Me.tb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1
        '
        Me.tb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.Color.Blue
        Me.tb1.Location = New System.Drawing.Point(2, 2)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(90, 74)
        Me.tb1.TabIndex = 2945
        Me.tb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'woord1
        '
        Me.woord1.BackColor = System.Drawing.Color.Navy
        Me.woord1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woord1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woord1.Location = New System.Drawing.Point(450, 33)
        Me.woord1.Name = "woord1"
        Me.woord1.Size = New System.Drawing.Size(72, 72)
        Me.woord1.TabIndex = 2932
        Me.woord1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.woord1.Visible = False
        '
        'goed4
        '
        Me.goed4.BackColor = System.Drawing.Color.LightGreen
        Me.goed4.Image = CType(resources.GetObject("goed4.Image"), System.Drawing.Image)
        Me.goed4.Location = New System.Drawing.Point(670, 47)
        Me.goed4.Name = "goed4"
        Me.goed4.Size = New System.Drawing.Size(64, 64)
        Me.goed4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed4.TabIndex = 2931
        Me.goed4.TabStop = False
        Me.goed4.Visible = False
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.LightGreen
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(238, 47)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 2930
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'btOef1
        '
        Me.btOef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btOef1.Location = New System.Drawing.Point(373, 40)
        Me.btOef1.Name = "btOef1"
        Me.btOef1.Size = New System.Drawing.Size(217, 60)
        Me.btOef1.TabIndex = 2929
        Me.btOef1.Text = "&Volgend woord"
        Me.btOef1.UseVisualStyleBackColor = False
        Me.btOef1.Visible = False
        '
        'puz6a
        '
        Me.puz6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz6a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz6a.ForeColor = System.Drawing.Color.Blue
        Me.puz6a.Location = New System.Drawing.Point(814, 207)
        Me.puz6a.Name = "puz6a"
        Me.puz6a.Size = New System.Drawing.Size(161, 130)
        Me.puz6a.TabIndex = 2941
        Me.puz6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz5a
        '
        Me.puz5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz5a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz5a.ForeColor = System.Drawing.Color.Blue
        Me.puz5a.Location = New System.Drawing.Point(652, 207)
        Me.puz5a.Name = "puz5a"
        Me.puz5a.Size = New System.Drawing.Size(161, 130)
        Me.puz5a.TabIndex = 2940
        Me.puz5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz3a
        '
        Me.puz3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz3a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz3a.ForeColor = System.Drawing.Color.Blue
        Me.puz3a.Location = New System.Drawing.Point(328, 207)
        Me.puz3a.Name = "puz3a"
        Me.puz3a.Size = New System.Drawing.Size(161, 130)
        Me.puz3a.TabIndex = 2939
        Me.puz3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz4a
        '
        Me.puz4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz4a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz4a.ForeColor = System.Drawing.Color.Blue
        Me.puz4a.Location = New System.Drawing.Point(490, 207)
        Me.puz4a.Name = "puz4a"
        Me.puz4a.Size = New System.Drawing.Size(161, 130)
        Me.puz4a.TabIndex = 2938
        Me.puz4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1a
        '
        Me.puz1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1a.ForeColor = System.Drawing.Color.Blue
        Me.puz1a.Location = New System.Drawing.Point(3, 207)
        Me.puz1a.Name = "puz1a"
        Me.puz1a.Size = New System.Drawing.Size(162, 130)
        Me.puz1a.TabIndex = 2937
        Me.puz1a.Text = "p"
        Me.puz1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz2a
        '
        Me.puz2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz2a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz2a.ForeColor = System.Drawing.Color.Blue
        Me.puz2a.Location = New System.Drawing.Point(166, 207)
        Me.puz2a.Name = "puz2a"
        Me.puz2a.Size = New System.Drawing.Size(161, 130)
        Me.puz2a.TabIndex = 2936
        Me.puz2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'klikX
        '
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikX.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Magenta
        Me.klikX.Location = New System.Drawing.Point(4, 0)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(971, 130)
        Me.klikX.TabIndex = 2935
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klikX.Visible = False
        '
        'puz6
        '
        Me.puz6.BackColor = System.Drawing.Color.LemonChiffon
        Me.puz6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz6.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz6.ForeColor = System.Drawing.Color.Magenta
        Me.puz6.Location = New System.Drawing.Point(814, 0)
        Me.puz6.Name = "puz6"
        Me.puz6.Size = New System.Drawing.Size(161, 130)
        Me.puz6.TabIndex = 2934
        Me.puz6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz5
        '
        Me.puz5.BackColor = System.Drawing.Color.LemonChiffon
        Me.puz5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz5.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz5.ForeColor = System.Drawing.Color.Magenta
        Me.puz5.Location = New System.Drawing.Point(652, 0)
        Me.puz5.Name = "puz5"
        Me.puz5.Size = New System.Drawing.Size(161, 130)
        Me.puz5.TabIndex = 2933
        Me.puz5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz2
        '
        Me.puz2.BackColor = System.Drawing.Color.LemonChiffon
        Me.puz2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz2.ForeColor = System.Drawing.Color.Magenta
        Me.puz2.Location = New System.Drawing.Point(165, 0)
        Me.puz2.Name = "puz2"
        Me.puz2.Size = New System.Drawing.Size(161, 130)
        Me.puz2.TabIndex = 2932
        Me.puz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz3
        '
        Me.puz3.BackColor = System.Drawing.Color.LemonChiffon
        Me.puz3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz3.ForeColor = System.Drawing.Color.Magenta
        Me.puz3.Location = New System.Drawing.Point(328, 0)
        Me.puz3.Name = "puz3"
        Me.puz3.Size = New System.Drawing.Size(161, 130)
        Me.puz3.TabIndex = 2931
        Me.puz3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz4
        '
        Me.puz4.BackColor = System.Drawing.Color.LemonChiffon
        Me.puz4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz4.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz4.ForeColor = System.Drawing.Color.Magenta
        Me.puz4.Location = New System.Drawing.Point(490, 0)
        Me.puz4.Name = "puz4"
        Me.puz4.Size = New System.Drawing.Size(161, 130)
        Me.puz4.TabIndex = 2930
        Me.puz4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1
        '
        Me.puz1.BackColor = System.Drawing.Color.LemonChiffon
        Me.puz1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1.ForeColor = System.Drawing.Color.Magenta
        Me.puz1.Location = New System.Drawing.Point(3, 0)
        Me.puz1.Name = "puz1"
        Me.puz1.Size = New System.Drawing.Size(161, 130)
        Me.puz1.TabIndex = 2929
        Me.puz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.raad2.Size = New System.Drawing.Size(980, 50)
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
        Me.raad1.Size = New System.Drawing.Size(980, 50)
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
        Me.goedx.Location = New System.Drawing.Point(891, 649)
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
        Me.foutx.Location = New System.Drawing.Point(921, 649)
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
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1a.Controls.Add(Me.pic40)
        Me.Panel1a.Controls.Add(Me.pic39)
        Me.Panel1a.Controls.Add(Me.pic38)
        Me.Panel1a.Controls.Add(Me.pic37)
        Me.Panel1a.Controls.Add(Me.pic36)
        Me.Panel1a.Controls.Add(Me.pic35)
        Me.Panel1a.Controls.Add(Me.pic34)
        Me.Panel1a.Controls.Add(Me.pic33)
        Me.Panel1a.Controls.Add(Me.pic32)
        Me.Panel1a.Controls.Add(Me.pic31)
        Me.Panel1a.Controls.Add(Me.pic30)
        Me.Panel1a.Controls.Add(Me.pic29)
        Me.Panel1a.Controls.Add(Me.pic28)
        Me.Panel1a.Controls.Add(Me.pic27)
        Me.Panel1a.Controls.Add(Me.pic26)
        Me.Panel1a.Controls.Add(Me.pic25)
        Me.Panel1a.Controls.Add(Me.pic24)
        Me.Panel1a.Controls.Add(Me.pic23)
        Me.Panel1a.Controls.Add(Me.pic22)
        Me.Panel1a.Controls.Add(Me.pic21)
        Me.Panel1a.Controls.Add(Me.pic20)
        Me.Panel1a.Controls.Add(Me.pic19)
        Me.Panel1a.Controls.Add(Me.pic18)
        Me.Panel1a.Controls.Add(Me.pic17)
        Me.Panel1a.Controls.Add(Me.pic16)
        Me.Panel1a.Controls.Add(Me.pic15)
        Me.Panel1a.Controls.Add(Me.pic14)
        Me.Panel1a.Controls.Add(Me.pic13)
        Me.Panel1a.Controls.Add(Me.pic12)
        Me.Panel1a.Controls.Add(Me.pic11)
        Me.Panel1a.Controls.Add(Me.pic10)
        Me.Panel1a.Controls.Add(Me.pic9)
        Me.Panel1a.Controls.Add(Me.pic8)
        Me.Panel1a.Controls.Add(Me.pic7)
        Me.Panel1a.Controls.Add(Me.pic6)
        Me.Panel1a.Controls.Add(Me.pic5)
        Me.Panel1a.Controls.Add(Me.pic4)
        Me.Panel1a.Controls.Add(Me.pic3)
        Me.Panel1a.Controls.Add(Me.pic2)
        Me.Panel1a.Controls.Add(Me.pic1)
        Me.Panel1a.Controls.Add(Me.goed1)
        Me.Panel1a.Controls.Add(Me.goed2)
        Me.Panel1a.Location = New System.Drawing.Point(3, 3)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(972, 134)
        Me.Panel1a.TabIndex = 2
        '
        'pic40
        '
        Me.pic40.Image = CType(resources.GetObject("pic40.Image"), System.Drawing.Image)
        Me.pic40.Location = New System.Drawing.Point(429, 4)
        Me.pic40.Name = "pic40"
        Me.pic40.Size = New System.Drawing.Size(126, 126)
        Me.pic40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic40.TabIndex = 2891
        Me.pic40.TabStop = False
        Me.pic40.Visible = False
        '
        'pic39
        '
        Me.pic39.Image = CType(resources.GetObject("pic39.Image"), System.Drawing.Image)
        Me.pic39.Location = New System.Drawing.Point(379, 4)
        Me.pic39.Name = "pic39"
        Me.pic39.Size = New System.Drawing.Size(210, 126)
        Me.pic39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic39.TabIndex = 2890
        Me.pic39.TabStop = False
        Me.pic39.Visible = False
        '
        'pic38
        '
        Me.pic38.Image = CType(resources.GetObject("pic38.Image"), System.Drawing.Image)
        Me.pic38.Location = New System.Drawing.Point(374, 4)
        Me.pic38.Name = "pic38"
        Me.pic38.Size = New System.Drawing.Size(184, 126)
        Me.pic38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic38.TabIndex = 2889
        Me.pic38.TabStop = False
        Me.pic38.Visible = False
        '
        'pic37
        '
        Me.pic37.Image = CType(resources.GetObject("pic37.Image"), System.Drawing.Image)
        Me.pic37.Location = New System.Drawing.Point(424, 4)
        Me.pic37.Name = "pic37"
        Me.pic37.Size = New System.Drawing.Size(117, 126)
        Me.pic37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic37.TabIndex = 2888
        Me.pic37.TabStop = False
        Me.pic37.Visible = False
        '
        'pic36
        '
        Me.pic36.Image = CType(resources.GetObject("pic36.Image"), System.Drawing.Image)
        Me.pic36.Location = New System.Drawing.Point(431, 4)
        Me.pic36.Name = "pic36"
        Me.pic36.Size = New System.Drawing.Size(122, 126)
        Me.pic36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic36.TabIndex = 2887
        Me.pic36.TabStop = False
        Me.pic36.Visible = False
        '
        'pic35
        '
        Me.pic35.Image = CType(resources.GetObject("pic35.Image"), System.Drawing.Image)
        Me.pic35.Location = New System.Drawing.Point(441, 8)
        Me.pic35.Name = "pic35"
        Me.pic35.Size = New System.Drawing.Size(109, 126)
        Me.pic35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic35.TabIndex = 2886
        Me.pic35.TabStop = False
        Me.pic35.Visible = False
        '
        'pic34
        '
        Me.pic34.Image = CType(resources.GetObject("pic34.Image"), System.Drawing.Image)
        Me.pic34.Location = New System.Drawing.Point(426, 8)
        Me.pic34.Name = "pic34"
        Me.pic34.Size = New System.Drawing.Size(123, 126)
        Me.pic34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic34.TabIndex = 2885
        Me.pic34.TabStop = False
        Me.pic34.Visible = False
        '
        'pic33
        '
        Me.pic33.Image = CType(resources.GetObject("pic33.Image"), System.Drawing.Image)
        Me.pic33.Location = New System.Drawing.Point(428, 4)
        Me.pic33.Name = "pic33"
        Me.pic33.Size = New System.Drawing.Size(125, 126)
        Me.pic33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic33.TabIndex = 2884
        Me.pic33.TabStop = False
        Me.pic33.Visible = False
        '
        'pic32
        '
        Me.pic32.Image = CType(resources.GetObject("pic32.Image"), System.Drawing.Image)
        Me.pic32.Location = New System.Drawing.Point(407, 4)
        Me.pic32.Name = "pic32"
        Me.pic32.Size = New System.Drawing.Size(150, 126)
        Me.pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic32.TabIndex = 2883
        Me.pic32.TabStop = False
        Me.pic32.Visible = False
        '
        'pic31
        '
        Me.pic31.Image = CType(resources.GetObject("pic31.Image"), System.Drawing.Image)
        Me.pic31.Location = New System.Drawing.Point(412, 4)
        Me.pic31.Name = "pic31"
        Me.pic31.Size = New System.Drawing.Size(145, 126)
        Me.pic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic31.TabIndex = 2882
        Me.pic31.TabStop = False
        Me.pic31.Visible = False
        '
        'pic30
        '
        Me.pic30.Image = CType(resources.GetObject("pic30.Image"), System.Drawing.Image)
        Me.pic30.Location = New System.Drawing.Point(448, 4)
        Me.pic30.Name = "pic30"
        Me.pic30.Size = New System.Drawing.Size(61, 126)
        Me.pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic30.TabIndex = 2881
        Me.pic30.TabStop = False
        Me.pic30.Visible = False
        '
        'pic29
        '
        Me.pic29.Image = CType(resources.GetObject("pic29.Image"), System.Drawing.Image)
        Me.pic29.Location = New System.Drawing.Point(392, 4)
        Me.pic29.Name = "pic29"
        Me.pic29.Size = New System.Drawing.Size(180, 126)
        Me.pic29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic29.TabIndex = 2880
        Me.pic29.TabStop = False
        Me.pic29.Visible = False
        '
        'pic28
        '
        Me.pic28.Image = CType(resources.GetObject("pic28.Image"), System.Drawing.Image)
        Me.pic28.Location = New System.Drawing.Point(419, 4)
        Me.pic28.Name = "pic28"
        Me.pic28.Size = New System.Drawing.Size(127, 126)
        Me.pic28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic28.TabIndex = 2879
        Me.pic28.TabStop = False
        Me.pic28.Visible = False
        '
        'pic27
        '
        Me.pic27.Image = CType(resources.GetObject("pic27.Image"), System.Drawing.Image)
        Me.pic27.Location = New System.Drawing.Point(422, 4)
        Me.pic27.Name = "pic27"
        Me.pic27.Size = New System.Drawing.Size(128, 126)
        Me.pic27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic27.TabIndex = 2878
        Me.pic27.TabStop = False
        Me.pic27.Visible = False
        '
        'pic26
        '
        Me.pic26.Image = CType(resources.GetObject("pic26.Image"), System.Drawing.Image)
        Me.pic26.Location = New System.Drawing.Point(418, 4)
        Me.pic26.Name = "pic26"
        Me.pic26.Size = New System.Drawing.Size(125, 126)
        Me.pic26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic26.TabIndex = 2877
        Me.pic26.TabStop = False
        Me.pic26.Visible = False
        '
        'pic25
        '
        Me.pic25.Image = CType(resources.GetObject("pic25.Image"), System.Drawing.Image)
        Me.pic25.Location = New System.Drawing.Point(392, 4)
        Me.pic25.Name = "pic25"
        Me.pic25.Size = New System.Drawing.Size(185, 126)
        Me.pic25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic25.TabIndex = 2876
        Me.pic25.TabStop = False
        Me.pic25.Visible = False
        '
        'pic24
        '
        Me.pic24.Image = CType(resources.GetObject("pic24.Image"), System.Drawing.Image)
        Me.pic24.Location = New System.Drawing.Point(424, 4)
        Me.pic24.Name = "pic24"
        Me.pic24.Size = New System.Drawing.Size(109, 126)
        Me.pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic24.TabIndex = 2875
        Me.pic24.TabStop = False
        Me.pic24.Visible = False
        '
        'pic23
        '
        Me.pic23.Image = CType(resources.GetObject("pic23.Image"), System.Drawing.Image)
        Me.pic23.Location = New System.Drawing.Point(425, 4)
        Me.pic23.Name = "pic23"
        Me.pic23.Size = New System.Drawing.Size(122, 126)
        Me.pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic23.TabIndex = 2874
        Me.pic23.TabStop = False
        Me.pic23.Visible = False
        '
        'pic22
        '
        Me.pic22.Image = CType(resources.GetObject("pic22.Image"), System.Drawing.Image)
        Me.pic22.Location = New System.Drawing.Point(429, 4)
        Me.pic22.Name = "pic22"
        Me.pic22.Size = New System.Drawing.Size(115, 126)
        Me.pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic22.TabIndex = 2873
        Me.pic22.TabStop = False
        Me.pic22.Visible = False
        '
        'pic21
        '
        Me.pic21.Image = CType(resources.GetObject("pic21.Image"), System.Drawing.Image)
        Me.pic21.Location = New System.Drawing.Point(410, 4)
        Me.pic21.Name = "pic21"
        Me.pic21.Size = New System.Drawing.Size(152, 126)
        Me.pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic21.TabIndex = 2872
        Me.pic21.TabStop = False
        Me.pic21.Visible = False
        '
        'pic20
        '
        Me.pic20.Image = CType(resources.GetObject("pic20.Image"), System.Drawing.Image)
        Me.pic20.Location = New System.Drawing.Point(394, 8)
        Me.pic20.Name = "pic20"
        Me.pic20.Size = New System.Drawing.Size(187, 126)
        Me.pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic20.TabIndex = 2871
        Me.pic20.TabStop = False
        Me.pic20.Visible = False
        '
        'pic19
        '
        Me.pic19.Image = CType(resources.GetObject("pic19.Image"), System.Drawing.Image)
        Me.pic19.Location = New System.Drawing.Point(409, 4)
        Me.pic19.Name = "pic19"
        Me.pic19.Size = New System.Drawing.Size(155, 126)
        Me.pic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic19.TabIndex = 2870
        Me.pic19.TabStop = False
        Me.pic19.Visible = False
        '
        'pic18
        '
        Me.pic18.Image = CType(resources.GetObject("pic18.Image"), System.Drawing.Image)
        Me.pic18.Location = New System.Drawing.Point(453, 4)
        Me.pic18.Name = "pic18"
        Me.pic18.Size = New System.Drawing.Size(100, 126)
        Me.pic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic18.TabIndex = 2869
        Me.pic18.TabStop = False
        Me.pic18.Visible = False
        '
        'pic17
        '
        Me.pic17.Image = CType(resources.GetObject("pic17.Image"), System.Drawing.Image)
        Me.pic17.Location = New System.Drawing.Point(435, 4)
        Me.pic17.Name = "pic17"
        Me.pic17.Size = New System.Drawing.Size(121, 126)
        Me.pic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic17.TabIndex = 2868
        Me.pic17.TabStop = False
        Me.pic17.Visible = False
        '
        'pic16
        '
        Me.pic16.Image = CType(resources.GetObject("pic16.Image"), System.Drawing.Image)
        Me.pic16.Location = New System.Drawing.Point(350, 4)
        Me.pic16.Name = "pic16"
        Me.pic16.Size = New System.Drawing.Size(265, 126)
        Me.pic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic16.TabIndex = 2867
        Me.pic16.TabStop = False
        Me.pic16.Visible = False
        '
        'pic15
        '
        Me.pic15.Image = CType(resources.GetObject("pic15.Image"), System.Drawing.Image)
        Me.pic15.Location = New System.Drawing.Point(426, 4)
        Me.pic15.Name = "pic15"
        Me.pic15.Size = New System.Drawing.Size(135, 126)
        Me.pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic15.TabIndex = 2866
        Me.pic15.TabStop = False
        Me.pic15.Visible = False
        '
        'pic14
        '
        Me.pic14.Image = CType(resources.GetObject("pic14.Image"), System.Drawing.Image)
        Me.pic14.Location = New System.Drawing.Point(388, 4)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(189, 126)
        Me.pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic14.TabIndex = 2865
        Me.pic14.TabStop = False
        Me.pic14.Visible = False
        '
        'pic13
        '
        Me.pic13.Image = CType(resources.GetObject("pic13.Image"), System.Drawing.Image)
        Me.pic13.Location = New System.Drawing.Point(434, 4)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(118, 126)
        Me.pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic13.TabIndex = 2864
        Me.pic13.TabStop = False
        Me.pic13.Visible = False
        '
        'pic12
        '
        Me.pic12.Image = CType(resources.GetObject("pic12.Image"), System.Drawing.Image)
        Me.pic12.Location = New System.Drawing.Point(398, 4)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(165, 126)
        Me.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic12.TabIndex = 2863
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic11
        '
        Me.pic11.Image = CType(resources.GetObject("pic11.Image"), System.Drawing.Image)
        Me.pic11.Location = New System.Drawing.Point(436, 4)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(112, 126)
        Me.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic11.TabIndex = 2862
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'pic10
        '
        Me.pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        Me.pic10.Location = New System.Drawing.Point(388, 4)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(190, 126)
        Me.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic10.TabIndex = 2861
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'pic9
        '
        Me.pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        Me.pic9.Location = New System.Drawing.Point(443, 4)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(100, 126)
        Me.pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic9.TabIndex = 2860
        Me.pic9.TabStop = False
        Me.pic9.Visible = False
        '
        'pic8
        '
        Me.pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        Me.pic8.Location = New System.Drawing.Point(429, 4)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(126, 126)
        Me.pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic8.TabIndex = 2859
        Me.pic8.TabStop = False
        Me.pic8.Visible = False
        '
        'pic7
        '
        Me.pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        Me.pic7.Location = New System.Drawing.Point(449, 4)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(85, 126)
        Me.pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic7.TabIndex = 2858
        Me.pic7.TabStop = False
        Me.pic7.Visible = False
        '
        'pic6
        '
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.Location = New System.Drawing.Point(414, 4)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(152, 126)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic6.TabIndex = 2857
        Me.pic6.TabStop = False
        Me.pic6.Visible = False
        '
        'pic5
        '
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.Location = New System.Drawing.Point(447, 4)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(88, 126)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic5.TabIndex = 2856
        Me.pic5.TabStop = False
        Me.pic5.Visible = False
        '
        'pic4
        '
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.Location = New System.Drawing.Point(434, 4)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(120, 126)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic4.TabIndex = 2855
        Me.pic4.TabStop = False
        Me.pic4.Visible = False
        '
        'pic3
        '
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.Location = New System.Drawing.Point(447, 4)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(87, 126)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic3.TabIndex = 2854
        Me.pic3.TabStop = False
        Me.pic3.Visible = False
        '
        'pic2
        '
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.Location = New System.Drawing.Point(460, 4)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(70, 126)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic2.TabIndex = 2853
        Me.pic2.TabStop = False
        Me.pic2.Visible = False
        '
        'pic1
        '
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(410, 4)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(152, 126)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic1.TabIndex = 2852
        Me.pic1.TabStop = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(128, 35)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 2811
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(756, 35)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 2810
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.woordx)
        Me.Panel1.Controls.Add(Me.woord)
        Me.Panel1.Controls.Add(Me.audio)
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Controls.Add(Me.Panel1b)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4284
        Me.Panel1.Visible = False
        '
        'woordx
        '
        Me.woordx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.woordx.Cursor = System.Windows.Forms.Cursors.No
        Me.woordx.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woordx.ForeColor = System.Drawing.Color.White
        Me.woordx.Location = New System.Drawing.Point(3, 139)
        Me.woordx.Name = "woordx"
        Me.woordx.Size = New System.Drawing.Size(972, 55)
        Me.woordx.TabIndex = 2939
        Me.woordx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'woord
        '
        Me.woord.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.woord.Cursor = System.Windows.Forms.Cursors.No
        Me.woord.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord.ForeColor = System.Drawing.Color.White
        Me.woord.Location = New System.Drawing.Point(3, 138)
        Me.woord.Name = "woord"
        Me.woord.Size = New System.Drawing.Size(972, 55)
        Me.woord.TabIndex = 2937
        Me.woord.Text = "kat"
        Me.woord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(11, 152)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(10, 23)
        Me.audio.TabIndex = 2935
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Cursor = System.Windows.Forms.Cursors.No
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
        Me.aan.Cursor = System.Windows.Forms.Cursors.No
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
        Me.btUit.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.btAan.Cursor = System.Windows.Forms.Cursors.Hand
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
        'Timer80
        '
        Me.Timer80.Interval = 80
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4304
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'punten
        '
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.punten.Controls.Add(Me.lbTel8)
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
        Me.punten.TabIndex = 4355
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
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5128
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
        Me.infopanel.Location = New System.Drawing.Point(197, 100)
        Me.infopanel.Name = "infopanel"
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.TabIndex = 4336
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
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Alderix  Ixnerio ontworpen  met  V i s u a l   B a s i " & _
            "c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbInfo3
        '
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Location = New System.Drawing.Point(3, 264)
        Me.lbInfo3.Name = "lbInfo3"
        Me.lbInfo3.Size = New System.Drawing.Size(597, 141)
        Me.lbInfo3.TabIndex = 3695
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via auteur@voorbeeld.example"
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
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5127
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
        Me.btOK.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.btSluit.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin " & _
            " je roepnaam."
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
        Me.Panely.Controls.Add(Me.PictureBox2)
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(590, 606)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 3668
        Me.PictureBox2.TabStop = False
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
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5126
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
        Me.tbCyrono.Text = "http://www.voorbeeld.example/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 25)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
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
        Me.evaluatiepanel.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.evaluatiepanel.Location = New System.Drawing.Point(-937, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5125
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
        Me.lbEv1.Location = New System.Drawing.Point(599, 2)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(378, 300)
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
        Me.lbEv2.Size = New System.Drawing.Size(378, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbEv3
        '
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 423)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(6, 35)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(1, 1)
        Me.audio1.TabIndex = 4320
        '
        'plaatjesdictee_1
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
        Me.Name = "plaatjesdictee_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Plaatjesdictee  met  afbeeldingen  van  eenlettergrepige  woorden  zoals    k a" & _
            "t - z w a a n - h e r t - ..."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1b.ResumeLayout(False)
        CType(Me.fout0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1c.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.fout6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1a.ResumeLayout(False)
        Me.Panel1a.PerformLayout()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
