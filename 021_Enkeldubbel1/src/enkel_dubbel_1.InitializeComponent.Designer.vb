Partial Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(enkel_dubbel_1))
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
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnRapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAudio = New System.Windows.Forms.ToolStripMenuItem()
        Me.mn1a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.lk5 = New System.Windows.Forms.Label()
        Me.lk6 = New System.Windows.Forms.Label()
        Me.lk4 = New System.Windows.Forms.Label()
        Me.kk2 = New System.Windows.Forms.Label()
        Me.kk3 = New System.Windows.Forms.Label()
        Me.kk1 = New System.Windows.Forms.Label()
        Me.lk2 = New System.Windows.Forms.Label()
        Me.lk3 = New System.Windows.Forms.Label()
        Me.lk1 = New System.Windows.Forms.Label()
        Me.groen = New System.Windows.Forms.Label()
        Me.lk = New System.Windows.Forms.Label()
        Me.kk = New System.Windows.Forms.Label()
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
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2000 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.auteur2 = New System.Windows.Forms.Label()
        Me.raadx = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lb6x = New System.Windows.Forms.Label()
        Me.lb7x = New System.Windows.Forms.Label()
        Me.lb8x = New System.Windows.Forms.Label()
        Me.lb10x = New System.Windows.Forms.Label()
        Me.lb11x = New System.Windows.Forms.Label()
        Me.lb12x = New System.Windows.Forms.Label()
        Me.lb18x = New System.Windows.Forms.Label()
        Me.lb19x = New System.Windows.Forms.Label()
        Me.lb20x = New System.Windows.Forms.Label()
        Me.lb14x = New System.Windows.Forms.Label()
        Me.lb15x = New System.Windows.Forms.Label()
        Me.lb16x = New System.Windows.Forms.Label()
        Me.lb13x = New System.Windows.Forms.Label()
        Me.lb17x = New System.Windows.Forms.Label()
        Me.lb2x = New System.Windows.Forms.Label()
        Me.lb3x = New System.Windows.Forms.Label()
        Me.lb4x = New System.Windows.Forms.Label()
        Me.lb5x = New System.Windows.Forms.Label()
        Me.lb9x = New System.Windows.Forms.Label()
        Me.lb1x = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel3a = New System.Windows.Forms.Panel()
        Me.woord2 = New System.Windows.Forms.Label()
        Me.woord3 = New System.Windows.Forms.Label()
        Me.woord1 = New System.Windows.Forms.Label()
        Me.lb20b = New System.Windows.Forms.Label()
        Me.lb19b = New System.Windows.Forms.Label()
        Me.lb18b = New System.Windows.Forms.Label()
        Me.lb17b = New System.Windows.Forms.Label()
        Me.lb16b = New System.Windows.Forms.Label()
        Me.lb15b = New System.Windows.Forms.Label()
        Me.lb14b = New System.Windows.Forms.Label()
        Me.lb13b = New System.Windows.Forms.Label()
        Me.lb12b = New System.Windows.Forms.Label()
        Me.lb11b = New System.Windows.Forms.Label()
        Me.lb20a = New System.Windows.Forms.Label()
        Me.lb19a = New System.Windows.Forms.Label()
        Me.lb18a = New System.Windows.Forms.Label()
        Me.lb17a = New System.Windows.Forms.Label()
        Me.lb16a = New System.Windows.Forms.Label()
        Me.lb15a = New System.Windows.Forms.Label()
        Me.lb14a = New System.Windows.Forms.Label()
        Me.lb13a = New System.Windows.Forms.Label()
        Me.lb12a = New System.Windows.Forms.Label()
        Me.lb11a = New System.Windows.Forms.Label()
        Me.lb10b = New System.Windows.Forms.Label()
        Me.lb9b = New System.Windows.Forms.Label()
        Me.lb8b = New System.Windows.Forms.Label()
        Me.lb7b = New System.Windows.Forms.Label()
        Me.lb6b = New System.Windows.Forms.Label()
        Me.lb5b = New System.Windows.Forms.Label()
        Me.lb4b = New System.Windows.Forms.Label()
        Me.lb3b = New System.Windows.Forms.Label()
        Me.lb2b = New System.Windows.Forms.Label()
        Me.lb1b = New System.Windows.Forms.Label()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.tb20e = New System.Windows.Forms.TextBox()
        Me.tb19e = New System.Windows.Forms.TextBox()
        Me.tb18e = New System.Windows.Forms.TextBox()
        Me.tb17e = New System.Windows.Forms.TextBox()
        Me.tb16e = New System.Windows.Forms.TextBox()
        Me.tb15e = New System.Windows.Forms.TextBox()
        Me.tb14e = New System.Windows.Forms.TextBox()
        Me.tb13e = New System.Windows.Forms.TextBox()
        Me.tb12e = New System.Windows.Forms.TextBox()
        Me.tb11e = New System.Windows.Forms.TextBox()
        Me.tb10e = New System.Windows.Forms.TextBox()
        Me.tb9e = New System.Windows.Forms.TextBox()
        Me.tb8e = New System.Windows.Forms.TextBox()
        Me.tb7e = New System.Windows.Forms.TextBox()
        Me.tb6e = New System.Windows.Forms.TextBox()
        Me.tb5e = New System.Windows.Forms.TextBox()
        Me.tb4e = New System.Windows.Forms.TextBox()
        Me.tb3e = New System.Windows.Forms.TextBox()
        Me.tb2e = New System.Windows.Forms.TextBox()
        Me.tb1e = New System.Windows.Forms.TextBox()
        Me.lb4c = New System.Windows.Forms.Label()
        Me.lb10c = New System.Windows.Forms.Label()
        Me.lb9c = New System.Windows.Forms.Label()
        Me.lb8c = New System.Windows.Forms.Label()
        Me.lb7c = New System.Windows.Forms.Label()
        Me.lb6c = New System.Windows.Forms.Label()
        Me.lb5c = New System.Windows.Forms.Label()
        Me.lb3c = New System.Windows.Forms.Label()
        Me.lb2c = New System.Windows.Forms.Label()
        Me.lb1c = New System.Windows.Forms.Label()
        Me.Panel4a = New System.Windows.Forms.Panel()
        Me.klikX = New System.Windows.Forms.Label()
        Me.woord2a = New System.Windows.Forms.Label()
        Me.woord1a = New System.Windows.Forms.Label()
        Me.uit = New System.Windows.Forms.Label()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.btUit = New System.Windows.Forms.Button()
        Me.btAan = New System.Windows.Forms.Button()
        Me.tbx = New System.Windows.Forms.TextBox()
        Me.btStop = New System.Windows.Forms.Button()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.picBlij = New System.Windows.Forms.PictureBox()
        Me.picFier = New System.Windows.Forms.PictureBox()
        Me.picSip = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbEv1 = New System.Windows.Forms.Label()
        Me.lbEv2 = New System.Windows.Forms.Label()
        Me.lbEv3 = New System.Windows.Forms.Label()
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
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.audio1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel3a.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel4a.SuspendLayout()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        Me.webpanel.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo, Me.mnAudio})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mn0
        '
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(835, 22)
        Me.mn1.Text = "1. Bij 20 tweelettergrepige woorden klikken op  IK HOOR EEN KORTE KLINKER  of   I" & _
            "K HOOR EEN LANGE KLINKER. "
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(835, 22)
        Me.mn2.Text = "2. Bij 20 tweelettergrepige woorden eerst klikken op  de woorden met een lange kl" & _
            "inker en daarna op die met een korte klinker."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(835, 22)
        Me.mn3.Text = "3. Bij 20 tweelettergrepige woorden klikken op   A  KLINKT KORT   of   A  KLINKT L" & _
            "ANG."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(835, 22)
        Me.mn4.Text = "4. Bij 20 tweelettergrepige woorden eerst klikken op  de woorden met een lange kl" & _
            "inker a  en daarna op die met een korte klinker a."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(835, 22)
        Me.mn5.Text = "5. Bij 20 tweelettergrepige woorden klikken op   O  KLINKT KORT   of   O  KLINKT L" & _
            "ANG."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(835, 22)
        Me.mn6.Text = "6. Bij 20 tweelettergrepige woorden eerst klikken op  de woorden met een lange kl" & _
            "inker o  en daarna op die met een korte klinker o."
        '
        'mn7
        '
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(835, 22)
        Me.mn7.Text = "7. Bij woordtrio's zoals VLAAGEN, VLAGEN, VLAGGEN het juiste woord aanklikken om" & _
            " in te vullen in 20 zinnen."
        '
        'mn8
        '
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(835, 22)
        Me.mn8.Text = "8. Bij letterkoppels zoals   ""k  --  kk""  het passende aanklikken om in te vull" & _
            "en in tien zinnen."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(835, 22)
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
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Controls.Add(Me.groen)
        Me.Panel1.Controls.Add(Me.lk)
        Me.Panel1.Controls.Add(Me.kk)
        Me.Panel1.Controls.Add(Me.lb6)
        Me.Panel1.Controls.Add(Me.lb7)
        Me.Panel1.Controls.Add(Me.lb8)
        Me.Panel1.Controls.Add(Me.lb10)
        Me.Panel1.Controls.Add(Me.lb11)
        Me.Panel1.Controls.Add(Me.lb12)
        Me.Panel1.Controls.Add(Me.lb18)
        Me.Panel1.Controls.Add(Me.lb19)
        Me.Panel1.Controls.Add(Me.lb20)
        Me.Panel1.Controls.Add(Me.lb14)
        Me.Panel1.Controls.Add(Me.lb15)
        Me.Panel1.Controls.Add(Me.lb16)
        Me.Panel1.Controls.Add(Me.lb13)
        Me.Panel1.Controls.Add(Me.lb17)
        Me.Panel1.Controls.Add(Me.lb2)
        Me.Panel1.Controls.Add(Me.lb3)
        Me.Panel1.Controls.Add(Me.lb4)
        Me.Panel1.Controls.Add(Me.lb5)
        Me.Panel1.Controls.Add(Me.lb9)
        Me.Panel1.Controls.Add(Me.lb1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(978, 535)
        Me.Panel1.TabIndex = 4284
        Me.Panel1.Visible = False
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.Black
        Me.Panel1a.Controls.Add(Me.lk5)
        Me.Panel1a.Controls.Add(Me.lk6)
        Me.Panel1a.Controls.Add(Me.lk4)
        Me.Panel1a.Controls.Add(Me.kk2)
        Me.Panel1a.Controls.Add(Me.kk3)
        Me.Panel1a.Controls.Add(Me.kk1)
        Me.Panel1a.Controls.Add(Me.lk2)
        Me.Panel1a.Controls.Add(Me.lk3)
        Me.Panel1a.Controls.Add(Me.lk1)
        Me.Panel1a.Location = New System.Drawing.Point(753, 2)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(221, 530)
        Me.Panel1a.TabIndex = 2431
        '
        'lk5
        '
        Me.lk5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lk5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk5.ForeColor = System.Drawing.Color.Blue
        Me.lk5.Location = New System.Drawing.Point(0, 412)
        Me.lk5.Name = "lk5"
        Me.lk5.Size = New System.Drawing.Size(221, 59)
        Me.lk5.TabIndex = 4380
        Me.lk5.Text = "enkel geschreven"
        Me.lk5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk6
        '
        Me.lk6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lk6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk6.ForeColor = System.Drawing.Color.Red
        Me.lk6.Location = New System.Drawing.Point(0, 471)
        Me.lk6.Name = "lk6"
        Me.lk6.Size = New System.Drawing.Size(221, 59)
        Me.lk6.TabIndex = 4379
        Me.lk6.Text = "va - der"
        Me.lk6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk4
        '
        Me.lk4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lk4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk4.ForeColor = System.Drawing.Color.Red
        Me.lk4.Location = New System.Drawing.Point(0, 352)
        Me.lk4.Name = "lk4"
        Me.lk4.Size = New System.Drawing.Size(221, 60)
        Me.lk4.TabIndex = 4378
        Me.lk4.Text = "a klinkt lang"
        Me.lk4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kk2
        '
        Me.kk2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kk2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kk2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk2.ForeColor = System.Drawing.Color.Blue
        Me.kk2.Location = New System.Drawing.Point(0, 59)
        Me.kk2.Name = "kk2"
        Me.kk2.Size = New System.Drawing.Size(221, 58)
        Me.kk2.TabIndex = 4377
        Me.kk2.Text = "enkel geschreven"
        Me.kk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kk3
        '
        Me.kk3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kk3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kk3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk3.ForeColor = System.Drawing.Color.Red
        Me.kk3.Location = New System.Drawing.Point(0, 117)
        Me.kk3.Name = "kk3"
        Me.kk3.Size = New System.Drawing.Size(221, 58)
        Me.kk3.TabIndex = 4376
        Me.kk3.Text = "zak - ken   vas - te"
        Me.kk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kk1
        '
        Me.kk1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kk1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kk1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk1.ForeColor = System.Drawing.Color.Red
        Me.kk1.Location = New System.Drawing.Point(0, 1)
        Me.kk1.Name = "kk1"
        Me.kk1.Size = New System.Drawing.Size(221, 58)
        Me.kk1.TabIndex = 4375
        Me.kk1.Text = "a klinkt kort"
        Me.kk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk2
        '
        Me.lk2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lk2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk2.ForeColor = System.Drawing.Color.Blue
        Me.lk2.Location = New System.Drawing.Point(0, 234)
        Me.lk2.Name = "lk2"
        Me.lk2.Size = New System.Drawing.Size(221, 58)
        Me.lk2.TabIndex = 4374
        Me.lk2.Text = "dubbel geschreven"
        Me.lk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk3
        '
        Me.lk3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lk3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk3.ForeColor = System.Drawing.Color.Red
        Me.lk3.Location = New System.Drawing.Point(0, 292)
        Me.lk3.Name = "lk3"
        Me.lk3.Size = New System.Drawing.Size(221, 59)
        Me.lk3.TabIndex = 4373
        Me.lk3.Text = "ge - daan"
        Me.lk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lk1
        '
        Me.lk1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lk1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk1.ForeColor = System.Drawing.Color.Red
        Me.lk1.Location = New System.Drawing.Point(0, 176)
        Me.lk1.Name = "lk1"
        Me.lk1.Size = New System.Drawing.Size(221, 58)
        Me.lk1.TabIndex = 4372
        Me.lk1.Text = "a klinkt lang"
        Me.lk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groen
        '
        Me.groen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.groen.Location = New System.Drawing.Point(754, 179)
        Me.groen.Name = "groen"
        Me.groen.Size = New System.Drawing.Size(221, 177)
        Me.groen.TabIndex = 2430
        '
        'lk
        '
        Me.lk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lk.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lk.ForeColor = System.Drawing.Color.Red
        Me.lk.Location = New System.Drawing.Point(753, 356)
        Me.lk.Name = "lk"
        Me.lk.Size = New System.Drawing.Size(223, 177)
        Me.lk.TabIndex = 2429
        Me.lk.Text = "Ik hoor een lange klinker"
        Me.lk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kk
        '
        Me.kk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kk.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kk.ForeColor = System.Drawing.Color.Red
        Me.kk.Location = New System.Drawing.Point(753, 2)
        Me.kk.Name = "kk"
        Me.kk.Size = New System.Drawing.Size(223, 177)
        Me.kk.TabIndex = 2428
        Me.kk.Text = "Ik hoor een korte klinker"
        Me.kk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Location = New System.Drawing.Point(190, 109)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(187, 105)
        Me.lb6.TabIndex = 2427
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Location = New System.Drawing.Point(378, 109)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(187, 105)
        Me.lb7.TabIndex = 2426
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Location = New System.Drawing.Point(566, 109)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(186, 105)
        Me.lb8.TabIndex = 2425
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Location = New System.Drawing.Point(190, 215)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(187, 105)
        Me.lb10.TabIndex = 2424
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Blue
        Me.lb11.Location = New System.Drawing.Point(378, 215)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(187, 105)
        Me.lb11.TabIndex = 2423
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Blue
        Me.lb12.Location = New System.Drawing.Point(566, 215)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(186, 105)
        Me.lb12.TabIndex = 2422
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Blue
        Me.lb18.Location = New System.Drawing.Point(190, 427)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(187, 105)
        Me.lb18.TabIndex = 2421
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Blue
        Me.lb19.Location = New System.Drawing.Point(378, 427)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(187, 105)
        Me.lb19.TabIndex = 2420
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Blue
        Me.lb20.Location = New System.Drawing.Point(566, 427)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(186, 105)
        Me.lb20.TabIndex = 2419
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Blue
        Me.lb14.Location = New System.Drawing.Point(190, 321)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(187, 105)
        Me.lb14.TabIndex = 2418
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Blue
        Me.lb15.Location = New System.Drawing.Point(378, 321)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(187, 105)
        Me.lb15.TabIndex = 2417
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Blue
        Me.lb16.Location = New System.Drawing.Point(566, 321)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(186, 105)
        Me.lb16.TabIndex = 2416
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Blue
        Me.lb13.Location = New System.Drawing.Point(3, 321)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(186, 105)
        Me.lb13.TabIndex = 2415
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Blue
        Me.lb17.Location = New System.Drawing.Point(3, 427)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(186, 105)
        Me.lb17.TabIndex = 2414
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Location = New System.Drawing.Point(190, 3)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(187, 105)
        Me.lb2.TabIndex = 2413
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Location = New System.Drawing.Point(378, 3)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(187, 105)
        Me.lb3.TabIndex = 2412
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Location = New System.Drawing.Point(566, 3)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(186, 105)
        Me.lb4.TabIndex = 2411
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Location = New System.Drawing.Point(3, 109)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(186, 105)
        Me.lb5.TabIndex = 2410
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Location = New System.Drawing.Point(3, 215)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(186, 105)
        Me.lb9.TabIndex = 2409
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Location = New System.Drawing.Point(3, 3)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(186, 105)
        Me.lb1.TabIndex = 2408
        Me.lb1.Text = "  we    - ten    Ik hoor ee."
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goedx
        '
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(895, 652)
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
        Me.foutx.Location = New System.Drawing.Point(925, 652)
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
        Me.auteur2.Text = "Piet Claes"
        Me.auteur2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'raadx
        '
        Me.raadx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raadx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raadx.Cursor = System.Windows.Forms.Cursors.No
        Me.raadx.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raadx.ForeColor = System.Drawing.Color.Blue
        Me.raadx.Location = New System.Drawing.Point(10, 575)
        Me.raadx.Name = "raadx"
        Me.raadx.Size = New System.Drawing.Size(980, 50)
        Me.raadx.TabIndex = 4360
        Me.raadx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raadx.Visible = False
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
        Me.raad3.TabIndex = 4359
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
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4358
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
        Me.raad1.TabIndex = 4357
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad0
        '
        Me.raad0.BackColor = System.Drawing.Color.LightYellow
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TabIndex = 4356
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(17, 580)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(40, 40)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4363
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(17, 580)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(40, 40)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4362
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(17, 580)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(40, 40)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4361
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.lb6x)
        Me.Panel2.Controls.Add(Me.lb7x)
        Me.Panel2.Controls.Add(Me.lb8x)
        Me.Panel2.Controls.Add(Me.lb10x)
        Me.Panel2.Controls.Add(Me.lb11x)
        Me.Panel2.Controls.Add(Me.lb12x)
        Me.Panel2.Controls.Add(Me.lb18x)
        Me.Panel2.Controls.Add(Me.lb19x)
        Me.Panel2.Controls.Add(Me.lb20x)
        Me.Panel2.Controls.Add(Me.lb14x)
        Me.Panel2.Controls.Add(Me.lb15x)
        Me.Panel2.Controls.Add(Me.lb16x)
        Me.Panel2.Controls.Add(Me.lb13x)
        Me.Panel2.Controls.Add(Me.lb17x)
        Me.Panel2.Controls.Add(Me.lb2x)
        Me.Panel2.Controls.Add(Me.lb3x)
        Me.Panel2.Controls.Add(Me.lb4x)
        Me.Panel2.Controls.Add(Me.lb5x)
        Me.Panel2.Controls.Add(Me.lb9x)
        Me.Panel2.Controls.Add(Me.lb1x)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(10, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(978, 535)
        Me.Panel2.TabIndex = 4364
        Me.Panel2.Visible = False
        '
        'lb6x
        '
        Me.lb6x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6x.ForeColor = System.Drawing.Color.Blue
        Me.lb6x.Location = New System.Drawing.Point(247, 109)
        Me.lb6x.Name = "lb6x"
        Me.lb6x.Size = New System.Drawing.Size(242, 105)
        Me.lb6x.TabIndex = 2624
        Me.lb6x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7x
        '
        Me.lb7x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7x.ForeColor = System.Drawing.Color.Blue
        Me.lb7x.Location = New System.Drawing.Point(490, 109)
        Me.lb7x.Name = "lb7x"
        Me.lb7x.Size = New System.Drawing.Size(242, 105)
        Me.lb7x.TabIndex = 2623
        Me.lb7x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8x
        '
        Me.lb8x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8x.ForeColor = System.Drawing.Color.Blue
        Me.lb8x.Location = New System.Drawing.Point(733, 109)
        Me.lb8x.Name = "lb8x"
        Me.lb8x.Size = New System.Drawing.Size(242, 105)
        Me.lb8x.TabIndex = 2622
        Me.lb8x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10x
        '
        Me.lb10x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10x.ForeColor = System.Drawing.Color.Blue
        Me.lb10x.Location = New System.Drawing.Point(247, 215)
        Me.lb10x.Name = "lb10x"
        Me.lb10x.Size = New System.Drawing.Size(242, 105)
        Me.lb10x.TabIndex = 2621
        Me.lb10x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11x
        '
        Me.lb11x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11x.ForeColor = System.Drawing.Color.Blue
        Me.lb11x.Location = New System.Drawing.Point(490, 215)
        Me.lb11x.Name = "lb11x"
        Me.lb11x.Size = New System.Drawing.Size(242, 105)
        Me.lb11x.TabIndex = 2620
        Me.lb11x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12x
        '
        Me.lb12x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12x.ForeColor = System.Drawing.Color.Blue
        Me.lb12x.Location = New System.Drawing.Point(733, 215)
        Me.lb12x.Name = "lb12x"
        Me.lb12x.Size = New System.Drawing.Size(242, 105)
        Me.lb12x.TabIndex = 2619
        Me.lb12x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18x
        '
        Me.lb18x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb18x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18x.ForeColor = System.Drawing.Color.Blue
        Me.lb18x.Location = New System.Drawing.Point(247, 427)
        Me.lb18x.Name = "lb18x"
        Me.lb18x.Size = New System.Drawing.Size(242, 105)
        Me.lb18x.TabIndex = 2618
        Me.lb18x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19x
        '
        Me.lb19x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb19x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19x.ForeColor = System.Drawing.Color.Blue
        Me.lb19x.Location = New System.Drawing.Point(490, 427)
        Me.lb19x.Name = "lb19x"
        Me.lb19x.Size = New System.Drawing.Size(242, 105)
        Me.lb19x.TabIndex = 2617
        Me.lb19x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20x
        '
        Me.lb20x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb20x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20x.ForeColor = System.Drawing.Color.Blue
        Me.lb20x.Location = New System.Drawing.Point(733, 427)
        Me.lb20x.Name = "lb20x"
        Me.lb20x.Size = New System.Drawing.Size(242, 105)
        Me.lb20x.TabIndex = 2616
        Me.lb20x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14x
        '
        Me.lb14x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14x.ForeColor = System.Drawing.Color.Blue
        Me.lb14x.Location = New System.Drawing.Point(247, 321)
        Me.lb14x.Name = "lb14x"
        Me.lb14x.Size = New System.Drawing.Size(242, 105)
        Me.lb14x.TabIndex = 2615
        Me.lb14x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15x
        '
        Me.lb15x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15x.ForeColor = System.Drawing.Color.Blue
        Me.lb15x.Location = New System.Drawing.Point(490, 321)
        Me.lb15x.Name = "lb15x"
        Me.lb15x.Size = New System.Drawing.Size(242, 105)
        Me.lb15x.TabIndex = 2614
        Me.lb15x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16x
        '
        Me.lb16x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16x.ForeColor = System.Drawing.Color.Blue
        Me.lb16x.Location = New System.Drawing.Point(733, 321)
        Me.lb16x.Name = "lb16x"
        Me.lb16x.Size = New System.Drawing.Size(242, 105)
        Me.lb16x.TabIndex = 2613
        Me.lb16x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13x
        '
        Me.lb13x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13x.ForeColor = System.Drawing.Color.Blue
        Me.lb13x.Location = New System.Drawing.Point(3, 321)
        Me.lb13x.Name = "lb13x"
        Me.lb13x.Size = New System.Drawing.Size(243, 105)
        Me.lb13x.TabIndex = 2612
        Me.lb13x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17x
        '
        Me.lb17x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb17x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17x.ForeColor = System.Drawing.Color.Blue
        Me.lb17x.Location = New System.Drawing.Point(3, 427)
        Me.lb17x.Name = "lb17x"
        Me.lb17x.Size = New System.Drawing.Size(243, 105)
        Me.lb17x.TabIndex = 2611
        Me.lb17x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2x
        '
        Me.lb2x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2x.ForeColor = System.Drawing.Color.Blue
        Me.lb2x.Location = New System.Drawing.Point(247, 3)
        Me.lb2x.Name = "lb2x"
        Me.lb2x.Size = New System.Drawing.Size(242, 105)
        Me.lb2x.TabIndex = 2610
        Me.lb2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3x
        '
        Me.lb3x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3x.ForeColor = System.Drawing.Color.Blue
        Me.lb3x.Location = New System.Drawing.Point(490, 3)
        Me.lb3x.Name = "lb3x"
        Me.lb3x.Size = New System.Drawing.Size(242, 105)
        Me.lb3x.TabIndex = 2609
        Me.lb3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4x
        '
        Me.lb4x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4x.ForeColor = System.Drawing.Color.Blue
        Me.lb4x.Location = New System.Drawing.Point(733, 3)
        Me.lb4x.Name = "lb4x"
        Me.lb4x.Size = New System.Drawing.Size(242, 105)
        Me.lb4x.TabIndex = 2608
        Me.lb4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5x
        '
        Me.lb5x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5x.ForeColor = System.Drawing.Color.Blue
        Me.lb5x.Location = New System.Drawing.Point(3, 109)
        Me.lb5x.Name = "lb5x"
        Me.lb5x.Size = New System.Drawing.Size(243, 105)
        Me.lb5x.TabIndex = 2607
        Me.lb5x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9x
        '
        Me.lb9x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9x.ForeColor = System.Drawing.Color.Blue
        Me.lb9x.Location = New System.Drawing.Point(3, 215)
        Me.lb9x.Name = "lb9x"
        Me.lb9x.Size = New System.Drawing.Size(243, 105)
        Me.lb9x.TabIndex = 2606
        Me.lb9x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1x
        '
        Me.lb1x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1x.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1x.ForeColor = System.Drawing.Color.Blue
        Me.lb1x.Location = New System.Drawing.Point(3, 3)
        Me.lb1x.Name = "lb1x"
        Me.lb1x.Size = New System.Drawing.Size(243, 105)
        Me.lb1x.TabIndex = 2605
        Me.lb1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Panel3a)
        Me.Panel3.Controls.Add(Me.lb20b)
        Me.Panel3.Controls.Add(Me.lb19b)
        Me.Panel3.Controls.Add(Me.lb18b)
        Me.Panel3.Controls.Add(Me.lb17b)
        Me.Panel3.Controls.Add(Me.lb16b)
        Me.Panel3.Controls.Add(Me.lb15b)
        Me.Panel3.Controls.Add(Me.lb14b)
        Me.Panel3.Controls.Add(Me.lb13b)
        Me.Panel3.Controls.Add(Me.lb12b)
        Me.Panel3.Controls.Add(Me.lb11b)
        Me.Panel3.Controls.Add(Me.lb20a)
        Me.Panel3.Controls.Add(Me.lb19a)
        Me.Panel3.Controls.Add(Me.lb18a)
        Me.Panel3.Controls.Add(Me.lb17a)
        Me.Panel3.Controls.Add(Me.lb16a)
        Me.Panel3.Controls.Add(Me.lb15a)
        Me.Panel3.Controls.Add(Me.lb14a)
        Me.Panel3.Controls.Add(Me.lb13a)
        Me.Panel3.Controls.Add(Me.lb12a)
        Me.Panel3.Controls.Add(Me.lb11a)
        Me.Panel3.Controls.Add(Me.lb10b)
        Me.Panel3.Controls.Add(Me.lb9b)
        Me.Panel3.Controls.Add(Me.lb8b)
        Me.Panel3.Controls.Add(Me.lb7b)
        Me.Panel3.Controls.Add(Me.lb6b)
        Me.Panel3.Controls.Add(Me.lb5b)
        Me.Panel3.Controls.Add(Me.lb4b)
        Me.Panel3.Controls.Add(Me.lb3b)
        Me.Panel3.Controls.Add(Me.lb2b)
        Me.Panel3.Controls.Add(Me.lb1b)
        Me.Panel3.Controls.Add(Me.lb10a)
        Me.Panel3.Controls.Add(Me.lb9a)
        Me.Panel3.Controls.Add(Me.lb8a)
        Me.Panel3.Controls.Add(Me.lb7a)
        Me.Panel3.Controls.Add(Me.lb6a)
        Me.Panel3.Controls.Add(Me.lb5a)
        Me.Panel3.Controls.Add(Me.lb4a)
        Me.Panel3.Controls.Add(Me.lb3a)
        Me.Panel3.Controls.Add(Me.lb2a)
        Me.Panel3.Controls.Add(Me.lb1a)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel3.Location = New System.Drawing.Point(10, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(978, 535)
        Me.Panel3.TabIndex = 4365
        Me.Panel3.Visible = False
        '
        'Panel3a
        '
        Me.Panel3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3a.Controls.Add(Me.woord2)
        Me.Panel3a.Controls.Add(Me.woord3)
        Me.Panel3a.Controls.Add(Me.woord1)
        Me.Panel3a.Location = New System.Drawing.Point(3, 444)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(972, 88)
        Me.Panel3a.TabIndex = 2777
        '
        'woord2
        '
        Me.woord2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.woord2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.woord2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.woord2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord2.ForeColor = System.Drawing.Color.Red
        Me.woord2.Location = New System.Drawing.Point(409, 18)
        Me.woord2.Name = "woord2"
        Me.woord2.Size = New System.Drawing.Size(156, 44)
        Me.woord2.TabIndex = 2744
        Me.woord2.Text = "vlagen."
        Me.woord2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'woord3
        '
        Me.woord3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.woord3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.woord3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.woord3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord3.ForeColor = System.Drawing.Color.Red
        Me.woord3.Location = New System.Drawing.Point(591, 18)
        Me.woord3.Name = "woord3"
        Me.woord3.Size = New System.Drawing.Size(156, 44)
        Me.woord3.TabIndex = 2743
        Me.woord3.Text = "vlaggen."
        Me.woord3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'woord1
        '
        Me.woord1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.woord1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.woord1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.woord1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1.ForeColor = System.Drawing.Color.Red
        Me.woord1.Location = New System.Drawing.Point(231, 18)
        Me.woord1.Name = "woord1"
        Me.woord1.Size = New System.Drawing.Size(156, 44)
        Me.woord1.TabIndex = 2742
        Me.woord1.Text = "vlaagen."
        Me.woord1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20b
        '
        Me.lb20b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb20b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb20b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20b.ForeColor = System.Drawing.Color.Red
        Me.lb20b.Location = New System.Drawing.Point(771, 401)
        Me.lb20b.Name = "lb20b"
        Me.lb20b.Size = New System.Drawing.Size(120, 40)
        Me.lb20b.TabIndex = 2776
        Me.lb20b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb19b
        '
        Me.lb19b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb19b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb19b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19b.ForeColor = System.Drawing.Color.Red
        Me.lb19b.Location = New System.Drawing.Point(828, 358)
        Me.lb19b.Name = "lb19b"
        Me.lb19b.Size = New System.Drawing.Size(120, 40)
        Me.lb19b.TabIndex = 2775
        Me.lb19b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb18b
        '
        Me.lb18b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb18b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb18b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18b.ForeColor = System.Drawing.Color.Red
        Me.lb18b.Location = New System.Drawing.Point(816, 313)
        Me.lb18b.Name = "lb18b"
        Me.lb18b.Size = New System.Drawing.Size(120, 40)
        Me.lb18b.TabIndex = 2774
        Me.lb18b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb17b
        '
        Me.lb17b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb17b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb17b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17b.ForeColor = System.Drawing.Color.Red
        Me.lb17b.Location = New System.Drawing.Point(718, 270)
        Me.lb17b.Name = "lb17b"
        Me.lb17b.Size = New System.Drawing.Size(120, 40)
        Me.lb17b.TabIndex = 2773
        Me.lb17b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb16b
        '
        Me.lb16b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb16b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb16b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16b.ForeColor = System.Drawing.Color.Red
        Me.lb16b.Location = New System.Drawing.Point(786, 227)
        Me.lb16b.Name = "lb16b"
        Me.lb16b.Size = New System.Drawing.Size(120, 40)
        Me.lb16b.TabIndex = 2772
        Me.lb16b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb15b
        '
        Me.lb15b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb15b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb15b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15b.ForeColor = System.Drawing.Color.Red
        Me.lb15b.Location = New System.Drawing.Point(714, 182)
        Me.lb15b.Name = "lb15b"
        Me.lb15b.Size = New System.Drawing.Size(120, 40)
        Me.lb15b.TabIndex = 2771
        Me.lb15b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb14b
        '
        Me.lb14b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb14b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb14b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14b.ForeColor = System.Drawing.Color.Red
        Me.lb14b.Location = New System.Drawing.Point(858, 138)
        Me.lb14b.Name = "lb14b"
        Me.lb14b.Size = New System.Drawing.Size(112, 40)
        Me.lb14b.TabIndex = 2770
        Me.lb14b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb13b
        '
        Me.lb13b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb13b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb13b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13b.ForeColor = System.Drawing.Color.Red
        Me.lb13b.Location = New System.Drawing.Point(842, 94)
        Me.lb13b.Name = "lb13b"
        Me.lb13b.Size = New System.Drawing.Size(120, 40)
        Me.lb13b.TabIndex = 2769
        Me.lb13b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb12b
        '
        Me.lb12b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb12b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb12b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12b.ForeColor = System.Drawing.Color.Red
        Me.lb12b.Location = New System.Drawing.Point(816, 50)
        Me.lb12b.Name = "lb12b"
        Me.lb12b.Size = New System.Drawing.Size(120, 40)
        Me.lb12b.TabIndex = 2768
        Me.lb12b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb11b
        '
        Me.lb11b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb11b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb11b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11b.ForeColor = System.Drawing.Color.Red
        Me.lb11b.Location = New System.Drawing.Point(779, 6)
        Me.lb11b.Name = "lb11b"
        Me.lb11b.Size = New System.Drawing.Size(120, 40)
        Me.lb11b.TabIndex = 2767
        Me.lb11b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb20a
        '
        Me.lb20a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb20a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20a.ForeColor = System.Drawing.Color.Blue
        Me.lb20a.Location = New System.Drawing.Point(489, 399)
        Me.lb20a.Name = "lb20a"
        Me.lb20a.Size = New System.Drawing.Size(486, 44)
        Me.lb20a.TabIndex = 2766
        Me.lb20a.Text = "  20. Zus ligt in de tuin te"
        Me.lb20a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb19a
        '
        Me.lb19a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb19a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19a.ForeColor = System.Drawing.Color.Blue
        Me.lb19a.Location = New System.Drawing.Point(489, 355)
        Me.lb19a.Name = "lb19a"
        Me.lb19a.Size = New System.Drawing.Size(486, 44)
        Me.lb19a.TabIndex = 2765
        Me.lb19a.Text = "  19. Nu mag jij jouw tekening"
        Me.lb19a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb18a
        '
        Me.lb18a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb18a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18a.ForeColor = System.Drawing.Color.Blue
        Me.lb18a.Location = New System.Drawing.Point(489, 311)
        Me.lb18a.Name = "lb18a"
        Me.lb18a.Size = New System.Drawing.Size(486, 44)
        Me.lb18a.TabIndex = 2764
        Me.lb18a.Text = "  18. Dat zonnige weer is een"
        Me.lb18a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb17a
        '
        Me.lb17a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb17a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17a.ForeColor = System.Drawing.Color.Blue
        Me.lb17a.Location = New System.Drawing.Point(489, 267)
        Me.lb17a.Name = "lb17a"
        Me.lb17a.Size = New System.Drawing.Size(486, 44)
        Me.lb17a.TabIndex = 2763
        Me.lb17a.Text = "  17. Oom heeft drie"
        Me.lb17a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb16a
        '
        Me.lb16a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb16a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16a.ForeColor = System.Drawing.Color.Blue
        Me.lb16a.Location = New System.Drawing.Point(489, 223)
        Me.lb16a.Name = "lb16a"
        Me.lb16a.Size = New System.Drawing.Size(486, 44)
        Me.lb16a.TabIndex = 2762
        Me.lb16a.Text = "  16. Tante laat haar kindje"
        Me.lb16a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb15a
        '
        Me.lb15a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb15a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15a.ForeColor = System.Drawing.Color.Blue
        Me.lb15a.Location = New System.Drawing.Point(489, 179)
        Me.lb15a.Name = "lb15a"
        Me.lb15a.Size = New System.Drawing.Size(486, 44)
        Me.lb15a.TabIndex = 2761
        Me.lb15a.Text = "  15. Weet jij wat ze"
        Me.lb15a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb14a
        '
        Me.lb14a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb14a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14a.ForeColor = System.Drawing.Color.Blue
        Me.lb14a.Location = New System.Drawing.Point(489, 135)
        Me.lb14a.Name = "lb14a"
        Me.lb14a.Size = New System.Drawing.Size(486, 44)
        Me.lb14a.TabIndex = 2760
        Me.lb14a.Text = "  14. Inderdaad, dat is een goede"
        Me.lb14a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb13a
        '
        Me.lb13a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb13a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13a.ForeColor = System.Drawing.Color.Blue
        Me.lb13a.Location = New System.Drawing.Point(489, 91)
        Me.lb13a.Name = "lb13a"
        Me.lb13a.Size = New System.Drawing.Size(486, 44)
        Me.lb13a.TabIndex = 2759
        Me.lb13a.Text = "  13. Die pestkoppen willen ons"
        Me.lb13a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb12a
        '
        Me.lb12a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb12a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12a.ForeColor = System.Drawing.Color.Blue
        Me.lb12a.Location = New System.Drawing.Point(489, 47)
        Me.lb12a.Name = "lb12a"
        Me.lb12a.Size = New System.Drawing.Size(486, 44)
        Me.lb12a.TabIndex = 2758
        Me.lb12a.Text = "  12. Mijn vriendinnen dragen"
        Me.lb12a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb11a
        '
        Me.lb11a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb11a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11a.ForeColor = System.Drawing.Color.Blue
        Me.lb11a.Location = New System.Drawing.Point(489, 3)
        Me.lb11a.Name = "lb11a"
        Me.lb11a.Size = New System.Drawing.Size(486, 44)
        Me.lb11a.TabIndex = 2757
        Me.lb11a.Text = "  11. In die tuin staan veel"
        Me.lb11a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb10b
        '
        Me.lb10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb10b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.ForeColor = System.Drawing.Color.Red
        Me.lb10b.Location = New System.Drawing.Point(254, 401)
        Me.lb10b.Name = "lb10b"
        Me.lb10b.Size = New System.Drawing.Size(120, 40)
        Me.lb10b.TabIndex = 2756
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9b
        '
        Me.lb9b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb9b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.ForeColor = System.Drawing.Color.Red
        Me.lb9b.Location = New System.Drawing.Point(328, 358)
        Me.lb9b.Name = "lb9b"
        Me.lb9b.Size = New System.Drawing.Size(120, 40)
        Me.lb9b.TabIndex = 2755
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8b
        '
        Me.lb8b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb8b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.ForeColor = System.Drawing.Color.Red
        Me.lb8b.Location = New System.Drawing.Point(347, 313)
        Me.lb8b.Name = "lb8b"
        Me.lb8b.Size = New System.Drawing.Size(120, 40)
        Me.lb8b.TabIndex = 2754
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7b
        '
        Me.lb7b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb7b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.ForeColor = System.Drawing.Color.Red
        Me.lb7b.Location = New System.Drawing.Point(278, 270)
        Me.lb7b.Name = "lb7b"
        Me.lb7b.Size = New System.Drawing.Size(120, 40)
        Me.lb7b.TabIndex = 2753
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6b
        '
        Me.lb6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb6b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.ForeColor = System.Drawing.Color.Red
        Me.lb6b.Location = New System.Drawing.Point(273, 227)
        Me.lb6b.Name = "lb6b"
        Me.lb6b.Size = New System.Drawing.Size(120, 40)
        Me.lb6b.TabIndex = 2752
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5b
        '
        Me.lb5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.ForeColor = System.Drawing.Color.Red
        Me.lb5b.Location = New System.Drawing.Point(285, 182)
        Me.lb5b.Name = "lb5b"
        Me.lb5b.Size = New System.Drawing.Size(120, 40)
        Me.lb5b.TabIndex = 2751
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4b
        '
        Me.lb4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.ForeColor = System.Drawing.Color.Red
        Me.lb4b.Location = New System.Drawing.Point(316, 138)
        Me.lb4b.Name = "lb4b"
        Me.lb4b.Size = New System.Drawing.Size(120, 40)
        Me.lb4b.TabIndex = 2750
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3b
        '
        Me.lb3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.ForeColor = System.Drawing.Color.Red
        Me.lb3b.Location = New System.Drawing.Point(282, 94)
        Me.lb3b.Name = "lb3b"
        Me.lb3b.Size = New System.Drawing.Size(120, 40)
        Me.lb3b.TabIndex = 2749
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2b
        '
        Me.lb2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.ForeColor = System.Drawing.Color.Red
        Me.lb2b.Location = New System.Drawing.Point(352, 50)
        Me.lb2b.Name = "lb2b"
        Me.lb2b.Size = New System.Drawing.Size(120, 40)
        Me.lb2b.TabIndex = 2748
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1b
        '
        Me.lb1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.ForeColor = System.Drawing.Color.Red
        Me.lb1b.Location = New System.Drawing.Point(363, 6)
        Me.lb1b.Name = "lb1b"
        Me.lb1b.Size = New System.Drawing.Size(120, 40)
        Me.lb1b.TabIndex = 2747
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(3, 399)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(485, 44)
        Me.lb10a.TabIndex = 2746
        Me.lb10a.Text = "10. Ik zucht diep als ik "
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(3, 355)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(485, 44)
        Me.lb9a.TabIndex = 2745
        Me.lb9a.Text = "  9. Naast dat huis staan drie"
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(3, 311)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(485, 44)
        Me.lb8a.TabIndex = 2744
        Me.lb8a.Text = "  8. Gelukkig kon men het kind"
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 267)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(485, 44)
        Me.lb7a.TabIndex = 2743
        Me.lb7a.Text = "  7. Vader is gestopt met"
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(3, 223)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(485, 44)
        Me.lb6a.TabIndex = 2742
        Me.lb6a.Text = "  6. Hoor je de vogeltjes"
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(3, 179)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(485, 44)
        Me.lb5a.TabIndex = 2741
        Me.lb5a.Text = "  5. Het vliegtuig gooit vijf"
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(3, 135)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(485, 44)
        Me.lb4a.TabIndex = 2740
        Me.lb4a.Text = "  4. Iedereen moet dat zeker"
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(3, 91)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(485, 44)
        Me.lb3a.TabIndex = 2739
        Me.lb3a.Text = "  3. Zoveel boeken in die"
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(3, 47)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(485, 44)
        Me.lb2a.TabIndex = 2738
        Me.lb2a.Text = "  2. Met de kermis staan er veel"
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(485, 44)
        Me.lb1a.TabIndex = 2737
        Me.lb1a.Text = "  1. Aan heel veel huizen hingen"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.tb20e)
        Me.Panel4.Controls.Add(Me.tb19e)
        Me.Panel4.Controls.Add(Me.tb18e)
        Me.Panel4.Controls.Add(Me.tb17e)
        Me.Panel4.Controls.Add(Me.tb16e)
        Me.Panel4.Controls.Add(Me.tb15e)
        Me.Panel4.Controls.Add(Me.tb14e)
        Me.Panel4.Controls.Add(Me.tb13e)
        Me.Panel4.Controls.Add(Me.tb12e)
        Me.Panel4.Controls.Add(Me.tb11e)
        Me.Panel4.Controls.Add(Me.tb10e)
        Me.Panel4.Controls.Add(Me.tb9e)
        Me.Panel4.Controls.Add(Me.tb8e)
        Me.Panel4.Controls.Add(Me.tb7e)
        Me.Panel4.Controls.Add(Me.tb6e)
        Me.Panel4.Controls.Add(Me.tb5e)
        Me.Panel4.Controls.Add(Me.tb4e)
        Me.Panel4.Controls.Add(Me.tb3e)
        Me.Panel4.Controls.Add(Me.tb2e)
        Me.Panel4.Controls.Add(Me.tb1e)
        Me.Panel4.Controls.Add(Me.lb4c)
        Me.Panel4.Controls.Add(Me.lb10c)
        Me.Panel4.Controls.Add(Me.lb9c)
        Me.Panel4.Controls.Add(Me.lb8c)
        Me.Panel4.Controls.Add(Me.lb7c)
        Me.Panel4.Controls.Add(Me.lb6c)
        Me.Panel4.Controls.Add(Me.lb5c)
        Me.Panel4.Controls.Add(Me.lb3c)
        Me.Panel4.Controls.Add(Me.lb2c)
        Me.Panel4.Controls.Add(Me.lb1c)
        Me.Panel4.Controls.Add(Me.Panel4a)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel4.Location = New System.Drawing.Point(10, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(978, 535)
        Me.Panel4.TabIndex = 4366
        Me.Panel4.Visible = False
        '
        'tb20e
        '
        Me.tb20e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb20e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb20e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb20e.ForeColor = System.Drawing.Color.Red
        Me.tb20e.Location = New System.Drawing.Point(592, 409)
        Me.tb20e.Name = "tb20e"
        Me.tb20e.Size = New System.Drawing.Size(14, 28)
        Me.tb20e.TabIndex = 2826
        Me.tb20e.Text = "ff"
        Me.tb20e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb19e
        '
        Me.tb19e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb19e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb19e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb19e.ForeColor = System.Drawing.Color.Red
        Me.tb19e.Location = New System.Drawing.Point(397, 409)
        Me.tb19e.Name = "tb19e"
        Me.tb19e.Size = New System.Drawing.Size(14, 28)
        Me.tb19e.TabIndex = 2825
        Me.tb19e.Text = "ff"
        Me.tb19e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb18e
        '
        Me.tb18e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb18e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb18e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb18e.ForeColor = System.Drawing.Color.Red
        Me.tb18e.Location = New System.Drawing.Point(336, 364)
        Me.tb18e.Name = "tb18e"
        Me.tb18e.Size = New System.Drawing.Size(26, 28)
        Me.tb18e.TabIndex = 2824
        Me.tb18e.Text = "dd"
        Me.tb18e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb17e
        '
        Me.tb17e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb17e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb17e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb17e.ForeColor = System.Drawing.Color.Red
        Me.tb17e.Location = New System.Drawing.Point(209, 364)
        Me.tb17e.Name = "tb17e"
        Me.tb17e.Size = New System.Drawing.Size(26, 28)
        Me.tb17e.TabIndex = 2823
        Me.tb17e.Text = "dd"
        Me.tb17e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb16e
        '
        Me.tb16e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb16e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb16e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb16e.ForeColor = System.Drawing.Color.Red
        Me.tb16e.Location = New System.Drawing.Point(362, 320)
        Me.tb16e.Name = "tb16e"
        Me.tb16e.Size = New System.Drawing.Size(27, 28)
        Me.tb16e.TabIndex = 2822
        Me.tb16e.Text = "bb"
        Me.tb16e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb15e
        '
        Me.tb15e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb15e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb15e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb15e.ForeColor = System.Drawing.Color.Red
        Me.tb15e.Location = New System.Drawing.Point(188, 320)
        Me.tb15e.Name = "tb15e"
        Me.tb15e.Size = New System.Drawing.Size(27, 28)
        Me.tb15e.TabIndex = 2821
        Me.tb15e.Text = "bb"
        Me.tb15e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb14e
        '
        Me.tb14e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb14e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb14e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb14e.ForeColor = System.Drawing.Color.Red
        Me.tb14e.Location = New System.Drawing.Point(453, 275)
        Me.tb14e.Name = "tb14e"
        Me.tb14e.Size = New System.Drawing.Size(26, 28)
        Me.tb14e.TabIndex = 2820
        Me.tb14e.Text = "gg"
        Me.tb14e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb13e
        '
        Me.tb13e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb13e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb13e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb13e.ForeColor = System.Drawing.Color.Red
        Me.tb13e.Location = New System.Drawing.Point(200, 275)
        Me.tb13e.Name = "tb13e"
        Me.tb13e.Size = New System.Drawing.Size(26, 28)
        Me.tb13e.TabIndex = 2819
        Me.tb13e.Text = "gg"
        Me.tb13e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb12e
        '
        Me.tb12e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb12e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb12e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb12e.ForeColor = System.Drawing.Color.Red
        Me.tb12e.Location = New System.Drawing.Point(314, 232)
        Me.tb12e.Name = "tb12e"
        Me.tb12e.Size = New System.Drawing.Size(28, 28)
        Me.tb12e.TabIndex = 2818
        Me.tb12e.Text = "nn"
        Me.tb12e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb11e
        '
        Me.tb11e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb11e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb11e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb11e.ForeColor = System.Drawing.Color.Red
        Me.tb11e.Location = New System.Drawing.Point(217, 232)
        Me.tb11e.Name = "tb11e"
        Me.tb11e.Size = New System.Drawing.Size(28, 28)
        Me.tb11e.TabIndex = 2817
        Me.tb11e.Text = "nn"
        Me.tb11e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb10e
        '
        Me.tb10e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb10e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10e.ForeColor = System.Drawing.Color.Red
        Me.tb10e.Location = New System.Drawing.Point(405, 188)
        Me.tb10e.Name = "tb10e"
        Me.tb10e.Size = New System.Drawing.Size(24, 28)
        Me.tb10e.TabIndex = 2816
        Me.tb10e.Text = "ss"
        Me.tb10e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb9e
        '
        Me.tb9e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb9e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9e.ForeColor = System.Drawing.Color.Red
        Me.tb9e.Location = New System.Drawing.Point(296, 188)
        Me.tb9e.Name = "tb9e"
        Me.tb9e.Size = New System.Drawing.Size(24, 28)
        Me.tb9e.TabIndex = 2815
        Me.tb9e.Text = "ss"
        Me.tb9e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb8e
        '
        Me.tb8e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb8e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8e.ForeColor = System.Drawing.Color.Red
        Me.tb8e.Location = New System.Drawing.Point(389, 144)
        Me.tb8e.Name = "tb8e"
        Me.tb8e.Size = New System.Drawing.Size(24, 28)
        Me.tb8e.TabIndex = 2814
        Me.tb8e.Text = "kk"
        Me.tb8e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb7e
        '
        Me.tb7e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb7e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7e.ForeColor = System.Drawing.Color.Red
        Me.tb7e.Location = New System.Drawing.Point(144, 144)
        Me.tb7e.Name = "tb7e"
        Me.tb7e.Size = New System.Drawing.Size(24, 28)
        Me.tb7e.TabIndex = 2813
        Me.tb7e.Text = "kk"
        Me.tb7e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb6e
        '
        Me.tb6e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb6e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6e.ForeColor = System.Drawing.Color.Red
        Me.tb6e.Location = New System.Drawing.Point(432, 100)
        Me.tb6e.Name = "tb6e"
        Me.tb6e.Size = New System.Drawing.Size(16, 28)
        Me.tb6e.TabIndex = 2812
        Me.tb6e.Text = "rr"
        Me.tb6e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb5e
        '
        Me.tb5e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb5e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5e.ForeColor = System.Drawing.Color.Red
        Me.tb5e.Location = New System.Drawing.Point(168, 100)
        Me.tb5e.Name = "tb5e"
        Me.tb5e.Size = New System.Drawing.Size(16, 28)
        Me.tb5e.TabIndex = 2811
        Me.tb5e.Text = "rr"
        Me.tb5e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb4e
        '
        Me.tb4e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb4e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4e.ForeColor = System.Drawing.Color.Red
        Me.tb4e.Location = New System.Drawing.Point(471, 56)
        Me.tb4e.Name = "tb4e"
        Me.tb4e.Size = New System.Drawing.Size(38, 28)
        Me.tb4e.TabIndex = 2810
        Me.tb4e.Text = "mm"
        Me.tb4e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb3e
        '
        Me.tb3e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb3e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3e.ForeColor = System.Drawing.Color.Red
        Me.tb3e.Location = New System.Drawing.Point(337, 56)
        Me.tb3e.Name = "tb3e"
        Me.tb3e.Size = New System.Drawing.Size(38, 28)
        Me.tb3e.TabIndex = 2809
        Me.tb3e.Text = "mm"
        Me.tb3e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb2e
        '
        Me.tb2e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb2e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2e.ForeColor = System.Drawing.Color.Red
        Me.tb2e.Location = New System.Drawing.Point(352, 12)
        Me.tb2e.Name = "tb2e"
        Me.tb2e.Size = New System.Drawing.Size(12, 28)
        Me.tb2e.TabIndex = 2808
        Me.tb2e.Text = "ll"
        Me.tb2e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1e
        '
        Me.tb1e.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tb1e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1e.ForeColor = System.Drawing.Color.Red
        Me.tb1e.Location = New System.Drawing.Point(139, 12)
        Me.tb1e.Name = "tb1e"
        Me.tb1e.Size = New System.Drawing.Size(12, 28)
        Me.tb1e.TabIndex = 2807
        Me.tb1e.Text = "ll"
        Me.tb1e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb4c
        '
        Me.lb4c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4c.Location = New System.Drawing.Point(3, 135)
        Me.lb4c.Name = "lb4c"
        Me.lb4c.Size = New System.Drawing.Size(972, 44)
        Me.lb4c.TabIndex = 2804
        Me.lb4c.Text = "  4.  Wij   makken   twee   grote   pakken."
        Me.lb4c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb10c
        '
        Me.lb10c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10c.Location = New System.Drawing.Point(3, 399)
        Me.lb10c.Name = "lb10c"
        Me.lb10c.Size = New System.Drawing.Size(972, 44)
        Me.lb10c.TabIndex = 2785
        Me.lb10c.Text = "10.  Wij   horen   het   met   een   doffe   slag   neerploffen."
        Me.lb10c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9c
        '
        Me.lb9c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9c.Location = New System.Drawing.Point(3, 355)
        Me.lb9c.Name = "lb9c"
        Me.lb9c.Size = New System.Drawing.Size(972, 44)
        Me.lb9c.TabIndex = 2784
        Me.lb9c.Text = "  9.  Met   ons   beidden   schudden   wij   veel   noten."
        Me.lb9c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8c
        '
        Me.lb8c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8c.Location = New System.Drawing.Point(3, 311)
        Me.lb8c.Name = "lb8c"
        Me.lb8c.Size = New System.Drawing.Size(972, 44)
        Me.lb8c.TabIndex = 2783
        Me.lb8c.Text = "  8.  Mag   jij   babbelen    en    kibbelen   in   de   klas ?"
        Me.lb8c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7c
        '
        Me.lb7c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7c.Location = New System.Drawing.Point(3, 267)
        Me.lb7c.Name = "lb7c"
        Me.lb7c.Size = New System.Drawing.Size(972, 44)
        Me.lb7c.TabIndex = 2782
        Me.lb7c.Text = "  7.  De   regenvlaggen   maken    de   vlaggen   nat."
        Me.lb7c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6c
        '
        Me.lb6c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6c.Location = New System.Drawing.Point(3, 223)
        Me.lb6c.Name = "lb6c"
        Me.lb6c.Size = New System.Drawing.Size(972, 44)
        Me.lb6c.TabIndex = 2781
        Me.lb6c.Text = "  6.  Wat   een   kleinne    dunne   blaadjes !"
        Me.lb6c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5c
        '
        Me.lb5c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5c.Location = New System.Drawing.Point(3, 179)
        Me.lb5c.Name = "lb5c"
        Me.lb5c.Size = New System.Drawing.Size(972, 44)
        Me.lb5c.TabIndex = 2780
        Me.lb5c.Text = "  5.  Moeder   zal   de   koussen    wassen."
        Me.lb5c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3c
        '
        Me.lb3c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3c.Location = New System.Drawing.Point(3, 91)
        Me.lb3c.Name = "lb3c"
        Me.lb3c.Size = New System.Drawing.Size(972, 44)
        Me.lb3c.TabIndex = 2779
        Me.lb3c.Text = "  3.  Duiven   kirren   en   zwijntjes   knorren."
        Me.lb3c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2c
        '
        Me.lb2c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2c.Location = New System.Drawing.Point(3, 47)
        Me.lb2c.Name = "lb2c"
        Me.lb2c.Size = New System.Drawing.Size(972, 44)
        Me.lb2c.TabIndex = 2778
        Me.lb2c.Text = "  2.  Wanneer   ga   je   die   rommel   opruimmen ?"
        Me.lb2c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1c
        '
        Me.lb1c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1c.Location = New System.Drawing.Point(3, 3)
        Me.lb1c.Name = "lb1c"
        Me.lb1c.Size = New System.Drawing.Size(972, 44)
        Me.lb1c.TabIndex = 2777
        Me.lb1c.Text = "  1.  De   mollen   draait   op   volle   kracht."
        Me.lb1c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4a
        '
        Me.Panel4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4a.Controls.Add(Me.klikX)
        Me.Panel4a.Controls.Add(Me.woord2a)
        Me.Panel4a.Controls.Add(Me.woord1a)
        Me.Panel4a.Location = New System.Drawing.Point(3, 444)
        Me.Panel4a.Name = "Panel4a"
        Me.Panel4a.Size = New System.Drawing.Size(972, 88)
        Me.Panel4a.TabIndex = 1
        '
        'klikX
        '
        Me.klikX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.klikX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.klikX.Cursor = System.Windows.Forms.Cursors.No
        Me.klikX.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klikX.ForeColor = System.Drawing.Color.Red
        Me.klikX.Location = New System.Drawing.Point(369, 23)
        Me.klikX.Name = "klikX"
        Me.klikX.Size = New System.Drawing.Size(204, 44)
        Me.klikX.TabIndex = 2782
        Me.klikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klikX.Visible = False
        '
        'woord2a
        '
        Me.woord2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.woord2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.woord2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.woord2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord2a.ForeColor = System.Drawing.Color.Red
        Me.woord2a.Location = New System.Drawing.Point(485, 23)
        Me.woord2a.Name = "woord2a"
        Me.woord2a.Size = New System.Drawing.Size(88, 44)
        Me.woord2a.TabIndex = 2781
        Me.woord2a.Text = "mm"
        Me.woord2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'woord1a
        '
        Me.woord1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.woord1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.woord1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.woord1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.woord1a.ForeColor = System.Drawing.Color.Red
        Me.woord1a.Location = New System.Drawing.Point(369, 23)
        Me.woord1a.Name = "woord1a"
        Me.woord1a.Size = New System.Drawing.Size(88, 44)
        Me.woord1a.TabIndex = 2780
        Me.woord1a.Text = "l"
        Me.woord1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.uit.TabIndex = 4375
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
        Me.aan.TabIndex = 4374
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
        Me.btUit.TabIndex = 4373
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
        Me.btAan.TabIndex = 4372
        Me.btAan.Text = "Verbetergeluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'tbx
        '
        Me.tbx.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.tbx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx.ForeColor = System.Drawing.Color.Red
        Me.tbx.Location = New System.Drawing.Point(908, 649)
        Me.tbx.Name = "tbx"
        Me.tbx.Size = New System.Drawing.Size(10, 13)
        Me.tbx.TabIndex = 4377
        Me.tbx.Text = "x"
        Me.tbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.btStop.TabIndex = 4378
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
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
        Me.evaluatiepanel.TabIndex = 5127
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
        Me.lbEv1.Location = New System.Drawing.Point(589, 3)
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
        Me.punten.TabIndex = 5131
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
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1016, 712)
        Me.naampanel.TabIndex = 5132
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
        Me.btOK.Location = New System.Drawing.Point(146, 460)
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
        Me.btSluit.Location = New System.Drawing.Point(146, 460)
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
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor kni" & _
            "ppert  je  familienaam."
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
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1016, 674)
        Me.auteurspanel.TabIndex = 5133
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
        Me.infopanel.Cursor = System.Windows.Forms.Cursors.No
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
        Me.btSluiten.Location = New System.Drawing.Point(259, 446)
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
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Piet  Claes ontworpen  met  V i s u a l   B a s i" & _
            " c  2005  en  geconverteerd naar  V i s u a l   B a s i c  2010 van Microsoft."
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.claes@mail.example"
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
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.Label1)
        Me.webpanel.Controls.Add(Me.audio)
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Cursor = System.Windows.Forms.Cursors.No
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5134
        Me.webpanel.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(774, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 23)
        Me.Label1.TabIndex = 4373
        '
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(777, 1)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(10, 23)
        Me.audio.TabIndex = 4372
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
        Me.tbCyrono.Location = New System.Drawing.Point(-1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://www.cyrono.example/"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        '
        'audio1
        '
        Me.audio1.Enabled = True
        Me.audio1.Location = New System.Drawing.Point(0, 28)
        Me.audio1.Name = "audio1"
        Me.audio1.OcxState = CType(resources.GetObject("audio1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio1.Size = New System.Drawing.Size(1, 1)
        Me.audio1.TabIndex = 4371
        '
        'enkel_dubbel_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.tbx)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.fout1)
        Me.Controls.Add(Me.goed2)
        Me.Controls.Add(Me.goed1)
        Me.Controls.Add(Me.raadx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.auteur2)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "enkel_dubbel_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enkel  of  dubbel ?"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3a.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel4a.ResumeLayout(False)
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        Me.infopanel.PerformLayout()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.audio1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
