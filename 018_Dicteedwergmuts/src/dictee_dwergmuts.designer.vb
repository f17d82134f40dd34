Partial Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dictee_dwergmuts))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.btOef = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.puz1y = New System.Windows.Forms.Label()
        Me.klikX = New System.Windows.Forms.Label()
        Me.puz10 = New System.Windows.Forms.Label()
        Me.puz13a = New System.Windows.Forms.Label()
        Me.puz12a = New System.Windows.Forms.Label()
        Me.puz11a = New System.Windows.Forms.Label()
        Me.puz10a = New System.Windows.Forms.Label()
        Me.puz9a = New System.Windows.Forms.Label()
        Me.puz8a = New System.Windows.Forms.Label()
        Me.puz7a = New System.Windows.Forms.Label()
        Me.puz9 = New System.Windows.Forms.Label()
        Me.puz8 = New System.Windows.Forms.Label()
        Me.puz7 = New System.Windows.Forms.Label()
        Me.puz6a = New System.Windows.Forms.Label()
        Me.puz6 = New System.Windows.Forms.Label()
        Me.puz5 = New System.Windows.Forms.Label()
        Me.puz5a = New System.Windows.Forms.Label()
        Me.puz1x = New System.Windows.Forms.Label()
        Me.puz3a = New System.Windows.Forms.Label()
        Me.puz4a = New System.Windows.Forms.Label()
        Me.puz2 = New System.Windows.Forms.Label()
        Me.puz3 = New System.Windows.Forms.Label()
        Me.puz4 = New System.Windows.Forms.Label()
        Me.puz1a = New System.Windows.Forms.Label()
        Me.puz2a = New System.Windows.Forms.Label()
        Me.puz1 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.auteur2 = New System.Windows.Forms.Label()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.Timer5000 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btWissen = New System.Windows.Forms.Button()
        Me.btVerbeter = New System.Windows.Forms.Button()
        Me.btUitleg = New System.Windows.Forms.Button()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.Panel2a = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.woord1b = New System.Windows.Forms.TextBox()
        Me.woord10b = New System.Windows.Forms.TextBox()
        Me.woord9b = New System.Windows.Forms.TextBox()
        Me.woord8b = New System.Windows.Forms.TextBox()
        Me.woord7b = New System.Windows.Forms.TextBox()
        Me.woord6b = New System.Windows.Forms.TextBox()
        Me.woord5b = New System.Windows.Forms.TextBox()
        Me.woord4b = New System.Windows.Forms.TextBox()
        Me.woord3b = New System.Windows.Forms.TextBox()
        Me.woord2b = New System.Windows.Forms.TextBox()
        Me.woord10a = New System.Windows.Forms.TextBox()
        Me.woord9a = New System.Windows.Forms.TextBox()
        Me.woord8a = New System.Windows.Forms.TextBox()
        Me.woord7a = New System.Windows.Forms.TextBox()
        Me.woord6a = New System.Windows.Forms.TextBox()
        Me.woord5a = New System.Windows.Forms.TextBox()
        Me.woord4a = New System.Windows.Forms.TextBox()
        Me.woord3a = New System.Windows.Forms.TextBox()
        Me.woord2a = New System.Windows.Forms.TextBox()
        Me.woord1a = New System.Windows.Forms.TextBox()
        Me.woord10 = New System.Windows.Forms.TextBox()
        Me.nr10 = New System.Windows.Forms.Label()
        Me.woord9 = New System.Windows.Forms.TextBox()
        Me.nr9 = New System.Windows.Forms.Label()
        Me.woord8 = New System.Windows.Forms.TextBox()
        Me.nr8 = New System.Windows.Forms.Label()
        Me.woord7 = New System.Windows.Forms.TextBox()
        Me.nr7 = New System.Windows.Forms.Label()
        Me.woord6 = New System.Windows.Forms.TextBox()
        Me.nr6 = New System.Windows.Forms.Label()
        Me.woord5 = New System.Windows.Forms.TextBox()
        Me.nr5 = New System.Windows.Forms.Label()
        Me.woord4 = New System.Windows.Forms.TextBox()
        Me.nr4 = New System.Windows.Forms.Label()
        Me.woord3 = New System.Windows.Forms.TextBox()
        Me.nr3 = New System.Windows.Forms.Label()
        Me.woord2 = New System.Windows.Forms.TextBox()
        Me.nr2 = New System.Windows.Forms.Label()
        Me.woord1 = New System.Windows.Forms.TextBox()
        Me.nr1 = New System.Windows.Forms.Label()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.woordx = New System.Windows.Forms.Label()
        Me.btWoord = New System.Windows.Forms.Button()
        Me.woord = New System.Windows.Forms.Label()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.tbx = New System.Windows.Forms.TextBox()
        Me.btStop = New System.Windows.Forms.Button()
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
        Me.uitleg = New System.Windows.Forms.Panel()
        Me.btgesloten = New System.Windows.Forms.Button()
        Me.uit8 = New System.Windows.Forms.Label()
        Me.uit7 = New System.Windows.Forms.Label()
        Me.uit6 = New System.Windows.Forms.Label()
        Me.uit4 = New System.Windows.Forms.Label()
        Me.uit2 = New System.Windows.Forms.Label()
        Me.uit3 = New System.Windows.Forms.Label()
        Me.uit1 = New System.Windows.Forms.Label()
        Me.uit5 = New System.Windows.Forms.Label()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uitleg.SuspendLayout()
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
        Me.mn1.Size = New System.Drawing.Size(710, 22)
        Me.mn1.Text = "1. Tien tweelettergrepige woorden zoals    m e l k f l e s     vormen door o" & _
            "p de passende letters te klikken."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(710, 22)
        Me.mn2.Text = "2. Tien tweelettergrepige woorden zoals    k e r s t m a r k t     vormen doo" & _
            "r op de passende letters te klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(710, 22)
        Me.mn3.Text = "3. Tien tweelettergrepige woorden zoals    b e r g g i d s     vormen door o" & _
            "p de passende letters te klikken."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(710, 22)
        Me.mn4.Text = "4. Tien tweelettergrepige woorden zoals    m e l k f l e s     schrijven als " & _
            "visueel dictee."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(710, 22)
        Me.mn5.Text = "5. Tien tweelettergrepige woorden zoals    k e r s t m a r k t     schrijven a" & _
            "ls visueel dictee."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(710, 22)
        Me.mn6.Text = "6. Tien tweelettergrepige woorden zoals    b e r g g i d s     schrijven als " & _
            "visueel dictee."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(710, 22)
        Me.mn7.Text = "7. Tien tweelettergrepige woorden zoals    m e l k f l e s     schrijven als " & _
            "auditief dictee."
        '
        'mn8
        '
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(710, 22)
        Me.mn8.Text = "8. Tien tweelettergrepige woorden zoals    k e r s t m a r k t     schrijven a" & _
            "ls auditief dictee."
        '
        'mn9
        '
        Me.mn9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn9.Name = "mn9"
        Me.mn9.Size = New System.Drawing.Size(710, 22)
        Me.mn9.Text = "9. Tien tweelettergrepige woorden zoals    b e r g g i d s     schrijven als " & _
            "auditief dictee."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(710, 22)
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
        Me.mnWebstek.Text = "Webstek  TAALSOFT"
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
        Me.Panel1.Controls.Add(Me.fout1)
        Me.Panel1.Controls.Add(Me.btOef)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.puz1y)
        Me.Panel1.Controls.Add(Me.klikX)
        Me.Panel1.Controls.Add(Me.puz10)
        Me.Panel1.Controls.Add(Me.puz13a)
        Me.Panel1.Controls.Add(Me.puz12a)
        Me.Panel1.Controls.Add(Me.puz11a)
        Me.Panel1.Controls.Add(Me.puz10a)
        Me.Panel1.Controls.Add(Me.puz9a)
        Me.Panel1.Controls.Add(Me.puz8a)
        Me.Panel1.Controls.Add(Me.puz7a)
        Me.Panel1.Controls.Add(Me.puz9)
        Me.Panel1.Controls.Add(Me.puz8)
        Me.Panel1.Controls.Add(Me.puz7)
        Me.Panel1.Controls.Add(Me.puz6a)
        Me.Panel1.Controls.Add(Me.puz6)
        Me.Panel1.Controls.Add(Me.puz5)
        Me.Panel1.Controls.Add(Me.puz5a)
        Me.Panel1.Controls.Add(Me.puz1x)
        Me.Panel1.Controls.Add(Me.puz3a)
        Me.Panel1.Controls.Add(Me.puz4a)
        Me.Panel1.Controls.Add(Me.puz2)
        Me.Panel1.Controls.Add(Me.puz3)
        Me.Panel1.Controls.Add(Me.puz4)
        Me.Panel1.Controls.Add(Me.puz1a)
        Me.Panel1.Controls.Add(Me.puz2a)
        Me.Panel1.Controls.Add(Me.puz1)
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4284
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(465, 342)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(50, 50)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2427
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'btOef
        '
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btOef.Location = New System.Drawing.Point(390, 342)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(200, 50)
        Me.btOef.TabIndex = 2426
        Me.btOef.Text = "Volgend woord"
        Me.btOef.UseVisualStyleBackColor = False
        Me.btOef.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.No
        Me.Label3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 308)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(972, 102)
        Me.Label3.TabIndex = 2425
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.No
        Me.Label2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(3, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(972, 58)
        Me.Label2.TabIndex = 2424
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1y
        '
        Me.puz1y.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1y.Cursor = System.Windows.Forms.Cursors.No
        Me.puz1y.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1y.ForeColor = System.Drawing.Color.Magenta
        Me.puz1y.Location = New System.Drawing.Point(3, 3)
        Me.puz1y.Name = "puz1y"
        Me.puz1y.Size = New System.Drawing.Size(972, 121)
        Me.puz1y.TabIndex = 2423
        Me.puz1y.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.puz1y.Visible = False
        '
        'klikX
        '
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikX.Cursor = System.Windows.Forms.Cursors.No
        Me.klikX.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Blue
        Me.klikX.Location = New System.Drawing.Point(3, 185)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(972, 120)
        Me.klikX.TabIndex = 2422
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klikX.Visible = False
        '
        'puz10
        '
        Me.puz10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz10.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz10.ForeColor = System.Drawing.Color.Blue
        Me.puz10.Location = New System.Drawing.Point(879, 186)
        Me.puz10.Name = "puz10"
        Me.puz10.Size = New System.Drawing.Size(96, 120)
        Me.puz10.TabIndex = 2421
        Me.puz10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz13a
        '
        Me.puz13a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz13a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz13a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz13a.ForeColor = System.Drawing.Color.Brown
        Me.puz13a.Location = New System.Drawing.Point(901, 412)
        Me.puz13a.Name = "puz13a"
        Me.puz13a.Size = New System.Drawing.Size(74, 120)
        Me.puz13a.TabIndex = 2420
        Me.puz13a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz12a
        '
        Me.puz12a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz12a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz12a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz12a.ForeColor = System.Drawing.Color.Brown
        Me.puz12a.Location = New System.Drawing.Point(826, 412)
        Me.puz12a.Name = "puz12a"
        Me.puz12a.Size = New System.Drawing.Size(74, 120)
        Me.puz12a.TabIndex = 2419
        Me.puz12a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz11a
        '
        Me.puz11a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz11a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz11a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz11a.ForeColor = System.Drawing.Color.Brown
        Me.puz11a.Location = New System.Drawing.Point(751, 412)
        Me.puz11a.Name = "puz11a"
        Me.puz11a.Size = New System.Drawing.Size(74, 120)
        Me.puz11a.TabIndex = 2418
        Me.puz11a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz10a
        '
        Me.puz10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz10a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz10a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz10a.ForeColor = System.Drawing.Color.Brown
        Me.puz10a.Location = New System.Drawing.Point(676, 412)
        Me.puz10a.Name = "puz10a"
        Me.puz10a.Size = New System.Drawing.Size(74, 120)
        Me.puz10a.TabIndex = 2417
        Me.puz10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz9a
        '
        Me.puz9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz9a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz9a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz9a.ForeColor = System.Drawing.Color.Brown
        Me.puz9a.Location = New System.Drawing.Point(601, 412)
        Me.puz9a.Name = "puz9a"
        Me.puz9a.Size = New System.Drawing.Size(74, 120)
        Me.puz9a.TabIndex = 2416
        Me.puz9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz8a
        '
        Me.puz8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz8a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz8a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz8a.ForeColor = System.Drawing.Color.Brown
        Me.puz8a.Location = New System.Drawing.Point(526, 412)
        Me.puz8a.Name = "puz8a"
        Me.puz8a.Size = New System.Drawing.Size(74, 120)
        Me.puz8a.TabIndex = 2415
        Me.puz8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz7a
        '
        Me.puz7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz7a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz7a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz7a.ForeColor = System.Drawing.Color.Brown
        Me.puz7a.Location = New System.Drawing.Point(451, 412)
        Me.puz7a.Name = "puz7a"
        Me.puz7a.Size = New System.Drawing.Size(74, 120)
        Me.puz7a.TabIndex = 2414
        Me.puz7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz9
        '
        Me.puz9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz9.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz9.ForeColor = System.Drawing.Color.Blue
        Me.puz9.Location = New System.Drawing.Point(782, 186)
        Me.puz9.Name = "puz9"
        Me.puz9.Size = New System.Drawing.Size(96, 120)
        Me.puz9.TabIndex = 2413
        Me.puz9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz8
        '
        Me.puz8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz8.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz8.ForeColor = System.Drawing.Color.Blue
        Me.puz8.Location = New System.Drawing.Point(685, 186)
        Me.puz8.Name = "puz8"
        Me.puz8.Size = New System.Drawing.Size(96, 120)
        Me.puz8.TabIndex = 2412
        Me.puz8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz7
        '
        Me.puz7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz7.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz7.ForeColor = System.Drawing.Color.Blue
        Me.puz7.Location = New System.Drawing.Point(588, 186)
        Me.puz7.Name = "puz7"
        Me.puz7.Size = New System.Drawing.Size(96, 120)
        Me.puz7.TabIndex = 2411
        Me.puz7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz6a
        '
        Me.puz6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz6a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz6a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz6a.ForeColor = System.Drawing.Color.Brown
        Me.puz6a.Location = New System.Drawing.Point(376, 412)
        Me.puz6a.Name = "puz6a"
        Me.puz6a.Size = New System.Drawing.Size(74, 120)
        Me.puz6a.TabIndex = 2410
        Me.puz6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz6
        '
        Me.puz6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz6.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz6.ForeColor = System.Drawing.Color.Blue
        Me.puz6.Location = New System.Drawing.Point(491, 186)
        Me.puz6.Name = "puz6"
        Me.puz6.Size = New System.Drawing.Size(96, 120)
        Me.puz6.TabIndex = 2409
        Me.puz6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz5
        '
        Me.puz5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz5.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz5.ForeColor = System.Drawing.Color.Blue
        Me.puz5.Location = New System.Drawing.Point(394, 186)
        Me.puz5.Name = "puz5"
        Me.puz5.Size = New System.Drawing.Size(96, 120)
        Me.puz5.TabIndex = 2408
        Me.puz5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz5a
        '
        Me.puz5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz5a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz5a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz5a.ForeColor = System.Drawing.Color.Brown
        Me.puz5a.Location = New System.Drawing.Point(301, 412)
        Me.puz5a.Name = "puz5a"
        Me.puz5a.Size = New System.Drawing.Size(74, 120)
        Me.puz5a.TabIndex = 2407
        Me.puz5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1x
        '
        Me.puz1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1x.Cursor = System.Windows.Forms.Cursors.No
        Me.puz1x.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1x.ForeColor = System.Drawing.Color.Magenta
        Me.puz1x.Location = New System.Drawing.Point(3, 3)
        Me.puz1x.Name = "puz1x"
        Me.puz1x.Size = New System.Drawing.Size(972, 121)
        Me.puz1x.TabIndex = 2404
        Me.puz1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz3a
        '
        Me.puz3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz3a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz3a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz3a.ForeColor = System.Drawing.Color.Red
        Me.puz3a.Location = New System.Drawing.Point(151, 412)
        Me.puz3a.Name = "puz3a"
        Me.puz3a.Size = New System.Drawing.Size(74, 120)
        Me.puz3a.TabIndex = 2403
        Me.puz3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz4a
        '
        Me.puz4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz4a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz4a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz4a.ForeColor = System.Drawing.Color.Red
        Me.puz4a.Location = New System.Drawing.Point(226, 412)
        Me.puz4a.Name = "puz4a"
        Me.puz4a.Size = New System.Drawing.Size(74, 120)
        Me.puz4a.TabIndex = 2402
        Me.puz4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz2
        '
        Me.puz2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz2.ForeColor = System.Drawing.Color.Blue
        Me.puz2.Location = New System.Drawing.Point(101, 186)
        Me.puz2.Name = "puz2"
        Me.puz2.Size = New System.Drawing.Size(97, 120)
        Me.puz2.TabIndex = 2401
        Me.puz2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz3
        '
        Me.puz3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz3.ForeColor = System.Drawing.Color.Blue
        Me.puz3.Location = New System.Drawing.Point(199, 186)
        Me.puz3.Name = "puz3"
        Me.puz3.Size = New System.Drawing.Size(97, 120)
        Me.puz3.TabIndex = 2400
        Me.puz3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz4
        '
        Me.puz4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz4.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz4.ForeColor = System.Drawing.Color.Blue
        Me.puz4.Location = New System.Drawing.Point(297, 186)
        Me.puz4.Name = "puz4"
        Me.puz4.Size = New System.Drawing.Size(96, 120)
        Me.puz4.TabIndex = 2399
        Me.puz4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1a
        '
        Me.puz1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz1a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz1a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1a.ForeColor = System.Drawing.Color.Red
        Me.puz1a.Location = New System.Drawing.Point(3, 412)
        Me.puz1a.Name = "puz1a"
        Me.puz1a.Size = New System.Drawing.Size(73, 120)
        Me.puz1a.TabIndex = 2398
        Me.puz1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz2a
        '
        Me.puz2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.puz2a.Cursor = System.Windows.Forms.Cursors.No
        Me.puz2a.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz2a.ForeColor = System.Drawing.Color.Red
        Me.puz2a.Location = New System.Drawing.Point(77, 412)
        Me.puz2a.Name = "puz2a"
        Me.puz2a.Size = New System.Drawing.Size(73, 120)
        Me.puz2a.TabIndex = 2397
        Me.puz2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'puz1
        '
        Me.puz1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.puz1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.puz1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.puz1.ForeColor = System.Drawing.Color.Blue
        Me.puz1.Location = New System.Drawing.Point(3, 186)
        Me.puz1.Name = "puz1"
        Me.puz1.Size = New System.Drawing.Size(97, 120)
        Me.puz1.TabIndex = 2396
        Me.puz1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(902, 650)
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
        Me.foutx.Location = New System.Drawing.Point(932, 650)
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
        Me.auteur2.Text = "Jan Peeters"
        Me.auteur2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(17, 579)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(40, 40)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 4320
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'Timer5000
        '
        Me.Timer5000.Interval = 5000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btWissen)
        Me.Panel2.Controls.Add(Me.btVerbeter)
        Me.Panel2.Controls.Add(Me.btUitleg)
        Me.Panel2.Controls.Add(Me.goed1b)
        Me.Panel2.Controls.Add(Me.goed2b)
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.woord1b)
        Me.Panel2.Controls.Add(Me.woord10b)
        Me.Panel2.Controls.Add(Me.woord9b)
        Me.Panel2.Controls.Add(Me.woord8b)
        Me.Panel2.Controls.Add(Me.woord7b)
        Me.Panel2.Controls.Add(Me.woord6b)
        Me.Panel2.Controls.Add(Me.woord5b)
        Me.Panel2.Controls.Add(Me.woord4b)
        Me.Panel2.Controls.Add(Me.woord3b)
        Me.Panel2.Controls.Add(Me.woord2b)
        Me.Panel2.Controls.Add(Me.woord10a)
        Me.Panel2.Controls.Add(Me.woord9a)
        Me.Panel2.Controls.Add(Me.woord8a)
        Me.Panel2.Controls.Add(Me.woord7a)
        Me.Panel2.Controls.Add(Me.woord6a)
        Me.Panel2.Controls.Add(Me.woord5a)
        Me.Panel2.Controls.Add(Me.woord4a)
        Me.Panel2.Controls.Add(Me.woord3a)
        Me.Panel2.Controls.Add(Me.woord2a)
        Me.Panel2.Controls.Add(Me.woord1a)
        Me.Panel2.Controls.Add(Me.woord10)
        Me.Panel2.Controls.Add(Me.nr10)
        Me.Panel2.Controls.Add(Me.woord9)
        Me.Panel2.Controls.Add(Me.nr9)
        Me.Panel2.Controls.Add(Me.woord8)
        Me.Panel2.Controls.Add(Me.nr8)
        Me.Panel2.Controls.Add(Me.woord7)
        Me.Panel2.Controls.Add(Me.nr7)
        Me.Panel2.Controls.Add(Me.woord6)
        Me.Panel2.Controls.Add(Me.nr6)
        Me.Panel2.Controls.Add(Me.woord5)
        Me.Panel2.Controls.Add(Me.nr5)
        Me.Panel2.Controls.Add(Me.woord4)
        Me.Panel2.Controls.Add(Me.nr4)
        Me.Panel2.Controls.Add(Me.woord3)
        Me.Panel2.Controls.Add(Me.nr3)
        Me.Panel2.Controls.Add(Me.woord2)
        Me.Panel2.Controls.Add(Me.nr2)
        Me.Panel2.Controls.Add(Me.woord1)
        Me.Panel2.Controls.Add(Me.nr1)
        Me.Panel2.Controls.Add(Me.goed1a)
        Me.Panel2.Controls.Add(Me.goed2a)
        Me.Panel2.Controls.Add(Me.woordx)
        Me.Panel2.Controls.Add(Me.btWoord)
        Me.Panel2.Controls.Add(Me.woord)
        Me.Panel2.Location = New System.Drawing.Point(13, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(972, 529)
        Me.Panel2.TabIndex = 4321
        Me.Panel2.Visible = False
        '
        'btWissen
        '
        Me.btWissen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWissen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWissen.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWissen.ForeColor = System.Drawing.Color.Blue
        Me.btWissen.Location = New System.Drawing.Point(820, 84)
        Me.btWissen.Name = "btWissen"
        Me.btWissen.Size = New System.Drawing.Size(130, 81)
        Me.btWissen.TabIndex = 5126
        Me.btWissen.Text = "&Gekleurd vak leeg maken"
        Me.btWissen.UseVisualStyleBackColor = False
        '
        'btVerbeter
        '
        Me.btVerbeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVerbeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btVerbeter.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVerbeter.ForeColor = System.Drawing.Color.Blue
        Me.btVerbeter.Location = New System.Drawing.Point(820, 25)
        Me.btVerbeter.Name = "btVerbeter"
        Me.btVerbeter.Size = New System.Drawing.Size(130, 50)
        Me.btVerbeter.TabIndex = 5125
        Me.btVerbeter.Text = "&Verbeter"
        Me.btVerbeter.UseVisualStyleBackColor = False
        '
        'btUitleg
        '
        Me.btUitleg.AutoSize = True
        Me.btUitleg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btUitleg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUitleg.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUitleg.ForeColor = System.Drawing.Color.Black
        Me.btUitleg.Location = New System.Drawing.Point(19, 29)
        Me.btUitleg.Name = "btUitleg"
        Me.btUitleg.Size = New System.Drawing.Size(100, 40)
        Me.btUitleg.TabIndex = 4877
        Me.btUitleg.Text = "Uitleg"
        Me.btUitleg.UseVisualStyleBackColor = False
        Me.btUitleg.Visible = False
        '
        'goed1b
        '
        Me.goed1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(455, 22)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4371
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.BackColor = System.Drawing.Color.Bisque
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(454, 22)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4370
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'Panel2a
        '
        Me.Panel2a.BackColor = System.Drawing.Color.Blue
        Me.Panel2a.Controls.Add(Me.Label1)
        Me.Panel2a.Controls.Add(Me.audio)
        Me.Panel2a.Location = New System.Drawing.Point(385, 20)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(202, 42)
        Me.Panel2a.TabIndex = 4368
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(40, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 38)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Zeg woord"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(2, 2)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(38, 38)
        Me.audio.TabIndex = 0
        '
        'woord1b
        '
        Me.woord1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1b.ForeColor = System.Drawing.Color.Blue
        Me.woord1b.Location = New System.Drawing.Point(81, 175)
        Me.woord1b.Name = "woord1b"
        Me.woord1b.Size = New System.Drawing.Size(380, 50)
        Me.woord1b.TabIndex = 4362
        Me.woord1b.Visible = False
        '
        'woord10b
        '
        Me.woord10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord10b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord10b.ForeColor = System.Drawing.Color.Blue
        Me.woord10b.Location = New System.Drawing.Point(570, 435)
        Me.woord10b.Name = "woord10b"
        Me.woord10b.Size = New System.Drawing.Size(380, 50)
        Me.woord10b.TabIndex = 4361
        Me.woord10b.Visible = False
        '
        'woord9b
        '
        Me.woord9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord9b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord9b.ForeColor = System.Drawing.Color.Blue
        Me.woord9b.Location = New System.Drawing.Point(570, 370)
        Me.woord9b.Name = "woord9b"
        Me.woord9b.Size = New System.Drawing.Size(380, 50)
        Me.woord9b.TabIndex = 4360
        Me.woord9b.Visible = False
        '
        'woord8b
        '
        Me.woord8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord8b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord8b.ForeColor = System.Drawing.Color.Blue
        Me.woord8b.Location = New System.Drawing.Point(570, 305)
        Me.woord8b.Name = "woord8b"
        Me.woord8b.Size = New System.Drawing.Size(380, 50)
        Me.woord8b.TabIndex = 4359
        Me.woord8b.Visible = False
        '
        'woord7b
        '
        Me.woord7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord7b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord7b.ForeColor = System.Drawing.Color.Blue
        Me.woord7b.Location = New System.Drawing.Point(570, 240)
        Me.woord7b.Name = "woord7b"
        Me.woord7b.Size = New System.Drawing.Size(380, 50)
        Me.woord7b.TabIndex = 4358
        Me.woord7b.Visible = False
        '
        'woord6b
        '
        Me.woord6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord6b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord6b.ForeColor = System.Drawing.Color.Blue
        Me.woord6b.Location = New System.Drawing.Point(571, 175)
        Me.woord6b.Name = "woord6b"
        Me.woord6b.Size = New System.Drawing.Size(380, 50)
        Me.woord6b.TabIndex = 4357
        Me.woord6b.Visible = False
        '
        'woord5b
        '
        Me.woord5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord5b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord5b.ForeColor = System.Drawing.Color.Blue
        Me.woord5b.Location = New System.Drawing.Point(81, 435)
        Me.woord5b.Name = "woord5b"
        Me.woord5b.Size = New System.Drawing.Size(380, 50)
        Me.woord5b.TabIndex = 4356
        Me.woord5b.Visible = False
        '
        'woord4b
        '
        Me.woord4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord4b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord4b.ForeColor = System.Drawing.Color.Blue
        Me.woord4b.Location = New System.Drawing.Point(81, 370)
        Me.woord4b.Name = "woord4b"
        Me.woord4b.Size = New System.Drawing.Size(380, 50)
        Me.woord4b.TabIndex = 4355
        Me.woord4b.Visible = False
        '
        'woord3b
        '
        Me.woord3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord3b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord3b.ForeColor = System.Drawing.Color.Blue
        Me.woord3b.Location = New System.Drawing.Point(81, 305)
        Me.woord3b.Name = "woord3b"
        Me.woord3b.Size = New System.Drawing.Size(380, 50)
        Me.woord3b.TabIndex = 4354
        Me.woord3b.Visible = False
        '
        'woord2b
        '
        Me.woord2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord2b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord2b.ForeColor = System.Drawing.Color.Blue
        Me.woord2b.Location = New System.Drawing.Point(81, 240)
        Me.woord2b.Name = "woord2b"
        Me.woord2b.Size = New System.Drawing.Size(380, 50)
        Me.woord2b.TabIndex = 4353
        Me.woord2b.Visible = False
        '
        'woord10a
        '
        Me.woord10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord10a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord10a.ForeColor = System.Drawing.Color.Blue
        Me.woord10a.Location = New System.Drawing.Point(760, 435)
        Me.woord10a.Name = "woord10a"
        Me.woord10a.Size = New System.Drawing.Size(190, 50)
        Me.woord10a.TabIndex = 4352
        Me.woord10a.Visible = False
        '
        'woord9a
        '
        Me.woord9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord9a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord9a.ForeColor = System.Drawing.Color.Blue
        Me.woord9a.Location = New System.Drawing.Point(760, 370)
        Me.woord9a.Name = "woord9a"
        Me.woord9a.Size = New System.Drawing.Size(190, 50)
        Me.woord9a.TabIndex = 4351
        Me.woord9a.Visible = False
        '
        'woord8a
        '
        Me.woord8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord8a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord8a.ForeColor = System.Drawing.Color.Blue
        Me.woord8a.Location = New System.Drawing.Point(760, 305)
        Me.woord8a.Name = "woord8a"
        Me.woord8a.Size = New System.Drawing.Size(190, 50)
        Me.woord8a.TabIndex = 4350
        Me.woord8a.Visible = False
        '
        'woord7a
        '
        Me.woord7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord7a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord7a.ForeColor = System.Drawing.Color.Blue
        Me.woord7a.Location = New System.Drawing.Point(760, 240)
        Me.woord7a.Name = "woord7a"
        Me.woord7a.Size = New System.Drawing.Size(190, 50)
        Me.woord7a.TabIndex = 4349
        Me.woord7a.Visible = False
        '
        'woord6a
        '
        Me.woord6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord6a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord6a.ForeColor = System.Drawing.Color.Blue
        Me.woord6a.Location = New System.Drawing.Point(760, 175)
        Me.woord6a.Name = "woord6a"
        Me.woord6a.Size = New System.Drawing.Size(190, 50)
        Me.woord6a.TabIndex = 4348
        Me.woord6a.Visible = False
        '
        'woord5a
        '
        Me.woord5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord5a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord5a.ForeColor = System.Drawing.Color.Blue
        Me.woord5a.Location = New System.Drawing.Point(269, 435)
        Me.woord5a.Name = "woord5a"
        Me.woord5a.Size = New System.Drawing.Size(190, 50)
        Me.woord5a.TabIndex = 4347
        Me.woord5a.Visible = False
        '
        'woord4a
        '
        Me.woord4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord4a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord4a.ForeColor = System.Drawing.Color.Blue
        Me.woord4a.Location = New System.Drawing.Point(269, 370)
        Me.woord4a.Name = "woord4a"
        Me.woord4a.Size = New System.Drawing.Size(190, 50)
        Me.woord4a.TabIndex = 4346
        Me.woord4a.Visible = False
        '
        'woord3a
        '
        Me.woord3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord3a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord3a.ForeColor = System.Drawing.Color.Blue
        Me.woord3a.Location = New System.Drawing.Point(269, 305)
        Me.woord3a.Name = "woord3a"
        Me.woord3a.Size = New System.Drawing.Size(190, 50)
        Me.woord3a.TabIndex = 4345
        Me.woord3a.Visible = False
        '
        'woord2a
        '
        Me.woord2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord2a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord2a.ForeColor = System.Drawing.Color.Blue
        Me.woord2a.Location = New System.Drawing.Point(269, 240)
        Me.woord2a.Name = "woord2a"
        Me.woord2a.Size = New System.Drawing.Size(190, 50)
        Me.woord2a.TabIndex = 4344
        Me.woord2a.Visible = False
        '
        'woord1a
        '
        Me.woord1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1a.ForeColor = System.Drawing.Color.Blue
        Me.woord1a.Location = New System.Drawing.Point(269, 175)
        Me.woord1a.Name = "woord1a"
        Me.woord1a.Size = New System.Drawing.Size(190, 50)
        Me.woord1a.TabIndex = 4343
        Me.woord1a.Visible = False
        '
        'woord10
        '
        Me.woord10.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord10.ForeColor = System.Drawing.Color.Blue
        Me.woord10.Location = New System.Drawing.Point(571, 435)
        Me.woord10.Name = "woord10"
        Me.woord10.Size = New System.Drawing.Size(190, 50)
        Me.woord10.TabIndex = 4342
        Me.woord10.Visible = False
        '
        'nr10
        '
        Me.nr10.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr10.ForeColor = System.Drawing.Color.Navy
        Me.nr10.Location = New System.Drawing.Point(503, 435)
        Me.nr10.Name = "nr10"
        Me.nr10.Size = New System.Drawing.Size(68, 50)
        Me.nr10.TabIndex = 4341
        Me.nr10.Text = "10."
        Me.nr10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.nr10.Visible = False
        '
        'woord9
        '
        Me.woord9.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord9.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord9.ForeColor = System.Drawing.Color.Blue
        Me.woord9.Location = New System.Drawing.Point(571, 370)
        Me.woord9.Name = "woord9"
        Me.woord9.Size = New System.Drawing.Size(190, 50)
        Me.woord9.TabIndex = 4340
        Me.woord9.Visible = False
        '
        'nr9
        '
        Me.nr9.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr9.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr9.ForeColor = System.Drawing.Color.Navy
        Me.nr9.Location = New System.Drawing.Point(503, 370)
        Me.nr9.Name = "nr9"
        Me.nr9.Size = New System.Drawing.Size(68, 50)
        Me.nr9.TabIndex = 4339
        Me.nr9.Text = "  9."
        Me.nr9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr9.Visible = False
        '
        'woord8
        '
        Me.woord8.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord8.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord8.ForeColor = System.Drawing.Color.Blue
        Me.woord8.Location = New System.Drawing.Point(571, 305)
        Me.woord8.Name = "woord8"
        Me.woord8.Size = New System.Drawing.Size(190, 50)
        Me.woord8.TabIndex = 4338
        Me.woord8.Visible = False
        '
        'nr8
        '
        Me.nr8.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr8.ForeColor = System.Drawing.Color.Navy
        Me.nr8.Location = New System.Drawing.Point(503, 305)
        Me.nr8.Name = "nr8"
        Me.nr8.Size = New System.Drawing.Size(68, 50)
        Me.nr8.TabIndex = 4337
        Me.nr8.Text = "  8."
        Me.nr8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr8.Visible = False
        '
        'woord7
        '
        Me.woord7.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord7.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord7.ForeColor = System.Drawing.Color.Blue
        Me.woord7.Location = New System.Drawing.Point(571, 240)
        Me.woord7.Name = "woord7"
        Me.woord7.Size = New System.Drawing.Size(190, 50)
        Me.woord7.TabIndex = 4336
        Me.woord7.Visible = False
        '
        'nr7
        '
        Me.nr7.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr7.ForeColor = System.Drawing.Color.Navy
        Me.nr7.Location = New System.Drawing.Point(503, 240)
        Me.nr7.Name = "nr7"
        Me.nr7.Size = New System.Drawing.Size(68, 50)
        Me.nr7.TabIndex = 4335
        Me.nr7.Text = "  7."
        Me.nr7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr7.Visible = False
        '
        'woord6
        '
        Me.woord6.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord6.ForeColor = System.Drawing.Color.Blue
        Me.woord6.Location = New System.Drawing.Point(571, 175)
        Me.woord6.Name = "woord6"
        Me.woord6.Size = New System.Drawing.Size(190, 50)
        Me.woord6.TabIndex = 4334
        Me.woord6.Visible = False
        '
        'nr6
        '
        Me.nr6.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr6.ForeColor = System.Drawing.Color.Navy
        Me.nr6.Location = New System.Drawing.Point(503, 175)
        Me.nr6.Name = "nr6"
        Me.nr6.Size = New System.Drawing.Size(68, 50)
        Me.nr6.TabIndex = 4333
        Me.nr6.Text = "  6."
        Me.nr6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr6.Visible = False
        '
        'woord5
        '
        Me.woord5.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord5.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord5.ForeColor = System.Drawing.Color.Blue
        Me.woord5.Location = New System.Drawing.Point(81, 435)
        Me.woord5.Name = "woord5"
        Me.woord5.Size = New System.Drawing.Size(190, 50)
        Me.woord5.TabIndex = 4332
        Me.woord5.Visible = False
        '
        'nr5
        '
        Me.nr5.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr5.ForeColor = System.Drawing.Color.Navy
        Me.nr5.Location = New System.Drawing.Point(17, 435)
        Me.nr5.Name = "nr5"
        Me.nr5.Size = New System.Drawing.Size(64, 50)
        Me.nr5.TabIndex = 4331
        Me.nr5.Text = " 5."
        Me.nr5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr5.Visible = False
        '
        'woord4
        '
        Me.woord4.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord4.ForeColor = System.Drawing.Color.Blue
        Me.woord4.Location = New System.Drawing.Point(81, 370)
        Me.woord4.Name = "woord4"
        Me.woord4.Size = New System.Drawing.Size(190, 50)
        Me.woord4.TabIndex = 4330
        Me.woord4.Visible = False
        '
        'nr4
        '
        Me.nr4.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr4.ForeColor = System.Drawing.Color.Navy
        Me.nr4.Location = New System.Drawing.Point(17, 370)
        Me.nr4.Name = "nr4"
        Me.nr4.Size = New System.Drawing.Size(64, 50)
        Me.nr4.TabIndex = 4329
        Me.nr4.Text = " 4."
        Me.nr4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr4.Visible = False
        '
        'woord3
        '
        Me.woord3.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord3.ForeColor = System.Drawing.Color.Blue
        Me.woord3.Location = New System.Drawing.Point(81, 305)
        Me.woord3.Name = "woord3"
        Me.woord3.Size = New System.Drawing.Size(190, 50)
        Me.woord3.TabIndex = 4328
        Me.woord3.Visible = False
        '
        'nr3
        '
        Me.nr3.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr3.ForeColor = System.Drawing.Color.Navy
        Me.nr3.Location = New System.Drawing.Point(17, 305)
        Me.nr3.Name = "nr3"
        Me.nr3.Size = New System.Drawing.Size(64, 50)
        Me.nr3.TabIndex = 4327
        Me.nr3.Text = " 3."
        Me.nr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr3.Visible = False
        '
        'woord2
        '
        Me.woord2.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord2.ForeColor = System.Drawing.Color.Blue
        Me.woord2.Location = New System.Drawing.Point(81, 240)
        Me.woord2.Name = "woord2"
        Me.woord2.Size = New System.Drawing.Size(190, 50)
        Me.woord2.TabIndex = 4326
        Me.woord2.Visible = False
        '
        'nr2
        '
        Me.nr2.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr2.ForeColor = System.Drawing.Color.Navy
        Me.nr2.Location = New System.Drawing.Point(17, 240)
        Me.nr2.Name = "nr2"
        Me.nr2.Size = New System.Drawing.Size(64, 50)
        Me.nr2.TabIndex = 4325
        Me.nr2.Text = " 2."
        Me.nr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr2.Visible = False
        '
        'woord1
        '
        Me.woord1.BackColor = System.Drawing.Color.LemonChiffon
        Me.woord1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1.ForeColor = System.Drawing.Color.Blue
        Me.woord1.Location = New System.Drawing.Point(81, 175)
        Me.woord1.Name = "woord1"
        Me.woord1.Size = New System.Drawing.Size(190, 50)
        Me.woord1.TabIndex = 4324
        Me.woord1.Visible = False
        '
        'nr1
        '
        Me.nr1.BackColor = System.Drawing.Color.LemonChiffon
        Me.nr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nr1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nr1.ForeColor = System.Drawing.Color.Navy
        Me.nr1.Location = New System.Drawing.Point(17, 175)
        Me.nr1.Name = "nr1"
        Me.nr1.Size = New System.Drawing.Size(64, 50)
        Me.nr1.TabIndex = 4323
        Me.nr1.Text = " 1."
        Me.nr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nr1.Visible = False
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(454, 22)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 2383
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.BackColor = System.Drawing.Color.Bisque
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(455, 22)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 2382
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'woordx
        '
        Me.woordx.BackColor = System.Drawing.Color.Black
        Me.woordx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woordx.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woordx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.woordx.Location = New System.Drawing.Point(337, 21)
        Me.woordx.Name = "woordx"
        Me.woordx.Size = New System.Drawing.Size(300, 50)
        Me.woordx.TabIndex = 2381
        Me.woordx.Text = "koorts"
        Me.woordx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.woordx.Visible = False
        '
        'btWoord
        '
        Me.btWoord.BackColor = System.Drawing.Color.Blue
        Me.btWoord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWoord.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWoord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWoord.Location = New System.Drawing.Point(404, 20)
        Me.btWoord.Name = "btWoord"
        Me.btWoord.Size = New System.Drawing.Size(166, 42)
        Me.btWoord.TabIndex = 2361
        Me.btWoord.Text = "Toon &woord"
        Me.btWoord.UseVisualStyleBackColor = False
        Me.btWoord.Visible = False
        '
        'woord
        '
        Me.woord.BackColor = System.Drawing.SystemColors.HotTrack
        Me.woord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.woord.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord.ForeColor = System.Drawing.Color.White
        Me.woord.Location = New System.Drawing.Point(338, 20)
        Me.woord.Name = "woord"
        Me.woord.Size = New System.Drawing.Size(300, 50)
        Me.woord.TabIndex = 2359
        Me.woord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.woord.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(467, 246)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4326
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(468, 244)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4327
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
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
        'Timer80
        '
        Me.Timer80.Interval = 80
        '
        'tbx
        '
        Me.tbx.BackColor = System.Drawing.Color.Bisque
        Me.tbx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbx.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx.ForeColor = System.Drawing.Color.Blue
        Me.tbx.Location = New System.Drawing.Point(911, 642)
        Me.tbx.Name = "tbx"
        Me.tbx.Size = New System.Drawing.Size(24, 22)
        Me.tbx.TabIndex = 5073
        Me.tbx.Text = "oe"
        Me.tbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(870, 632)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(120, 42)
        Me.btStop.TabIndex = 5074
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        '
        'lbTel9
        '
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel9.Location = New System.Drawing.Point(517, 9)
        Me.lbTel9.Name = "lbTel9"
        Me.lbTel9.Size = New System.Drawing.Size(16, 16)
        Me.lbTel9.TabIndex = 5075
        Me.lbTel9.Text = "0"
        Me.lbTel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel9.Visible = False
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
        Me.punten.Size = New System.Drawing.Size(850, 41)
        Me.punten.TabIndex = 5076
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
        Me.lbEv1.Location = New System.Drawing.Point(588, 3)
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
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-965, 538)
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
        Me.tbCyrono.Text = "http://www.taalsoft.example/"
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
        Me.naampanel.Location = New System.Drawing.Point(-925, 588)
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
        Me.btOK.BackColor = System.Drawing.Color.SandyBrown
        Me.btOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOK.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOK.Location = New System.Drawing.Point(146, 457)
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
        Me.btSluit.Location = New System.Drawing.Point(146, 457)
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
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knipp" & _
            "ert  je  familienaam."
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
        Me.auteurspanel.Controls.Add(Me.uitleg)
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 626)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5125
        Me.auteurspanel.Visible = False
        '
        'uitleg
        '
        Me.uitleg.BackColor = System.Drawing.Color.Black
        Me.uitleg.Controls.Add(Me.btgesloten)
        Me.uitleg.Controls.Add(Me.uit8)
        Me.uitleg.Controls.Add(Me.uit7)
        Me.uitleg.Controls.Add(Me.uit6)
        Me.uitleg.Controls.Add(Me.uit4)
        Me.uitleg.Controls.Add(Me.uit2)
        Me.uitleg.Controls.Add(Me.uit3)
        Me.uitleg.Controls.Add(Me.uit1)
        Me.uitleg.Controls.Add(Me.uit5)
        Me.uitleg.Location = New System.Drawing.Point(105, 73)
        Me.uitleg.Name = "uitleg"
        Me.uitleg.Size = New System.Drawing.Size(775, 537)
        Me.uitleg.TabIndex = 5064
        Me.uitleg.Visible = False
        '
        'btgesloten
        '
        Me.btgesloten.AutoSize = True
        Me.btgesloten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btgesloten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btgesloten.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btgesloten.ForeColor = System.Drawing.Color.Black
        Me.btgesloten.Location = New System.Drawing.Point(343, 492)
        Me.btgesloten.Name = "btgesloten"
        Me.btgesloten.Size = New System.Drawing.Size(83, 34)
        Me.btgesloten.TabIndex = 5006
        Me.btgesloten.Text = "Sluiten"
        Me.btgesloten.UseVisualStyleBackColor = False
        '
        'uit8
        '
        Me.uit8.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit8.ForeColor = System.Drawing.Color.Black
        Me.uit8.Location = New System.Drawing.Point(2, 475)
        Me.uit8.Name = "uit8"
        Me.uit8.Size = New System.Drawing.Size(771, 60)
        Me.uit8.TabIndex = 5005
        Me.uit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit7
        '
        Me.uit7.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit7.ForeColor = System.Drawing.Color.Black
        Me.uit7.Location = New System.Drawing.Point(2, 420)
        Me.uit7.Name = "uit7"
        Me.uit7.Size = New System.Drawing.Size(771, 55)
        Me.uit7.TabIndex = 5004
        Me.uit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit6
        '
        Me.uit6.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit6.ForeColor = System.Drawing.Color.Red
        Me.uit6.Location = New System.Drawing.Point(2, 365)
        Me.uit6.Name = "uit6"
        Me.uit6.Size = New System.Drawing.Size(771, 55)
        Me.uit6.TabIndex = 5002
        Me.uit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit4
        '
        Me.uit4.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit4.ForeColor = System.Drawing.Color.Red
        Me.uit4.Location = New System.Drawing.Point(2, 230)
        Me.uit4.Name = "uit4"
        Me.uit4.Size = New System.Drawing.Size(771, 80)
        Me.uit4.TabIndex = 5001
        Me.uit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit2
        '
        Me.uit2.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit2.ForeColor = System.Drawing.Color.Red
        Me.uit2.Location = New System.Drawing.Point(2, 95)
        Me.uit2.Name = "uit2"
        Me.uit2.Size = New System.Drawing.Size(771, 80)
        Me.uit2.TabIndex = 5000
        Me.uit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit3
        '
        Me.uit3.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit3.ForeColor = System.Drawing.Color.Blue
        Me.uit3.Location = New System.Drawing.Point(2, 175)
        Me.uit3.Name = "uit3"
        Me.uit3.Size = New System.Drawing.Size(771, 55)
        Me.uit3.TabIndex = 4999
        Me.uit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit1
        '
        Me.uit1.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit1.ForeColor = System.Drawing.Color.Blue
        Me.uit1.Location = New System.Drawing.Point(2, 2)
        Me.uit1.Name = "uit1"
        Me.uit1.Size = New System.Drawing.Size(771, 93)
        Me.uit1.TabIndex = 4998
        Me.uit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit5
        '
        Me.uit5.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit5.ForeColor = System.Drawing.Color.Blue
        Me.uit5.Location = New System.Drawing.Point(2, 310)
        Me.uit5.Name = "uit5"
        Me.uit5.Size = New System.Drawing.Size(771, 55)
        Me.uit5.TabIndex = 4997
        Me.uit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'infopanel
        '
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.lbInfo1)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.lbInfo2)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.Location = New System.Drawing.Point(197, 102)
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
        Me.btSluiten.Location = New System.Drawing.Point(258, 446)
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
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Jan  Peeters ontworpen  met  V i s u a l   B a s i" & _
            "c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microso" & _
            "ft."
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via jan.peeters@mail.example"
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
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(1, 26)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(1, 1)
        Me.audio1.TabIndex = 4329
        '
        'dictee_dwergmuts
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
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.tbx)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.goed1)
        Me.Controls.Add(Me.goed2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fout1a)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.auteur2)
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
        Me.Name = "dictee_dwergmuts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visueel  en  auditief  dictee  van  woorden zoals   k e r s t m a r k t,  b e " & _
            "r g g i d s, ..."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2a.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.uitleg.ResumeLayout(False)
        Me.uitleg.PerformLayout()
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
