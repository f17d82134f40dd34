Imports System.Environment
Imports System.Media
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Math


Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(deelwoord8))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btUitleg = New System.Windows.Forms.Button
        Me.btWissen = New System.Windows.Forms.Button
        Me.btVerbeter = New System.Windows.Forms.Button
        Me.fout0 = New System.Windows.Forms.PictureBox
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1b = New System.Windows.Forms.Panel
        Me.titel = New System.Windows.Forms.Label
        Me.picx = New System.Windows.Forms.PictureBox
        Me.picy = New System.Windows.Forms.PictureBox
        Me.Panel1a = New System.Windows.Forms.Panel
        Me.lb8d = New System.Windows.Forms.Label
        Me.lb5d = New System.Windows.Forms.Label
        Me.lb10c = New System.Windows.Forms.Label
        Me.lb10b = New System.Windows.Forms.Label
        Me.lb9c = New System.Windows.Forms.Label
        Me.lb9b = New System.Windows.Forms.Label
        Me.lb8c = New System.Windows.Forms.Label
        Me.lb8b = New System.Windows.Forms.Label
        Me.lb7c = New System.Windows.Forms.Label
        Me.lb7b = New System.Windows.Forms.Label
        Me.lb6c = New System.Windows.Forms.Label
        Me.lb6b = New System.Windows.Forms.Label
        Me.lb5c = New System.Windows.Forms.Label
        Me.lb5b = New System.Windows.Forms.Label
        Me.lb4c = New System.Windows.Forms.Label
        Me.lb4b = New System.Windows.Forms.Label
        Me.lb3c = New System.Windows.Forms.Label
        Me.lb3b = New System.Windows.Forms.Label
        Me.lb2c = New System.Windows.Forms.Label
        Me.lb2b = New System.Windows.Forms.Label
        Me.lb1b = New System.Windows.Forms.Label
        Me.lb1c = New System.Windows.Forms.Label
        Me.lb9a = New System.Windows.Forms.Label
        Me.lb10a = New System.Windows.Forms.Label
        Me.lb8a = New System.Windows.Forms.Label
        Me.lb7a = New System.Windows.Forms.Label
        Me.lb6a = New System.Windows.Forms.Label
        Me.lb5a = New System.Windows.Forms.Label
        Me.lb4a = New System.Windows.Forms.Label
        Me.lb3a = New System.Windows.Forms.Label
        Me.lb2a = New System.Windows.Forms.Label
        Me.lb1a = New System.Windows.Forms.Label
        Me.lb10 = New System.Windows.Forms.Label
        Me.lb9 = New System.Windows.Forms.Label
        Me.lb8 = New System.Windows.Forms.Label
        Me.lb7 = New System.Windows.Forms.Label
        Me.lb6 = New System.Windows.Forms.Label
        Me.lb5 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lb20x = New System.Windows.Forms.Label
        Me.lb16x = New System.Windows.Forms.Label
        Me.lb12x = New System.Windows.Forms.Label
        Me.lb8x = New System.Windows.Forms.Label
        Me.lb4x = New System.Windows.Forms.Label
        Me.lb19x = New System.Windows.Forms.Label
        Me.lb15x = New System.Windows.Forms.Label
        Me.lb11x = New System.Windows.Forms.Label
        Me.lb7x = New System.Windows.Forms.Label
        Me.lb3x = New System.Windows.Forms.Label
        Me.lb18x = New System.Windows.Forms.Label
        Me.lb14x = New System.Windows.Forms.Label
        Me.lb10x = New System.Windows.Forms.Label
        Me.lb6x = New System.Windows.Forms.Label
        Me.lb2x = New System.Windows.Forms.Label
        Me.lb17x = New System.Windows.Forms.Label
        Me.lb13x = New System.Windows.Forms.Label
        Me.lb9x = New System.Windows.Forms.Label
        Me.lb5x = New System.Windows.Forms.Label
        Me.lb1x = New System.Windows.Forms.Label
        Me.tb8d = New System.Windows.Forms.TextBox
        Me.tb5d = New System.Windows.Forms.TextBox
        Me.tb10c = New System.Windows.Forms.TextBox
        Me.tb10b = New System.Windows.Forms.TextBox
        Me.tb9c = New System.Windows.Forms.TextBox
        Me.tb9b = New System.Windows.Forms.TextBox
        Me.tb8c = New System.Windows.Forms.TextBox
        Me.tb8b = New System.Windows.Forms.TextBox
        Me.tb7c = New System.Windows.Forms.TextBox
        Me.tb7b = New System.Windows.Forms.TextBox
        Me.tb6c = New System.Windows.Forms.TextBox
        Me.tb6b = New System.Windows.Forms.TextBox
        Me.tb5c = New System.Windows.Forms.TextBox
        Me.tb5b = New System.Windows.Forms.TextBox
        Me.tb4c = New System.Windows.Forms.TextBox
        Me.tb4b = New System.Windows.Forms.TextBox
        Me.tb3c = New System.Windows.Forms.TextBox
        Me.tb3b = New System.Windows.Forms.TextBox
        Me.tb2c = New System.Windows.Forms.TextBox
        Me.tb2b = New System.Windows.Forms.TextBox
        Me.tb1c = New System.Windows.Forms.TextBox
        Me.tb1b = New System.Windows.Forms.TextBox
        Me.tb10a = New System.Windows.Forms.TextBox
        Me.tb9a = New System.Windows.Forms.TextBox
        Me.tb8a = New System.Windows.Forms.TextBox
        Me.tb7a = New System.Windows.Forms.TextBox
        Me.tb6a = New System.Windows.Forms.TextBox
        Me.tb5a = New System.Windows.Forms.TextBox
        Me.tb4a = New System.Windows.Forms.TextBox
        Me.tb3a = New System.Windows.Forms.TextBox
        Me.tb2a = New System.Windows.Forms.TextBox
        Me.tb1a = New System.Windows.Forms.TextBox
        Me.Panel3a = New System.Windows.Forms.Panel
        Me.pv3 = New System.Windows.Forms.Label
        Me.pv2 = New System.Windows.Forms.Label
        Me.pv1 = New System.Windows.Forms.Label
        Me.pv0 = New System.Windows.Forms.Label
        Me.pv = New System.Windows.Forms.Label
        Me.infinitief = New System.Windows.Forms.Label
        Me.lb20 = New System.Windows.Forms.Label
        Me.lb19 = New System.Windows.Forms.Label
        Me.lb18 = New System.Windows.Forms.Label
        Me.lb17 = New System.Windows.Forms.Label
        Me.lb16 = New System.Windows.Forms.Label
        Me.lb15 = New System.Windows.Forms.Label
        Me.lb14 = New System.Windows.Forms.Label
        Me.lb13 = New System.Windows.Forms.Label
        Me.lb11 = New System.Windows.Forms.Label
        Me.lb00 = New System.Windows.Forms.Label
        Me.lb12 = New System.Windows.Forms.Label
        Me.raad3 = New System.Windows.Forms.Label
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
        Me.raad4 = New System.Windows.Forms.Label
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.ProcessRapport = New System.Diagnostics.Process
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
        Me.pic = New System.Windows.Forms.PictureBox
        Me.voldoende = New System.Windows.Forms.Label
        Me.auteurspanel = New System.Windows.Forms.Panel
        Me.uitleg = New System.Windows.Forms.Panel
        Me.btgesloten = New System.Windows.Forms.Button
        Me.uit8 = New System.Windows.Forms.Label
        Me.uit7 = New System.Windows.Forms.Label
        Me.uit6 = New System.Windows.Forms.Label
        Me.uit4 = New System.Windows.Forms.Label
        Me.uit2 = New System.Windows.Forms.Label
        Me.uit3 = New System.Windows.Forms.Label
        Me.uit1 = New System.Windows.Forms.Label
        Me.uit5 = New System.Windows.Forms.Label
        Me.infopanel = New System.Windows.Forms.Panel
        Me.btSluiten = New System.Windows.Forms.Button
        Me.lbInfo1 = New System.Windows.Forms.Label
        Me.lbInfo3 = New System.Windows.Forms.Label
        Me.lbInfo2 = New System.Windows.Forms.Label
        Me.lbInfo4 = New System.Windows.Forms.Label
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.fout0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        CType(Me.picx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1a.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3a.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.mn1.Size = New System.Drawing.Size(869, 22)
        Me.mn1.Text = "1. Bij twintig zinnen telkens op meerdere deelwoorden klikken in zinnen zoals :  " & _
            " De blaffende hond is naar de vechtende jongens gelopen."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(869, 22)
        Me.mn2.Text = "2. Bij veertig deelwoorden eerst op de onvoltooide en daarna op de voltooide de" & _
            "elwoorden klikken."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(869, 22)
        Me.mn3.Text = "3. Bij veertig deelwoorden eerst op de voltooide en daarna op de onvoltooide de" & _
            "elwoorden klikken."
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(869, 22)
        Me.mn4.Text = "4. In twintig zinnen op meerdere plaatsen een deelwoord typen van een gegeven we" & _
            "rkwoord."
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(869, 22)
        Me.mnStop.Text = "    Stoppen"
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.tb8d)
        Me.Panel3.Controls.Add(Me.tb5d)
        Me.Panel3.Controls.Add(Me.tb10c)
        Me.Panel3.Controls.Add(Me.tb10b)
        Me.Panel3.Controls.Add(Me.tb9c)
        Me.Panel3.Controls.Add(Me.tb9b)
        Me.Panel3.Controls.Add(Me.tb8c)
        Me.Panel3.Controls.Add(Me.tb8b)
        Me.Panel3.Controls.Add(Me.tb7c)
        Me.Panel3.Controls.Add(Me.tb7b)
        Me.Panel3.Controls.Add(Me.tb6c)
        Me.Panel3.Controls.Add(Me.tb6b)
        Me.Panel3.Controls.Add(Me.tb5c)
        Me.Panel3.Controls.Add(Me.tb5b)
        Me.Panel3.Controls.Add(Me.tb4c)
        Me.Panel3.Controls.Add(Me.tb4b)
        Me.Panel3.Controls.Add(Me.tb3c)
        Me.Panel3.Controls.Add(Me.tb3b)
        Me.Panel3.Controls.Add(Me.tb2c)
        Me.Panel3.Controls.Add(Me.tb2b)
        Me.Panel3.Controls.Add(Me.tb1c)
        Me.Panel3.Controls.Add(Me.tb1b)
        Me.Panel3.Controls.Add(Me.tb10a)
        Me.Panel3.Controls.Add(Me.tb9a)
        Me.Panel3.Controls.Add(Me.tb8a)
        Me.Panel3.Controls.Add(Me.tb7a)
        Me.Panel3.Controls.Add(Me.tb6a)
        Me.Panel3.Controls.Add(Me.tb5a)
        Me.Panel3.Controls.Add(Me.tb4a)
        Me.Panel3.Controls.Add(Me.tb3a)
        Me.Panel3.Controls.Add(Me.tb2a)
        Me.Panel3.Controls.Add(Me.tb1a)
        Me.Panel3.Controls.Add(Me.Panel3a)
        Me.Panel3.Controls.Add(Me.lb20)
        Me.Panel3.Controls.Add(Me.lb19)
        Me.Panel3.Controls.Add(Me.lb18)
        Me.Panel3.Controls.Add(Me.lb17)
        Me.Panel3.Controls.Add(Me.lb16)
        Me.Panel3.Controls.Add(Me.lb15)
        Me.Panel3.Controls.Add(Me.lb14)
        Me.Panel3.Controls.Add(Me.lb13)
        Me.Panel3.Controls.Add(Me.lb11)
        Me.Panel3.Controls.Add(Me.lb00)
        Me.Panel3.Controls.Add(Me.lb12)
        Me.Panel3.Location = New System.Drawing.Point(10, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(978, 535)
        Me.Panel3.TabIndex = 4300
        Me.Panel3.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel4.Controls.Add(Me.btUitleg)
        Me.Panel4.Controls.Add(Me.btWissen)
        Me.Panel4.Controls.Add(Me.btVerbeter)
        Me.Panel4.Controls.Add(Me.fout0)
        Me.Panel4.Controls.Add(Me.goed1)
        Me.Panel4.Controls.Add(Me.goed2)
        Me.Panel4.Location = New System.Drawing.Point(836, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(139, 529)
        Me.Panel4.TabIndex = 4288
        '
        'btUitleg
        '
        Me.btUitleg.AutoSize = True
        Me.btUitleg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btUitleg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUitleg.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUitleg.ForeColor = System.Drawing.Color.Black
        Me.btUitleg.Location = New System.Drawing.Point(32, 8)
        Me.btUitleg.Name = "btUitleg"
        Me.btUitleg.Size = New System.Drawing.Size(78, 34)
        Me.btUitleg.TabIndex = 5134
        Me.btUitleg.Text = "Uitleg"
        Me.btUitleg.UseVisualStyleBackColor = False
        Me.btUitleg.Visible = False
        '
        'btWissen
        '
        Me.btWissen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btWissen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btWissen.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWissen.ForeColor = System.Drawing.Color.Blue
        Me.btWissen.Location = New System.Drawing.Point(16, 108)
        Me.btWissen.Name = "btWissen"
        Me.btWissen.Size = New System.Drawing.Size(112, 91)
        Me.btWissen.TabIndex = 5133
        Me.btWissen.Text = "&Gekleurd vak leeg maken"
        Me.btWissen.UseVisualStyleBackColor = False
        '
        'btVerbeter
        '
        Me.btVerbeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btVerbeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btVerbeter.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVerbeter.ForeColor = System.Drawing.Color.Blue
        Me.btVerbeter.Location = New System.Drawing.Point(14, 59)
        Me.btVerbeter.Name = "btVerbeter"
        Me.btVerbeter.Size = New System.Drawing.Size(112, 32)
        Me.btVerbeter.TabIndex = 5132
        Me.btVerbeter.Text = "&Verbeter"
        Me.btVerbeter.UseVisualStyleBackColor = False
        '
        'fout0
        '
        Me.fout0.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.fout0.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout0.Image = CType(resources.GetObject("fout0.Image"), System.Drawing.Image)
        Me.fout0.Location = New System.Drawing.Point(46, 356)
        Me.fout0.Name = "fout0"
        Me.fout0.Size = New System.Drawing.Size(44, 44)
        Me.fout0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout0.TabIndex = 4324
        Me.fout0.TabStop = False
        Me.fout0.Visible = False
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(44, 274)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(56, 56)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4322
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(44, 431)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(56, 56)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4321
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel1b)
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(834, 534)
        Me.Panel1.TabIndex = 4287
        '
        'Panel1b
        '
        Me.Panel1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1b.Controls.Add(Me.titel)
        Me.Panel1b.Controls.Add(Me.picx)
        Me.Panel1b.Controls.Add(Me.picy)
        Me.Panel1b.Location = New System.Drawing.Point(3, 3)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(831, 55)
        Me.Panel1b.TabIndex = 4285
        '
        'titel
        '
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(252, 8)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(330, 40)
        Me.titel.TabIndex = 4326
        Me.titel.Text = "Klik op alle deelwoorden."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picx
        '
        Me.picx.BackColor = System.Drawing.Color.Moccasin
        Me.picx.Image = CType(resources.GetObject("picx.Image"), System.Drawing.Image)
        Me.picx.Location = New System.Drawing.Point(313, 23)
        Me.picx.Name = "picx"
        Me.picx.Size = New System.Drawing.Size(16, 16)
        Me.picx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picx.TabIndex = 4325
        Me.picx.TabStop = False
        Me.picx.Visible = False
        '
        'picy
        '
        Me.picy.BackColor = System.Drawing.Color.Moccasin
        Me.picy.Image = CType(resources.GetObject("picy.Image"), System.Drawing.Image)
        Me.picy.Location = New System.Drawing.Point(313, 23)
        Me.picy.Name = "picy"
        Me.picy.Size = New System.Drawing.Size(16, 16)
        Me.picy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picy.TabIndex = 4324
        Me.picy.TabStop = False
        Me.picy.Visible = False
        '
        'Panel1a
        '
        Me.Panel1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1a.Controls.Add(Me.lb8d)
        Me.Panel1a.Controls.Add(Me.lb5d)
        Me.Panel1a.Controls.Add(Me.lb10c)
        Me.Panel1a.Controls.Add(Me.lb10b)
        Me.Panel1a.Controls.Add(Me.lb9c)
        Me.Panel1a.Controls.Add(Me.lb9b)
        Me.Panel1a.Controls.Add(Me.lb8c)
        Me.Panel1a.Controls.Add(Me.lb8b)
        Me.Panel1a.Controls.Add(Me.lb7c)
        Me.Panel1a.Controls.Add(Me.lb7b)
        Me.Panel1a.Controls.Add(Me.lb6c)
        Me.Panel1a.Controls.Add(Me.lb6b)
        Me.Panel1a.Controls.Add(Me.lb5c)
        Me.Panel1a.Controls.Add(Me.lb5b)
        Me.Panel1a.Controls.Add(Me.lb4c)
        Me.Panel1a.Controls.Add(Me.lb4b)
        Me.Panel1a.Controls.Add(Me.lb3c)
        Me.Panel1a.Controls.Add(Me.lb3b)
        Me.Panel1a.Controls.Add(Me.lb2c)
        Me.Panel1a.Controls.Add(Me.lb2b)
        Me.Panel1a.Controls.Add(Me.lb1b)
        Me.Panel1a.Controls.Add(Me.lb1c)
        Me.Panel1a.Controls.Add(Me.lb9a)
        Me.Panel1a.Controls.Add(Me.lb10a)
        Me.Panel1a.Controls.Add(Me.lb8a)
        Me.Panel1a.Controls.Add(Me.lb7a)
        Me.Panel1a.Controls.Add(Me.lb6a)
        Me.Panel1a.Controls.Add(Me.lb5a)
        Me.Panel1a.Controls.Add(Me.lb4a)
        Me.Panel1a.Controls.Add(Me.lb3a)
        Me.Panel1a.Controls.Add(Me.lb2a)
        Me.Panel1a.Controls.Add(Me.lb1a)
        Me.Panel1a.Controls.Add(Me.lb10)
        Me.Panel1a.Controls.Add(Me.lb9)
        Me.Panel1a.Controls.Add(Me.lb8)
        Me.Panel1a.Controls.Add(Me.lb7)
        Me.Panel1a.Controls.Add(Me.lb6)
        Me.Panel1a.Controls.Add(Me.lb5)
        Me.Panel1a.Controls.Add(Me.lb4)
        Me.Panel1a.Controls.Add(Me.lb3)
        Me.Panel1a.Controls.Add(Me.lb2)
        Me.Panel1a.Controls.Add(Me.lb1)
        Me.Panel1a.Location = New System.Drawing.Point(3, 59)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(831, 473)
        Me.Panel1a.TabIndex = 0
        '
        'lb8d
        '
        Me.lb8d.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8d.ForeColor = System.Drawing.Color.Blue
        Me.lb8d.Location = New System.Drawing.Point(673, -2)
        Me.lb8d.Name = "lb8d"
        Me.lb8d.Size = New System.Drawing.Size(16, 25)
        Me.lb8d.TabIndex = 3125
        Me.lb8d.Text = "0"
        Me.lb8d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8d.Visible = False
        '
        'lb5d
        '
        Me.lb5d.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5d.ForeColor = System.Drawing.Color.Blue
        Me.lb5d.Location = New System.Drawing.Point(420, -4)
        Me.lb5d.Name = "lb5d"
        Me.lb5d.Size = New System.Drawing.Size(16, 25)
        Me.lb5d.TabIndex = 3124
        Me.lb5d.Text = "0"
        Me.lb5d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5d.Visible = False
        '
        'lb10c
        '
        Me.lb10c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10c.ForeColor = System.Drawing.Color.Blue
        Me.lb10c.Location = New System.Drawing.Point(788, -2)
        Me.lb10c.Name = "lb10c"
        Me.lb10c.Size = New System.Drawing.Size(16, 25)
        Me.lb10c.TabIndex = 3123
        Me.lb10c.Text = "0"
        Me.lb10c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10c.Visible = False
        '
        'lb10b
        '
        Me.lb10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.ForeColor = System.Drawing.Color.Blue
        Me.lb10b.Location = New System.Drawing.Point(768, -2)
        Me.lb10b.Name = "lb10b"
        Me.lb10b.Size = New System.Drawing.Size(16, 25)
        Me.lb10b.TabIndex = 3122
        Me.lb10b.Text = "0"
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10b.Visible = False
        '
        'lb9c
        '
        Me.lb9c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9c.ForeColor = System.Drawing.Color.Blue
        Me.lb9c.Location = New System.Drawing.Point(720, -1)
        Me.lb9c.Name = "lb9c"
        Me.lb9c.Size = New System.Drawing.Size(16, 25)
        Me.lb9c.TabIndex = 3121
        Me.lb9c.Text = "0"
        Me.lb9c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9c.Visible = False
        '
        'lb9b
        '
        Me.lb9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.ForeColor = System.Drawing.Color.Blue
        Me.lb9b.Location = New System.Drawing.Point(622, -2)
        Me.lb9b.Name = "lb9b"
        Me.lb9b.Size = New System.Drawing.Size(16, 25)
        Me.lb9b.TabIndex = 3120
        Me.lb9b.Text = "0"
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9b.Visible = False
        '
        'lb8c
        '
        Me.lb8c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8c.ForeColor = System.Drawing.Color.Blue
        Me.lb8c.Location = New System.Drawing.Point(645, -2)
        Me.lb8c.Name = "lb8c"
        Me.lb8c.Size = New System.Drawing.Size(16, 25)
        Me.lb8c.TabIndex = 3119
        Me.lb8c.Text = "0"
        Me.lb8c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8c.Visible = False
        '
        'lb8b
        '
        Me.lb8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.ForeColor = System.Drawing.Color.Blue
        Me.lb8b.Location = New System.Drawing.Point(602, -2)
        Me.lb8b.Name = "lb8b"
        Me.lb8b.Size = New System.Drawing.Size(16, 25)
        Me.lb8b.TabIndex = 3118
        Me.lb8b.Text = "0"
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8b.Visible = False
        '
        'lb7c
        '
        Me.lb7c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7c.ForeColor = System.Drawing.Color.Blue
        Me.lb7c.Location = New System.Drawing.Point(468, -3)
        Me.lb7c.Name = "lb7c"
        Me.lb7c.Size = New System.Drawing.Size(16, 25)
        Me.lb7c.TabIndex = 3117
        Me.lb7c.Text = "0"
        Me.lb7c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7c.Visible = False
        '
        'lb7b
        '
        Me.lb7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.ForeColor = System.Drawing.Color.Blue
        Me.lb7b.Location = New System.Drawing.Point(557, -1)
        Me.lb7b.Name = "lb7b"
        Me.lb7b.Size = New System.Drawing.Size(16, 25)
        Me.lb7b.TabIndex = 3116
        Me.lb7b.Text = "0"
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7b.Visible = False
        '
        'lb6c
        '
        Me.lb6c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6c.ForeColor = System.Drawing.Color.Blue
        Me.lb6c.Location = New System.Drawing.Point(514, -3)
        Me.lb6c.Name = "lb6c"
        Me.lb6c.Size = New System.Drawing.Size(16, 25)
        Me.lb6c.TabIndex = 3115
        Me.lb6c.Text = "0"
        Me.lb6c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6c.Visible = False
        '
        'lb6b
        '
        Me.lb6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.ForeColor = System.Drawing.Color.Blue
        Me.lb6b.Location = New System.Drawing.Point(492, -3)
        Me.lb6b.Name = "lb6b"
        Me.lb6b.Size = New System.Drawing.Size(16, 25)
        Me.lb6b.TabIndex = 3114
        Me.lb6b.Text = "0"
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6b.Visible = False
        '
        'lb5c
        '
        Me.lb5c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5c.ForeColor = System.Drawing.Color.Blue
        Me.lb5c.Location = New System.Drawing.Point(402, -3)
        Me.lb5c.Name = "lb5c"
        Me.lb5c.Size = New System.Drawing.Size(16, 25)
        Me.lb5c.TabIndex = 3113
        Me.lb5c.Text = "0"
        Me.lb5c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5c.Visible = False
        '
        'lb5b
        '
        Me.lb5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.ForeColor = System.Drawing.Color.Blue
        Me.lb5b.Location = New System.Drawing.Point(381, -4)
        Me.lb5b.Name = "lb5b"
        Me.lb5b.Size = New System.Drawing.Size(16, 25)
        Me.lb5b.TabIndex = 3112
        Me.lb5b.Text = "0"
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5b.Visible = False
        '
        'lb4c
        '
        Me.lb4c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4c.ForeColor = System.Drawing.Color.Blue
        Me.lb4c.Location = New System.Drawing.Point(315, -3)
        Me.lb4c.Name = "lb4c"
        Me.lb4c.Size = New System.Drawing.Size(16, 25)
        Me.lb4c.TabIndex = 3111
        Me.lb4c.Text = "0"
        Me.lb4c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4c.Visible = False
        '
        'lb4b
        '
        Me.lb4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.ForeColor = System.Drawing.Color.Blue
        Me.lb4b.Location = New System.Drawing.Point(248, -5)
        Me.lb4b.Name = "lb4b"
        Me.lb4b.Size = New System.Drawing.Size(16, 25)
        Me.lb4b.TabIndex = 3110
        Me.lb4b.Text = "0"
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4b.Visible = False
        '
        'lb3c
        '
        Me.lb3c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3c.ForeColor = System.Drawing.Color.Blue
        Me.lb3c.Location = New System.Drawing.Point(186, -3)
        Me.lb3c.Name = "lb3c"
        Me.lb3c.Size = New System.Drawing.Size(16, 25)
        Me.lb3c.TabIndex = 3109
        Me.lb3c.Text = "0"
        Me.lb3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3c.Visible = False
        '
        'lb3b
        '
        Me.lb3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.ForeColor = System.Drawing.Color.Blue
        Me.lb3b.Location = New System.Drawing.Point(163, -4)
        Me.lb3b.Name = "lb3b"
        Me.lb3b.Size = New System.Drawing.Size(16, 25)
        Me.lb3b.TabIndex = 3108
        Me.lb3b.Text = "0"
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3b.Visible = False
        '
        'lb2c
        '
        Me.lb2c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2c.ForeColor = System.Drawing.Color.Blue
        Me.lb2c.Location = New System.Drawing.Point(144, -4)
        Me.lb2c.Name = "lb2c"
        Me.lb2c.Size = New System.Drawing.Size(16, 25)
        Me.lb2c.TabIndex = 3107
        Me.lb2c.Text = "0"
        Me.lb2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2c.Visible = False
        '
        'lb2b
        '
        Me.lb2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.ForeColor = System.Drawing.Color.Blue
        Me.lb2b.Location = New System.Drawing.Point(120, -4)
        Me.lb2b.Name = "lb2b"
        Me.lb2b.Size = New System.Drawing.Size(16, 25)
        Me.lb2b.TabIndex = 3106
        Me.lb2b.Text = "0"
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2b.Visible = False
        '
        'lb1b
        '
        Me.lb1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.ForeColor = System.Drawing.Color.Blue
        Me.lb1b.Location = New System.Drawing.Point(24, -1)
        Me.lb1b.Name = "lb1b"
        Me.lb1b.Size = New System.Drawing.Size(16, 25)
        Me.lb1b.TabIndex = 3105
        Me.lb1b.Text = "0"
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1c
        '
        Me.lb1c.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1c.ForeColor = System.Drawing.Color.Blue
        Me.lb1c.Location = New System.Drawing.Point(55, -2)
        Me.lb1c.Name = "lb1c"
        Me.lb1c.Size = New System.Drawing.Size(16, 25)
        Me.lb1c.TabIndex = 3104
        Me.lb1c.Text = "0"
        Me.lb1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(696, -1)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(16, 25)
        Me.lb9a.TabIndex = 3103
        Me.lb9a.Text = "0"
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a.Visible = False
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(744, -2)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(16, 25)
        Me.lb10a.TabIndex = 3102
        Me.lb10a.Text = "0"
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a.Visible = False
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(581, -2)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(16, 25)
        Me.lb8a.TabIndex = 3101
        Me.lb8a.Text = "0"
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a.Visible = False
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(536, -2)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(16, 25)
        Me.lb7a.TabIndex = 3100
        Me.lb7a.Text = "0"
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a.Visible = False
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(445, -4)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(16, 25)
        Me.lb6a.TabIndex = 3099
        Me.lb6a.Text = "0"
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a.Visible = False
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(356, -4)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(16, 25)
        Me.lb5a.TabIndex = 3098
        Me.lb5a.Text = "0"
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a.Visible = False
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(206, -3)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(16, 25)
        Me.lb4a.TabIndex = 3097
        Me.lb4a.Text = "0"
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a.Visible = False
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(76, -2)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(16, 25)
        Me.lb3a.TabIndex = 3096
        Me.lb3a.Text = "0"
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a.Visible = False
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(96, -3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(16, 25)
        Me.lb2a.TabIndex = 3095
        Me.lb2a.Text = "0"
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a.Visible = False
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(-1, -2)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(16, 25)
        Me.lb1a.TabIndex = 3094
        Me.lb1a.Text = "0"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Location = New System.Drawing.Point(0, 405)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(831, 45)
        Me.lb10.TabIndex = 2853
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Location = New System.Drawing.Point(0, 360)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(831, 45)
        Me.lb9.TabIndex = 2849
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Location = New System.Drawing.Point(0, 315)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(831, 45)
        Me.lb8.TabIndex = 2845
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Location = New System.Drawing.Point(0, 270)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(831, 45)
        Me.lb7.TabIndex = 2841
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Location = New System.Drawing.Point(0, 225)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(831, 45)
        Me.lb6.TabIndex = 2837
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Location = New System.Drawing.Point(0, 180)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(831, 45)
        Me.lb5.TabIndex = 2833
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Location = New System.Drawing.Point(0, 135)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(831, 45)
        Me.lb4.TabIndex = 2829
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Location = New System.Drawing.Point(0, 90)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(831, 45)
        Me.lb3.TabIndex = 2825
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Location = New System.Drawing.Point(0, 45)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(831, 45)
        Me.lb2.TabIndex = 2821
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Location = New System.Drawing.Point(0, 0)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(831, 45)
        Me.lb1.TabIndex = 2817
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.lb20x)
        Me.Panel2.Controls.Add(Me.lb16x)
        Me.Panel2.Controls.Add(Me.lb12x)
        Me.Panel2.Controls.Add(Me.lb8x)
        Me.Panel2.Controls.Add(Me.lb4x)
        Me.Panel2.Controls.Add(Me.lb19x)
        Me.Panel2.Controls.Add(Me.lb15x)
        Me.Panel2.Controls.Add(Me.lb11x)
        Me.Panel2.Controls.Add(Me.lb7x)
        Me.Panel2.Controls.Add(Me.lb3x)
        Me.Panel2.Controls.Add(Me.lb18x)
        Me.Panel2.Controls.Add(Me.lb14x)
        Me.Panel2.Controls.Add(Me.lb10x)
        Me.Panel2.Controls.Add(Me.lb6x)
        Me.Panel2.Controls.Add(Me.lb2x)
        Me.Panel2.Controls.Add(Me.lb17x)
        Me.Panel2.Controls.Add(Me.lb13x)
        Me.Panel2.Controls.Add(Me.lb9x)
        Me.Panel2.Controls.Add(Me.lb5x)
        Me.Panel2.Controls.Add(Me.lb1x)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(834, 534)
        Me.Panel2.TabIndex = 4286
        '
        'lb20x
        '
        Me.lb20x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20x.ForeColor = System.Drawing.Color.Blue
        Me.lb20x.Location = New System.Drawing.Point(627, 427)
        Me.lb20x.Name = "lb20x"
        Me.lb20x.Size = New System.Drawing.Size(207, 105)
        Me.lb20x.TabIndex = 3221
        Me.lb20x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16x
        '
        Me.lb16x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16x.ForeColor = System.Drawing.Color.Blue
        Me.lb16x.Location = New System.Drawing.Point(627, 321)
        Me.lb16x.Name = "lb16x"
        Me.lb16x.Size = New System.Drawing.Size(207, 105)
        Me.lb16x.TabIndex = 3220
        Me.lb16x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12x
        '
        Me.lb12x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12x.ForeColor = System.Drawing.Color.Blue
        Me.lb12x.Location = New System.Drawing.Point(627, 215)
        Me.lb12x.Name = "lb12x"
        Me.lb12x.Size = New System.Drawing.Size(207, 105)
        Me.lb12x.TabIndex = 3219
        Me.lb12x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8x
        '
        Me.lb8x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8x.ForeColor = System.Drawing.Color.Blue
        Me.lb8x.Location = New System.Drawing.Point(627, 109)
        Me.lb8x.Name = "lb8x"
        Me.lb8x.Size = New System.Drawing.Size(207, 105)
        Me.lb8x.TabIndex = 3218
        Me.lb8x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4x
        '
        Me.lb4x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4x.ForeColor = System.Drawing.Color.Blue
        Me.lb4x.Location = New System.Drawing.Point(627, 3)
        Me.lb4x.Name = "lb4x"
        Me.lb4x.Size = New System.Drawing.Size(207, 105)
        Me.lb4x.TabIndex = 3217
        Me.lb4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19x
        '
        Me.lb19x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19x.ForeColor = System.Drawing.Color.Blue
        Me.lb19x.Location = New System.Drawing.Point(419, 427)
        Me.lb19x.Name = "lb19x"
        Me.lb19x.Size = New System.Drawing.Size(207, 105)
        Me.lb19x.TabIndex = 3216
        Me.lb19x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15x
        '
        Me.lb15x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15x.ForeColor = System.Drawing.Color.Blue
        Me.lb15x.Location = New System.Drawing.Point(419, 321)
        Me.lb15x.Name = "lb15x"
        Me.lb15x.Size = New System.Drawing.Size(207, 105)
        Me.lb15x.TabIndex = 3215
        Me.lb15x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11x
        '
        Me.lb11x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11x.ForeColor = System.Drawing.Color.Blue
        Me.lb11x.Location = New System.Drawing.Point(419, 215)
        Me.lb11x.Name = "lb11x"
        Me.lb11x.Size = New System.Drawing.Size(207, 105)
        Me.lb11x.TabIndex = 3214
        Me.lb11x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7x
        '
        Me.lb7x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7x.ForeColor = System.Drawing.Color.Blue
        Me.lb7x.Location = New System.Drawing.Point(419, 109)
        Me.lb7x.Name = "lb7x"
        Me.lb7x.Size = New System.Drawing.Size(207, 105)
        Me.lb7x.TabIndex = 3213
        Me.lb7x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3x
        '
        Me.lb3x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3x.ForeColor = System.Drawing.Color.Blue
        Me.lb3x.Location = New System.Drawing.Point(419, 3)
        Me.lb3x.Name = "lb3x"
        Me.lb3x.Size = New System.Drawing.Size(207, 105)
        Me.lb3x.TabIndex = 3212
        Me.lb3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18x
        '
        Me.lb18x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18x.ForeColor = System.Drawing.Color.Blue
        Me.lb18x.Location = New System.Drawing.Point(211, 427)
        Me.lb18x.Name = "lb18x"
        Me.lb18x.Size = New System.Drawing.Size(207, 105)
        Me.lb18x.TabIndex = 3211
        Me.lb18x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14x
        '
        Me.lb14x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14x.ForeColor = System.Drawing.Color.Blue
        Me.lb14x.Location = New System.Drawing.Point(211, 321)
        Me.lb14x.Name = "lb14x"
        Me.lb14x.Size = New System.Drawing.Size(207, 105)
        Me.lb14x.TabIndex = 3210
        Me.lb14x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10x
        '
        Me.lb10x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10x.ForeColor = System.Drawing.Color.Blue
        Me.lb10x.Location = New System.Drawing.Point(211, 215)
        Me.lb10x.Name = "lb10x"
        Me.lb10x.Size = New System.Drawing.Size(207, 105)
        Me.lb10x.TabIndex = 3209
        Me.lb10x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6x
        '
        Me.lb6x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6x.ForeColor = System.Drawing.Color.Blue
        Me.lb6x.Location = New System.Drawing.Point(211, 109)
        Me.lb6x.Name = "lb6x"
        Me.lb6x.Size = New System.Drawing.Size(207, 105)
        Me.lb6x.TabIndex = 3208
        Me.lb6x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2x
        '
        Me.lb2x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2x.ForeColor = System.Drawing.Color.Blue
        Me.lb2x.Location = New System.Drawing.Point(211, 3)
        Me.lb2x.Name = "lb2x"
        Me.lb2x.Size = New System.Drawing.Size(207, 105)
        Me.lb2x.TabIndex = 3207
        Me.lb2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17x
        '
        Me.lb17x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17x.ForeColor = System.Drawing.Color.Blue
        Me.lb17x.Location = New System.Drawing.Point(3, 427)
        Me.lb17x.Name = "lb17x"
        Me.lb17x.Size = New System.Drawing.Size(207, 105)
        Me.lb17x.TabIndex = 3206
        Me.lb17x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13x
        '
        Me.lb13x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13x.ForeColor = System.Drawing.Color.Blue
        Me.lb13x.Location = New System.Drawing.Point(3, 321)
        Me.lb13x.Name = "lb13x"
        Me.lb13x.Size = New System.Drawing.Size(207, 105)
        Me.lb13x.TabIndex = 3205
        Me.lb13x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9x
        '
        Me.lb9x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9x.ForeColor = System.Drawing.Color.Blue
        Me.lb9x.Location = New System.Drawing.Point(3, 215)
        Me.lb9x.Name = "lb9x"
        Me.lb9x.Size = New System.Drawing.Size(207, 105)
        Me.lb9x.TabIndex = 3204
        Me.lb9x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5x
        '
        Me.lb5x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5x.ForeColor = System.Drawing.Color.Blue
        Me.lb5x.Location = New System.Drawing.Point(3, 109)
        Me.lb5x.Name = "lb5x"
        Me.lb5x.Size = New System.Drawing.Size(207, 105)
        Me.lb5x.TabIndex = 3203
        Me.lb5x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1x
        '
        Me.lb1x.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1x.ForeColor = System.Drawing.Color.Blue
        Me.lb1x.Location = New System.Drawing.Point(3, 3)
        Me.lb1x.Name = "lb1x"
        Me.lb1x.Size = New System.Drawing.Size(207, 105)
        Me.lb1x.TabIndex = 3202
        Me.lb1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb8d
        '
        Me.tb8d.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8d.ForeColor = System.Drawing.Color.Red
        Me.tb8d.Location = New System.Drawing.Point(573, 50)
        Me.tb8d.Name = "tb8d"
        Me.tb8d.Size = New System.Drawing.Size(20, 25)
        Me.tb8d.TabIndex = 3205
        Me.tb8d.Text = "8d"
        Me.tb8d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8d.Visible = False
        '
        'tb5d
        '
        Me.tb5d.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5d.ForeColor = System.Drawing.Color.Red
        Me.tb5d.Location = New System.Drawing.Point(347, 48)
        Me.tb5d.Name = "tb5d"
        Me.tb5d.Size = New System.Drawing.Size(20, 25)
        Me.tb5d.TabIndex = 3204
        Me.tb5d.Text = "5d"
        Me.tb5d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5d.Visible = False
        '
        'tb10c
        '
        Me.tb10c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10c.ForeColor = System.Drawing.Color.Red
        Me.tb10c.Location = New System.Drawing.Point(736, 49)
        Me.tb10c.Name = "tb10c"
        Me.tb10c.Size = New System.Drawing.Size(41, 25)
        Me.tb10c.TabIndex = 3203
        Me.tb10c.Text = "10c"
        Me.tb10c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb10c.Visible = False
        '
        'tb10b
        '
        Me.tb10b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10b.ForeColor = System.Drawing.Color.Red
        Me.tb10b.Location = New System.Drawing.Point(710, 50)
        Me.tb10b.Name = "tb10b"
        Me.tb10b.Size = New System.Drawing.Size(20, 25)
        Me.tb10b.TabIndex = 3202
        Me.tb10b.Text = "10b"
        Me.tb10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb10b.Visible = False
        '
        'tb9c
        '
        Me.tb9c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9c.ForeColor = System.Drawing.Color.Red
        Me.tb9c.Location = New System.Drawing.Point(642, 47)
        Me.tb9c.Name = "tb9c"
        Me.tb9c.Size = New System.Drawing.Size(20, 25)
        Me.tb9c.TabIndex = 3201
        Me.tb9c.Text = "9c"
        Me.tb9c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9c.Visible = False
        '
        'tb9b
        '
        Me.tb9b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9b.ForeColor = System.Drawing.Color.Red
        Me.tb9b.Location = New System.Drawing.Point(622, 49)
        Me.tb9b.Name = "tb9b"
        Me.tb9b.Size = New System.Drawing.Size(20, 25)
        Me.tb9b.TabIndex = 3200
        Me.tb9b.Text = "9b"
        Me.tb9b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9b.Visible = False
        '
        'tb8c
        '
        Me.tb8c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8c.ForeColor = System.Drawing.Color.Red
        Me.tb8c.Location = New System.Drawing.Point(556, 51)
        Me.tb8c.Name = "tb8c"
        Me.tb8c.Size = New System.Drawing.Size(20, 25)
        Me.tb8c.TabIndex = 3199
        Me.tb8c.Text = "8c"
        Me.tb8c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8c.Visible = False
        '
        'tb8b
        '
        Me.tb8b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8b.ForeColor = System.Drawing.Color.Red
        Me.tb8b.Location = New System.Drawing.Point(536, 49)
        Me.tb8b.Name = "tb8b"
        Me.tb8b.Size = New System.Drawing.Size(20, 25)
        Me.tb8b.TabIndex = 3198
        Me.tb8b.Text = "8b"
        Me.tb8b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8b.Visible = False
        '
        'tb7c
        '
        Me.tb7c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7c.ForeColor = System.Drawing.Color.Red
        Me.tb7c.Location = New System.Drawing.Point(486, 51)
        Me.tb7c.Name = "tb7c"
        Me.tb7c.Size = New System.Drawing.Size(20, 25)
        Me.tb7c.TabIndex = 3197
        Me.tb7c.Text = "7c"
        Me.tb7c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7c.Visible = False
        '
        'tb7b
        '
        Me.tb7b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7b.ForeColor = System.Drawing.Color.Red
        Me.tb7b.Location = New System.Drawing.Point(464, 50)
        Me.tb7b.Name = "tb7b"
        Me.tb7b.Size = New System.Drawing.Size(20, 25)
        Me.tb7b.TabIndex = 3196
        Me.tb7b.Text = "7b"
        Me.tb7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7b.Visible = False
        '
        'tb6c
        '
        Me.tb6c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6c.ForeColor = System.Drawing.Color.Red
        Me.tb6c.Location = New System.Drawing.Point(418, 50)
        Me.tb6c.Name = "tb6c"
        Me.tb6c.Size = New System.Drawing.Size(20, 25)
        Me.tb6c.TabIndex = 3195
        Me.tb6c.Text = "6c"
        Me.tb6c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6c.Visible = False
        '
        'tb6b
        '
        Me.tb6b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6b.ForeColor = System.Drawing.Color.Red
        Me.tb6b.Location = New System.Drawing.Point(400, 52)
        Me.tb6b.Name = "tb6b"
        Me.tb6b.Size = New System.Drawing.Size(20, 25)
        Me.tb6b.TabIndex = 3194
        Me.tb6b.Text = "6b"
        Me.tb6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6b.Visible = False
        '
        'tb5c
        '
        Me.tb5c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5c.ForeColor = System.Drawing.Color.Red
        Me.tb5c.Location = New System.Drawing.Point(327, 50)
        Me.tb5c.Name = "tb5c"
        Me.tb5c.Size = New System.Drawing.Size(20, 25)
        Me.tb5c.TabIndex = 3193
        Me.tb5c.Text = "5c"
        Me.tb5c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5c.Visible = False
        '
        'tb5b
        '
        Me.tb5b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5b.ForeColor = System.Drawing.Color.Red
        Me.tb5b.Location = New System.Drawing.Point(309, 53)
        Me.tb5b.Name = "tb5b"
        Me.tb5b.Size = New System.Drawing.Size(20, 25)
        Me.tb5b.TabIndex = 3192
        Me.tb5b.Text = "5b"
        Me.tb5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5b.Visible = False
        '
        'tb4c
        '
        Me.tb4c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4c.ForeColor = System.Drawing.Color.Red
        Me.tb4c.Location = New System.Drawing.Point(262, 49)
        Me.tb4c.Name = "tb4c"
        Me.tb4c.Size = New System.Drawing.Size(20, 25)
        Me.tb4c.TabIndex = 3191
        Me.tb4c.Text = "4c"
        Me.tb4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4c.Visible = False
        '
        'tb4b
        '
        Me.tb4b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4b.ForeColor = System.Drawing.Color.Red
        Me.tb4b.Location = New System.Drawing.Point(244, 52)
        Me.tb4b.Name = "tb4b"
        Me.tb4b.Size = New System.Drawing.Size(20, 25)
        Me.tb4b.TabIndex = 3190
        Me.tb4b.Text = "4b"
        Me.tb4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4b.Visible = False
        '
        'tb3c
        '
        Me.tb3c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3c.ForeColor = System.Drawing.Color.Red
        Me.tb3c.Location = New System.Drawing.Point(197, 53)
        Me.tb3c.Name = "tb3c"
        Me.tb3c.Size = New System.Drawing.Size(20, 25)
        Me.tb3c.TabIndex = 3189
        Me.tb3c.Text = "3c"
        Me.tb3c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3c.Visible = False
        '
        'tb3b
        '
        Me.tb3b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3b.ForeColor = System.Drawing.Color.Red
        Me.tb3b.Location = New System.Drawing.Point(178, 52)
        Me.tb3b.Name = "tb3b"
        Me.tb3b.Size = New System.Drawing.Size(20, 25)
        Me.tb3b.TabIndex = 3188
        Me.tb3b.Text = "3b"
        Me.tb3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3b.Visible = False
        '
        'tb2c
        '
        Me.tb2c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2c.ForeColor = System.Drawing.Color.Red
        Me.tb2c.Location = New System.Drawing.Point(126, 53)
        Me.tb2c.Name = "tb2c"
        Me.tb2c.Size = New System.Drawing.Size(20, 25)
        Me.tb2c.TabIndex = 3187
        Me.tb2c.Text = "2c"
        Me.tb2c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2c.Visible = False
        '
        'tb2b
        '
        Me.tb2b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2b.ForeColor = System.Drawing.Color.Red
        Me.tb2b.Location = New System.Drawing.Point(109, 53)
        Me.tb2b.Name = "tb2b"
        Me.tb2b.Size = New System.Drawing.Size(20, 25)
        Me.tb2b.TabIndex = 3186
        Me.tb2b.Text = "2b"
        Me.tb2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2b.Visible = False
        '
        'tb1c
        '
        Me.tb1c.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1c.ForeColor = System.Drawing.Color.Red
        Me.tb1c.Location = New System.Drawing.Point(48, 53)
        Me.tb1c.Name = "tb1c"
        Me.tb1c.Size = New System.Drawing.Size(20, 25)
        Me.tb1c.TabIndex = 3185
        Me.tb1c.Text = "1c"
        Me.tb1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb1b
        '
        Me.tb1b.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1b.ForeColor = System.Drawing.Color.Red
        Me.tb1b.Location = New System.Drawing.Point(29, 53)
        Me.tb1b.Name = "tb1b"
        Me.tb1b.Size = New System.Drawing.Size(20, 25)
        Me.tb1b.TabIndex = 3184
        Me.tb1b.Text = "1b"
        Me.tb1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb10a
        '
        Me.tb10a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb10a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb10a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10a.ForeColor = System.Drawing.Color.Red
        Me.tb10a.Location = New System.Drawing.Point(684, 49)
        Me.tb10a.Name = "tb10a"
        Me.tb10a.Size = New System.Drawing.Size(20, 25)
        Me.tb10a.TabIndex = 3183
        Me.tb10a.Text = "10a"
        Me.tb10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb10a.Visible = False
        '
        'tb9a
        '
        Me.tb9a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb9a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb9a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9a.ForeColor = System.Drawing.Color.Red
        Me.tb9a.Location = New System.Drawing.Point(603, 47)
        Me.tb9a.Name = "tb9a"
        Me.tb9a.Size = New System.Drawing.Size(20, 25)
        Me.tb9a.TabIndex = 3182
        Me.tb9a.Text = "9a"
        Me.tb9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb9a.Visible = False
        '
        'tb8a
        '
        Me.tb8a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb8a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb8a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8a.ForeColor = System.Drawing.Color.Red
        Me.tb8a.Location = New System.Drawing.Point(517, 49)
        Me.tb8a.Name = "tb8a"
        Me.tb8a.Size = New System.Drawing.Size(20, 25)
        Me.tb8a.TabIndex = 3181
        Me.tb8a.Text = "8a"
        Me.tb8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb8a.Visible = False
        '
        'tb7a
        '
        Me.tb7a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb7a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb7a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7a.ForeColor = System.Drawing.Color.Red
        Me.tb7a.Location = New System.Drawing.Point(447, 49)
        Me.tb7a.Name = "tb7a"
        Me.tb7a.Size = New System.Drawing.Size(20, 25)
        Me.tb7a.TabIndex = 3180
        Me.tb7a.Text = "7a"
        Me.tb7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb7a.Visible = False
        '
        'tb6a
        '
        Me.tb6a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb6a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb6a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6a.ForeColor = System.Drawing.Color.Red
        Me.tb6a.Location = New System.Drawing.Point(382, 50)
        Me.tb6a.Name = "tb6a"
        Me.tb6a.Size = New System.Drawing.Size(20, 25)
        Me.tb6a.TabIndex = 3179
        Me.tb6a.Text = "6a"
        Me.tb6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb6a.Visible = False
        '
        'tb5a
        '
        Me.tb5a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb5a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5a.ForeColor = System.Drawing.Color.Red
        Me.tb5a.Location = New System.Drawing.Point(291, 51)
        Me.tb5a.Name = "tb5a"
        Me.tb5a.Size = New System.Drawing.Size(20, 25)
        Me.tb5a.TabIndex = 3178
        Me.tb5a.Text = "5a"
        Me.tb5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb5a.Visible = False
        '
        'tb4a
        '
        Me.tb4a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb4a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4a.ForeColor = System.Drawing.Color.Red
        Me.tb4a.Location = New System.Drawing.Point(229, 52)
        Me.tb4a.Name = "tb4a"
        Me.tb4a.Size = New System.Drawing.Size(20, 25)
        Me.tb4a.TabIndex = 3177
        Me.tb4a.Text = "4a"
        Me.tb4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb4a.Visible = False
        '
        'tb3a
        '
        Me.tb3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb3a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3a.ForeColor = System.Drawing.Color.Red
        Me.tb3a.Location = New System.Drawing.Point(159, 51)
        Me.tb3a.Name = "tb3a"
        Me.tb3a.Size = New System.Drawing.Size(20, 25)
        Me.tb3a.TabIndex = 3176
        Me.tb3a.Text = "3a"
        Me.tb3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb3a.Visible = False
        '
        'tb2a
        '
        Me.tb2a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb2a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2a.ForeColor = System.Drawing.Color.Red
        Me.tb2a.Location = New System.Drawing.Point(87, 51)
        Me.tb2a.Name = "tb2a"
        Me.tb2a.Size = New System.Drawing.Size(20, 25)
        Me.tb2a.TabIndex = 3175
        Me.tb2a.Text = "2a"
        Me.tb2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb2a.Visible = False
        '
        'tb1a
        '
        Me.tb1a.BackColor = System.Drawing.Color.LemonChiffon
        Me.tb1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tb1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1a.ForeColor = System.Drawing.Color.Red
        Me.tb1a.Location = New System.Drawing.Point(9, 51)
        Me.tb1a.Name = "tb1a"
        Me.tb1a.Size = New System.Drawing.Size(20, 25)
        Me.tb1a.TabIndex = 3174
        Me.tb1a.Text = "1a"
        Me.tb1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3a
        '
        Me.Panel3a.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel3a.Controls.Add(Me.pv3)
        Me.Panel3a.Controls.Add(Me.pv2)
        Me.Panel3a.Controls.Add(Me.pv1)
        Me.Panel3a.Controls.Add(Me.pv0)
        Me.Panel3a.Controls.Add(Me.pv)
        Me.Panel3a.Controls.Add(Me.infinitief)
        Me.Panel3a.Location = New System.Drawing.Point(3, 3)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(831, 50)
        Me.Panel3a.TabIndex = 2832
        '
        'pv3
        '
        Me.pv3.BackColor = System.Drawing.Color.Black
        Me.pv3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pv3.Location = New System.Drawing.Point(198, 5)
        Me.pv3.Name = "pv3"
        Me.pv3.Size = New System.Drawing.Size(45, 40)
        Me.pv3.TabIndex = 3194
        Me.pv3.Text = "e"
        Me.pv3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pv2
        '
        Me.pv2.BackColor = System.Drawing.Color.Black
        Me.pv2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv2.ForeColor = System.Drawing.Color.White
        Me.pv2.Location = New System.Drawing.Point(121, 5)
        Me.pv2.Name = "pv2"
        Me.pv2.Size = New System.Drawing.Size(225, 40)
        Me.pv2.TabIndex = 3193
        Me.pv2.Text = "brand"
        Me.pv2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pv1
        '
        Me.pv1.BackColor = System.Drawing.Color.Black
        Me.pv1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv1.ForeColor = System.Drawing.Color.Yellow
        Me.pv1.Location = New System.Drawing.Point(85, 5)
        Me.pv1.Name = "pv1"
        Me.pv1.Size = New System.Drawing.Size(45, 40)
        Me.pv1.TabIndex = 3192
        Me.pv1.Text = "ge"
        Me.pv1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pv0
        '
        Me.pv0.BackColor = System.Drawing.Color.Black
        Me.pv0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv0.ForeColor = System.Drawing.Color.White
        Me.pv0.Location = New System.Drawing.Point(6, 5)
        Me.pv0.Name = "pv0"
        Me.pv0.Size = New System.Drawing.Size(88, 40)
        Me.pv0.TabIndex = 3191
        Me.pv0.Text = "uit"
        Me.pv0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pv
        '
        Me.pv.BackColor = System.Drawing.Color.Black
        Me.pv.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv.ForeColor = System.Drawing.Color.White
        Me.pv.Location = New System.Drawing.Point(5, 5)
        Me.pv.Name = "pv"
        Me.pv.Size = New System.Drawing.Size(418, 40)
        Me.pv.TabIndex = 3190
        Me.pv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'infinitief
        '
        Me.infinitief.BackColor = System.Drawing.Color.Navy
        Me.infinitief.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infinitief.ForeColor = System.Drawing.Color.White
        Me.infinitief.Location = New System.Drawing.Point(426, 5)
        Me.infinitief.Name = "infinitief"
        Me.infinitief.Size = New System.Drawing.Size(400, 40)
        Me.infinitief.TabIndex = 3186
        Me.infinitief.Text = "ontvreemden"
        Me.infinitief.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.ForeColor = System.Drawing.Color.Blue
        Me.lb20.Location = New System.Drawing.Point(3, 485)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(831, 47)
        Me.lb20.TabIndex = 2820
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.ForeColor = System.Drawing.Color.Blue
        Me.lb19.Location = New System.Drawing.Point(3, 440)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(831, 45)
        Me.lb19.TabIndex = 2819
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.ForeColor = System.Drawing.Color.Blue
        Me.lb18.Location = New System.Drawing.Point(3, 395)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(831, 45)
        Me.lb18.TabIndex = 2818
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.ForeColor = System.Drawing.Color.Blue
        Me.lb17.Location = New System.Drawing.Point(3, 350)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(831, 45)
        Me.lb17.TabIndex = 2817
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Blue
        Me.lb16.Location = New System.Drawing.Point(3, 305)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(831, 45)
        Me.lb16.TabIndex = 2816
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Blue
        Me.lb15.Location = New System.Drawing.Point(3, 260)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(831, 45)
        Me.lb15.TabIndex = 2815
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Blue
        Me.lb14.Location = New System.Drawing.Point(3, 215)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(831, 45)
        Me.lb14.TabIndex = 2814
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Blue
        Me.lb13.Location = New System.Drawing.Point(3, 170)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(831, 45)
        Me.lb13.TabIndex = 2813
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Blue
        Me.lb11.Location = New System.Drawing.Point(3, 80)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(831, 45)
        Me.lb11.TabIndex = 2812
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb00
        '
        Me.lb00.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb00.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb00.ForeColor = System.Drawing.Color.Blue
        Me.lb00.Location = New System.Drawing.Point(3, 54)
        Me.lb00.Name = "lb00"
        Me.lb00.Size = New System.Drawing.Size(831, 26)
        Me.lb00.TabIndex = 2811
        Me.lb00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Blue
        Me.lb12.Location = New System.Drawing.Point(3, 125)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(831, 45)
        Me.lb12.TabIndex = 2810
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.raad0.BackColor = System.Drawing.Color.PaleGoldenrod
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
        Me.goedx.Location = New System.Drawing.Point(903, 647)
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
        Me.foutx.Location = New System.Drawing.Point(933, 647)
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
        Me.webstek.Text = "Piet Voorbeeld"
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4321
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
        '
        'uit
        '
        Me.uit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Location = New System.Drawing.Point(502, 3)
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
        Me.aan.Location = New System.Drawing.Point(502, 3)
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
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Name = "btUit"
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.TabIndex = 4352
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Name = "btAan"
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.TabIndex = 4351
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        '
        'Timer80
        '
        Me.Timer80.Interval = 80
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
        Me.lbEv1.Location = New System.Drawing.Point(585, 3)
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
        Me.webpanel.Location = New System.Drawing.Point(-949, 548)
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
        Me.tbCyrono.Text = "http://www.voorbeeld.example/"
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
        Me.naampanel.Location = New System.Drawing.Point(-890, 573)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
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
        Me.auteurspanel.Controls.Add(Me.uitleg)
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Cursor = System.Windows.Forms.Cursors.No
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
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
        Me.uitleg.Location = New System.Drawing.Point(110, 75)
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
        Me.btgesloten.Location = New System.Drawing.Point(345, 492)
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
        Me.uit8.Location = New System.Drawing.Point(2, 474)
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
        Me.uit7.Location = New System.Drawing.Point(2, 414)
        Me.uit7.Name = "uit7"
        Me.uit7.Size = New System.Drawing.Size(771, 60)
        Me.uit7.TabIndex = 5004
        Me.uit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit6
        '
        Me.uit6.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit6.ForeColor = System.Drawing.Color.Red
        Me.uit6.Location = New System.Drawing.Point(2, 335)
        Me.uit6.Name = "uit6"
        Me.uit6.Size = New System.Drawing.Size(771, 79)
        Me.uit6.TabIndex = 5002
        Me.uit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit4
        '
        Me.uit4.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit4.ForeColor = System.Drawing.Color.Red
        Me.uit4.Location = New System.Drawing.Point(2, 215)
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
        Me.uit2.Location = New System.Drawing.Point(2, 77)
        Me.uit2.Name = "uit2"
        Me.uit2.Size = New System.Drawing.Size(771, 60)
        Me.uit2.TabIndex = 5000
        Me.uit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit3
        '
        Me.uit3.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit3.ForeColor = System.Drawing.Color.Blue
        Me.uit3.Location = New System.Drawing.Point(2, 137)
        Me.uit3.Name = "uit3"
        Me.uit3.Size = New System.Drawing.Size(771, 78)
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
        Me.uit1.Size = New System.Drawing.Size(771, 75)
        Me.uit1.TabIndex = 4998
        Me.uit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uit5
        '
        Me.uit5.BackColor = System.Drawing.Color.LemonChiffon
        Me.uit5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit5.ForeColor = System.Drawing.Color.Blue
        Me.uit5.Location = New System.Drawing.Point(2, 295)
        Me.uit5.Name = "uit5"
        Me.uit5.Size = New System.Drawing.Size(771, 40)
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
        Me.btSluiten.Location = New System.Drawing.Point(257, 446)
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
        Me.lbInfo1.Text = "Deze  taalsoftware  werd   door  Piet  Voorbeeld ontworpen  met  V i s u a l   B a s i" & _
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
        Me.lbInfo3.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.voorbeeld@mail.example"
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
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4322
        '
        'deelwoord8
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
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.raad4)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Location = New System.Drawing.Point(0, 25)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "deelwoord8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Voltooide  en onvoltooide deelwoorden, ook als bijvoeglijk naamwoord "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.fout0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1b.ResumeLayout(False)
        CType(Me.picx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1a.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3a.ResumeLayout(False)
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
