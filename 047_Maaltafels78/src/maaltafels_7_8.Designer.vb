<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class maaltafels_7_8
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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents raad1x As System.Windows.Forms.Label
    Friend WithEvents raad2x As System.Windows.Forms.Label
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents weet As System.Windows.Forms.Label
    Friend WithEvents is1 As System.Windows.Forms.Label
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a4 As System.Windows.Forms.Panel
    Friend WithEvents fac1 As System.Windows.Forms.Label
    Friend WithEvents keer1 As System.Windows.Forms.Label
    Friend WithEvents fac2 As System.Windows.Forms.Label
    Friend WithEvents keer2 As System.Windows.Forms.Label
    Friend WithEvents keer3 As System.Windows.Forms.Label
    Friend WithEvents fac7 As System.Windows.Forms.Label
    Friend WithEvents keer4 As System.Windows.Forms.Label
    Friend WithEvents fac8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents vb As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb1b As System.Windows.Forms.Label
    Friend WithEvents lb2b As System.Windows.Forms.Label
    Friend WithEvents lb3b As System.Windows.Forms.Label
    Friend WithEvents lb4b As System.Windows.Forms.Label
    Friend WithEvents lb5b As System.Windows.Forms.Label
    Friend WithEvents lb6b As System.Windows.Forms.Label
    Friend WithEvents lb7b As System.Windows.Forms.Label
    Friend WithEvents lb8b As System.Windows.Forms.Label
    Friend WithEvents lb9b As System.Windows.Forms.Label
    Friend WithEvents lb10b As System.Windows.Forms.Label
    Friend WithEvents lb11b As System.Windows.Forms.Label
    Friend WithEvents lb12b As System.Windows.Forms.Label
    Friend WithEvents lb13b As System.Windows.Forms.Label
    Friend WithEvents lb14b As System.Windows.Forms.Label
    Friend WithEvents lb15b As System.Windows.Forms.Label
    Friend WithEvents lb16b As System.Windows.Forms.Label
    Friend WithEvents lb17b As System.Windows.Forms.Label
    Friend WithEvents lb18b As System.Windows.Forms.Label
    Friend WithEvents lb19b As System.Windows.Forms.Label
    Friend WithEvents lb20b As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents klik10 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents tb0 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(maaltafels_7_8))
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
        Me.mn10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem()
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer80 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3000 = New System.Windows.Forms.Timer(Me.components)
        Me.btAan = New System.Windows.Forms.Button()
        Me.btUit = New System.Windows.Forms.Button()
        Me.aan = New System.Windows.Forms.PictureBox()
        Me.uit = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel01 = New System.Windows.Forms.Panel()
        Me.titel = New System.Windows.Forms.Label()
        Me.hulp = New System.Windows.Forms.Label()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.raad1x = New System.Windows.Forms.Label()
        Me.raad2x = New System.Windows.Forms.Label()
        Me.oef = New System.Windows.Forms.Label()
        Me.weet = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.Panel2a1 = New System.Windows.Forms.Panel()
        Me.Panel2a4 = New System.Windows.Forms.Panel()
        Me.fac1 = New System.Windows.Forms.Label()
        Me.keer1 = New System.Windows.Forms.Label()
        Me.fac2 = New System.Windows.Forms.Label()
        Me.fac3 = New System.Windows.Forms.TextBox()
        Me.keer2 = New System.Windows.Forms.Label()
        Me.fac4 = New System.Windows.Forms.TextBox()
        Me.fac5 = New System.Windows.Forms.TextBox()
        Me.keer3 = New System.Windows.Forms.Label()
        Me.fac6 = New System.Windows.Forms.Label()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.T2 = New System.Windows.Forms.TextBox()
        Me.teken = New System.Windows.Forms.TextBox()
        Me.groep = New System.Windows.Forms.TextBox()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.fac7 = New System.Windows.Forms.Label()
        Me.keer4 = New System.Windows.Forms.Label()
        Me.fac8 = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.vb = New System.Windows.Forms.Label()
        Me.lb1a1 = New System.Windows.Forms.Label()
        Me.lb1a2 = New System.Windows.Forms.Label()
        Me.lb2a1 = New System.Windows.Forms.Label()
        Me.lb2a2 = New System.Windows.Forms.Label()
        Me.lb3a1 = New System.Windows.Forms.Label()
        Me.lb3a2 = New System.Windows.Forms.Label()
        Me.lb4a1 = New System.Windows.Forms.Label()
        Me.lb4a2 = New System.Windows.Forms.Label()
        Me.lb5a1 = New System.Windows.Forms.Label()
        Me.lb5a2 = New System.Windows.Forms.Label()
        Me.lb6a1 = New System.Windows.Forms.Label()
        Me.lb6a2 = New System.Windows.Forms.Label()
        Me.lb7a1 = New System.Windows.Forms.Label()
        Me.lb7a2 = New System.Windows.Forms.Label()
        Me.lb8a1 = New System.Windows.Forms.Label()
        Me.lb8a2 = New System.Windows.Forms.Label()
        Me.lb9a1 = New System.Windows.Forms.Label()
        Me.lb9a2 = New System.Windows.Forms.Label()
        Me.lb10a1 = New System.Windows.Forms.Label()
        Me.lb10a2 = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb1b = New System.Windows.Forms.Label()
        Me.lb2b = New System.Windows.Forms.Label()
        Me.lb3b = New System.Windows.Forms.Label()
        Me.lb4b = New System.Windows.Forms.Label()
        Me.lb5b = New System.Windows.Forms.Label()
        Me.lb6b = New System.Windows.Forms.Label()
        Me.lb7b = New System.Windows.Forms.Label()
        Me.lb8b = New System.Windows.Forms.Label()
        Me.lb9b = New System.Windows.Forms.Label()
        Me.lb10b = New System.Windows.Forms.Label()
        Me.lb11b = New System.Windows.Forms.Label()
        Me.lb12b = New System.Windows.Forms.Label()
        Me.lb13b = New System.Windows.Forms.Label()
        Me.lb14b = New System.Windows.Forms.Label()
        Me.lb15b = New System.Windows.Forms.Label()
        Me.lb16b = New System.Windows.Forms.Label()
        Me.lb17b = New System.Windows.Forms.Label()
        Me.lb18b = New System.Windows.Forms.Label()
        Me.lb19b = New System.Windows.Forms.Label()
        Me.lb20b = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.lb17 = New System.Windows.Forms.Label()
        Me.lb18 = New System.Windows.Forms.Label()
        Me.lb19 = New System.Windows.Forms.Label()
        Me.lb20 = New System.Windows.Forms.Label()
        Me.lbKlik = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
        Me.Klik0 = New System.Windows.Forms.Label()
        Me.Klik1 = New System.Windows.Forms.Label()
        Me.Klik2 = New System.Windows.Forms.Label()
        Me.Klik3 = New System.Windows.Forms.Label()
        Me.Klik4 = New System.Windows.Forms.Label()
        Me.Klik5 = New System.Windows.Forms.Label()
        Me.Klik6 = New System.Windows.Forms.Label()
        Me.Klik7 = New System.Windows.Forms.Label()
        Me.Klik8 = New System.Windows.Forms.Label()
        Me.Klik9 = New System.Windows.Forms.Label()
        Me.klik10 = New System.Windows.Forms.Label()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.goed3b = New System.Windows.Forms.PictureBox()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.fout1c = New System.Windows.Forms.PictureBox()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbGoed = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbFout = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbTot = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbOp = New System.Windows.Forms.Label()
        Me.lbTel1 = New System.Windows.Forms.Label()
        Me.lbTel2 = New System.Windows.Forms.Label()
        Me.lbTel3 = New System.Windows.Forms.Label()
        Me.lbTel4 = New System.Windows.Forms.Label()
        Me.lbTel5 = New System.Windows.Forms.Label()
        Me.lbTel6 = New System.Windows.Forms.Label()
        Me.lbTel7 = New System.Windows.Forms.Label()
        Me.lbTel8 = New System.Windows.Forms.Label()
        Me.lbTel9 = New System.Windows.Forms.Label()
        Me.lbTel10 = New System.Windows.Forms.Label()
        Me.btStop = New System.Windows.Forms.Button()
        Me.tb0 = New System.Windows.Forms.TextBox()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer()
        Me.naampanel = New System.Windows.Forms.Panel()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam2 = New System.Windows.Forms.Label()
        Me.Naam3 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam5 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.tbFam = New System.Windows.Forms.TextBox()
        Me.Panely = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.voldoende = New System.Windows.Forms.Label()
        Me.tempo = New System.Windows.Forms.Label()
        Me.tijd = New System.Windows.Forms.Label()
        Me.webpanel = New System.Windows.Forms.Panel()
        Me.tbCyrono = New System.Windows.Forms.TextBox()
        Me.btCyronoStop = New System.Windows.Forms.Button()
        Me.Cyrono = New System.Windows.Forms.WebBrowser()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.evaluatiepanel = New System.Windows.Forms.Panel()
        Me.picBlij = New System.Windows.Forms.PictureBox()
        Me.picFier = New System.Windows.Forms.PictureBox()
        Me.picSip = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbEv1 = New System.Windows.Forms.Label()
        Me.lbEv2 = New System.Windows.Forms.Label()
        Me.lbEv3 = New System.Windows.Forms.Label()
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.infopanel = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.lbInfo1 = New System.Windows.Forms.Label()
        Me.lbInfo2 = New System.Windows.Forms.Label()
        Me.lbInfo3 = New System.Windows.Forms.Label()
        Me.lbInfo4 = New System.Windows.Forms.Label()
        Me.ProcessRapport = New System.Diagnostics.Process()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Klik.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        Me.webpanel.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        Me.auteurspanel.SuspendLayout()
        Me.infopanel.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        '
        'mn0
        '
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mn9, Me.mn10, Me.mnStop})
        Me.mn0.Name = "mn0"
        Me.mn0.Text = "Menu"
        '
        'mn1
        '
        Me.mn1.Name = "mn1"
        Me.mn1.Text = "  1. Bij 10 producten met factor 7 op het product met dezelfde factoren klikken."
        '
        'mn2
        '
        Me.mn2.Name = "mn2"
        Me.mn2.Text = "  2. Bij 10 producten met factor 8 op het product met dezelfde factoren klikken."
        '
        'mn3
        '
        Me.mn3.Name = "mn3"
        Me.mn3.Text = "  3. Bij 4 producten met factor 7-8 de productgetallen vinden via een groep meer."
        '
        'mn4
        '
        Me.mn4.Name = "mn4"
        Me.mn4.Text = "  4. Bij producten met factor 7-8 de productgetallen vinden via een groep minder."
        '
        'mn5
        '
        Me.mn5.Name = "mn5"
        Me.mn5.Text = "  5. Bij 7 x 7, 7 x 8, 8 x 7 en 8 x 8 de producten vinden via 2 groepen meer of minder."
        '
        'mn6
        '
        Me.mn6.Name = "mn6"
        Me.mn6.Text = "  6. Bij 20 producten met factor 7 op de passende productgetallen klikken."
        '
        'mn7
        '
        Me.mn7.Name = "mn7"
        Me.mn7.Text = "  7. Bij 20 producten met factor 7 de productgetallen vormen door te klikken."
        '
        'mn8
        '
        Me.mn8.Name = "mn8"
        Me.mn8.Text = "  8. Bij 20 producten met factor 8 op de passende productgetallen klikken."
        '
        'mn9
        '
        Me.mn9.Name = "mn9"
        Me.mn9.Text = "  9. Bij 20 producten met factor 8 de productgetallen vormen door te klikken."
        '
        'mn10
        '
        Me.mn10.Name = "mn10"
        Me.mn10.Text = "10. Bij 40 producten met factor 7 en 8 de productgetallen vormen door te klikken."
        '
        'mnStop
        '
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Text = "      Stoppen"
        '
        'mnInfo
        '
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.Rapport, Me.mnWebstek})
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Text = "Info"
        '
        'mnAuteur
        '
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Text = "Auteur"
        '
        'Rapport
        '
        Me.Rapport.Name = "Rapport"
        Me.Rapport.Text = "Rapport"
        '
        'mnWebstek
        '
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Text = "Webstek"
        '
        'Timer100
        '
        Me.Timer100.Enabled = True
        '
        'Timer80
        '
        Me.Timer80.Interval = 80
        '
        'Timer1500
        '
        Me.Timer1500.Interval = 1500
        '
        'Timer3000
        '
        Me.Timer3000.Interval = 3000
        '
        'auteurspanel
        '
        Me.auteurspanel.Controls.Add(Me.infopanel)
        Me.auteurspanel.Location = New System.Drawing.Point(0, 0)
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.Visible = False
        Me.auteurspanel.Name = "auteurspanel"
        '
        'infopanel
        '
        Me.infopanel.Controls.Add(Me.btSluiten)
        Me.infopanel.Controls.Add(Me.lbInfo1)
        Me.infopanel.Controls.Add(Me.lbInfo2)
        Me.infopanel.Controls.Add(Me.lbInfo3)
        Me.infopanel.Controls.Add(Me.lbInfo4)
        Me.infopanel.BackColor = System.Drawing.Color.Blue
        Me.infopanel.Location = New System.Drawing.Point(197, 102)
        Me.infopanel.Size = New System.Drawing.Size(603, 503)
        Me.infopanel.Name = "infopanel"
        '
        'btSluiten
        '
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Size = New System.Drawing.Size(97, 37)
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        Me.btSluiten.Name = "btSluiten"
        '
        'lbInfo1
        '
        Me.lbInfo1.Location = New System.Drawing.Point(3, 3)
        Me.lbInfo1.Size = New System.Drawing.Size(597, 149)
        Me.lbInfo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo1.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo1.Text = "Maaltafels  van  7  en  8"
        Me.lbInfo1.Name = "lbInfo1"
        '
        'lbInfo2
        '
        Me.lbInfo2.Location = New System.Drawing.Point(3, 152)
        Me.lbInfo2.Size = New System.Drawing.Size(597, 113)
        Me.lbInfo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo2.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo2.Text = "Deze  wiskundesoftware  mag  vrij  gebruikt worden."
        Me.lbInfo2.Name = "lbInfo2"
        '
        'lbInfo3
        '
        Me.lbInfo3.Location = New System.Drawing.Point(3, 265)
        Me.lbInfo3.Size = New System.Drawing.Size(597, 139)
        Me.lbInfo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo3.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo3.Name = "lbInfo3"
        '
        'lbInfo4
        '
        Me.lbInfo4.Location = New System.Drawing.Point(3, 404)
        Me.lbInfo4.Size = New System.Drawing.Size(597, 40)
        Me.lbInfo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbInfo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbInfo4.ForeColor = System.Drawing.Color.Blue
        Me.lbInfo4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbInfo4.Name = "lbInfo4"
        '
        'naampanel
        '
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Controls.Add(Me.tempo)
        Me.naampanel.Controls.Add(Me.tijd)
        Me.naampanel.Location = New System.Drawing.Point(0, 0)
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.Name = "naampanel"
        '
        'Panelx
        '
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.Raad)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Naam1)
        Me.Panelx.Controls.Add(Me.Naam2)
        Me.Panelx.Controls.Add(Me.Naam3)
        Me.Panelx.Controls.Add(Me.Naam4)
        Me.Panelx.Controls.Add(Me.Naam5)
        Me.Panelx.Controls.Add(Me.Naam0)
        Me.Panelx.Controls.Add(Me.Label5)
        Me.Panelx.Controls.Add(Me.tbNaam)
        Me.Panelx.Controls.Add(Me.tbFam)
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Location = New System.Drawing.Point(616, 48)
        Me.Panelx.Size = New System.Drawing.Size(364, 610)
        Me.Panelx.Name = "Panelx"
        '
        'btOK
        '
        Me.btOK.BackColor = System.Drawing.Color.SandyBrown
        Me.btOK.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOK.Location = New System.Drawing.Point(146, 457)
        Me.btOK.Size = New System.Drawing.Size(75, 39)
        Me.btOK.Text = "O K"
        Me.btOK.UseVisualStyleBackColor = False
        Me.btOK.Visible = False
        Me.btOK.Name = "btOK"
        '
        'Raad
        '
        Me.Raad.Location = New System.Drawing.Point(2, 1)
        Me.Raad.Size = New System.Drawing.Size(360, 606)
        Me.Raad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Raad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Raad.ForeColor = System.Drawing.Color.Red
        Me.Raad.Font = New System.Drawing.Font("Arial", 24!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Raad.Text = "Eerst  je  roepnaam en  familienaam invullen !"
        Me.Raad.Visible = False
        Me.Raad.Name = "Raad"
        '
        'btSluit
        '
        Me.btSluit.BackColor = System.Drawing.Color.SandyBrown
        Me.btSluit.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluit.Location = New System.Drawing.Point(146, 457)
        Me.btSluit.Size = New System.Drawing.Size(75, 39)
        Me.btSluit.Text = "O K"
        Me.btSluit.UseVisualStyleBackColor = False
        Me.btSluit.Name = "btSluit"
        '
        'Naam1
        '
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin  je roepnaam."
        Me.Naam1.Name = "Naam1"
        '
        'Naam2
        '
        Me.Naam2.Location = New System.Drawing.Point(2, 111)
        Me.Naam2.Size = New System.Drawing.Size(360, 102)
        Me.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam2.ForeColor = System.Drawing.Color.Blue
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.Naam2.Name = "Naam2"
        '
        'Naam3
        '
        Me.Naam3.Location = New System.Drawing.Point(2, 213)
        Me.Naam3.Size = New System.Drawing.Size(360, 152)
        Me.Naam3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam3.ForeColor = System.Drawing.Color.Red
        Me.Naam3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam3.Text = "Druk  daarna  op  de   TAB-toets en  tik   in  het  vakje  waarin  de  cursor knippert  je  familienaam."
        Me.Naam3.Name = "Naam3"
        '
        'Naam4
        '
        Me.Naam4.Location = New System.Drawing.Point(2, 365)
        Me.Naam4.Size = New System.Drawing.Size(360, 88)
        Me.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam4.ForeColor = System.Drawing.Color.Blue
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.Naam4.Name = "Naam4"
        '
        'Naam5
        '
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam5.Name = "Naam5"
        '
        'Naam0
        '
        Me.Naam0.Location = New System.Drawing.Point(2, 532)
        Me.Naam0.Size = New System.Drawing.Size(180, 40)
        Me.Naam0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Naam0.Text = "roepnaam :"
        Me.Naam0.Name = "Naam0"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(183, 532)
        Me.Label5.Size = New System.Drawing.Size(179, 40)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Text = "familienaam :"
        Me.Label5.Name = "Label5"
        '
        'tbNaam
        '
        Me.tbNaam.BackColor = System.Drawing.Color.Silver
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.Name = "tbNaam"
        '
        'tbFam
        '
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.Name = "tbFam"
        '
        'Panely
        '
        Me.Panely.Controls.Add(Me.pic)
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.Name = "Panely"
        '
        'pic
        '
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.Name = "pic"
        '
        'voldoende
        '
        Me.voldoende.Location = New System.Drawing.Point(40, 680)
        Me.voldoende.Size = New System.Drawing.Size(20, 16)
        Me.voldoende.Visible = False
        Me.voldoende.Name = "voldoende"
        '
        'tempo
        '
        Me.tempo.Location = New System.Drawing.Point(40, 680)
        Me.tempo.Size = New System.Drawing.Size(20, 16)
        Me.tempo.Visible = False
        Me.tempo.Name = "tempo"
        '
        'tijd
        '
        Me.tijd.Location = New System.Drawing.Point(40, 680)
        Me.tijd.Size = New System.Drawing.Size(20, 16)
        Me.tijd.Visible = False
        Me.tijd.Name = "tijd"
        '
        'webpanel
        '
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.webpanel.Location = New System.Drawing.Point(10, 0)
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.Visible = False
        Me.webpanel.Name = "webpanel"
        '
        'tbCyrono
        '
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.Text = "http://wiskunde.example/"
        Me.tbCyrono.Name = "tbCyrono"
        '
        'btCyronoStop
        '
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        Me.btCyronoStop.Name = "btCyronoStop"
        '
        'Cyrono
        '
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Size = New System.Drawing.Size(984, 680)
        Me.Cyrono.Name = "Cyrono"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(1, 29)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.Visible = False
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'evaluatiepanel
        '
        Me.evaluatiepanel.Controls.Add(Me.picBlij)
        Me.evaluatiepanel.Controls.Add(Me.picFier)
        Me.evaluatiepanel.Controls.Add(Me.picSip)
        Me.evaluatiepanel.Controls.Add(Me.PictureBox1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv2)
        Me.evaluatiepanel.Controls.Add(Me.lbEv3)
        Me.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.evaluatiepanel.Location = New System.Drawing.Point(10, 30)
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.Visible = False
        Me.evaluatiepanel.Name = "evaluatiepanel"
        '
        'picBlij
        '
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.Visible = False
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Name = "picBlij"
        '
        'picFier
        '
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.Visible = False
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picFier.Name = "picFier"
        '
        'picSip
        '
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.Visible = False
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picSip.Name = "picSip"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Size = New System.Drawing.Size(596, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Name = "PictureBox1"
        '
        'lbEv1
        '
        Me.lbEv1.Location = New System.Drawing.Point(599, 2)
        Me.lbEv1.Size = New System.Drawing.Size(379, 300)
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv1.Name = "lbEv1"
        '
        'lbEv2
        '
        Me.lbEv2.Location = New System.Drawing.Point(599, 2)
        Me.lbEv2.Size = New System.Drawing.Size(379, 300)
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv2.Name = "lbEv2"
        '
        'lbEv3
        '
        Me.lbEv3.Location = New System.Drawing.Point(599, 2)
        Me.lbEv3.Size = New System.Drawing.Size(379, 300)
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.Name = "lbEv3"
        '
        'goed1
        '
        Me.goed1.Location = New System.Drawing.Point(20, 582)
        Me.goed1.Size = New System.Drawing.Size(38, 38)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.Visible = False
        Me.goed1.Name = "goed1"
        '
        'goed2
        '
        Me.goed2.Location = New System.Drawing.Point(20, 582)
        Me.goed2.Size = New System.Drawing.Size(38, 38)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.Visible = False
        Me.goed2.Name = "goed2"
        '
        'fout1
        '
        Me.fout1.Location = New System.Drawing.Point(20, 582)
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.Visible = False
        Me.fout1.Name = "fout1"
        '
        'goed1b
        '
        Me.goed1b.Location = New System.Drawing.Point(20, 582)
        Me.goed1b.Size = New System.Drawing.Size(38, 38)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.Visible = False
        Me.goed1b.Name = "goed1b"
        '
        'goed2b
        '
        Me.goed2b.Location = New System.Drawing.Point(20, 582)
        Me.goed2b.Size = New System.Drawing.Size(38, 38)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.Visible = False
        Me.goed2b.Name = "goed2b"
        '
        'goed3b
        '
        Me.goed3b.Location = New System.Drawing.Point(20, 582)
        Me.goed3b.Size = New System.Drawing.Size(38, 38)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.Visible = False
        Me.goed3b.Name = "goed3b"
        '
        'fout1b
        '
        Me.fout1b.Location = New System.Drawing.Point(20, 582)
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.Visible = False
        Me.fout1b.Name = "fout1b"
        '
        'fout1c
        '
        Me.fout1c.Location = New System.Drawing.Point(20, 582)
        Me.fout1c.Size = New System.Drawing.Size(38, 38)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.Visible = False
        Me.fout1c.Name = "fout1c"
        '
        'goedx
        '
        Me.goedx.Location = New System.Drawing.Point(910, 645)
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.Visible = False
        Me.goedx.Name = "goedx"
        '
        'foutx
        '
        Me.foutx.Location = New System.Drawing.Point(940, 645)
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.Visible = False
        Me.foutx.Name = "foutx"
        '
        'raad3
        '
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Visible = False
        Me.raad3.Name = "raad3"
        '
        'raad2
        '
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Visible = False
        Me.raad2.Name = "raad2"
        '
        'raad1
        '
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Visible = False
        Me.raad1.Name = "raad1"
        '
        'raad0
        '
        Me.raad0.Location = New System.Drawing.Point(10, 575)
        Me.raad0.Size = New System.Drawing.Size(980, 50)
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Name = "raad0"
        '
        'btStop
        '
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Location = New System.Drawing.Point(875, 630)
        Me.btStop.Size = New System.Drawing.Size(120, 42)
        Me.btStop.Text = "Stoppen"
        Me.btStop.UseVisualStyleBackColor = False
        Me.btStop.Name = "btStop"
        '
        'tb0
        '
        Me.tb0.Location = New System.Drawing.Point(914, 635)
        Me.tb0.Size = New System.Drawing.Size(20, 20)
        Me.tb0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb0.Name = "tb0"
        '
        'btUit
        '
        Me.btUit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btUit.ForeColor = System.Drawing.Color.White
        Me.btUit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUit.Location = New System.Drawing.Point(400, 0)
        Me.btUit.Size = New System.Drawing.Size(100, 29)
        Me.btUit.Text = "Geluid  uit"
        Me.btUit.UseVisualStyleBackColor = False
        Me.btUit.Visible = False
        Me.btUit.Name = "btUit"
        '
        'btAan
        '
        Me.btAan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btAan.ForeColor = System.Drawing.Color.White
        Me.btAan.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAan.Location = New System.Drawing.Point(400, 0)
        Me.btAan.Size = New System.Drawing.Size(100, 29)
        Me.btAan.Text = "Geluid aan"
        Me.btAan.UseVisualStyleBackColor = False
        Me.btAan.Name = "btAan"
        '
        'uit
        '
        Me.uit.Location = New System.Drawing.Point(502, 3)
        Me.uit.Size = New System.Drawing.Size(26, 26)
        Me.uit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.uit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uit.ForeColor = System.Drawing.Color.Red
        Me.uit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uit.Text = "X"
        Me.uit.Visible = False
        Me.uit.Name = "uit"
        '
        'aan
        '
        Me.aan.Location = New System.Drawing.Point(502, 3)
        Me.aan.Size = New System.Drawing.Size(24, 24)
        Me.aan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aan.Name = "aan"
        '
        'webstek
        '
        Me.webstek.Location = New System.Drawing.Point(885, 2)
        Me.webstek.Size = New System.Drawing.Size(100, 24)
        Me.webstek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.webstek.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.webstek.ForeColor = System.Drawing.Color.White
        Me.webstek.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webstek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webstek.Text = "Webstek"
        Me.webstek.Name = "webstek"
        '
        'audio
        '
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 632)
        Me.Label11.Size = New System.Drawing.Size(120, 36)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Text = "G o e d :"
        Me.Label11.Name = "Label11"
        '
        'lbGoed
        '
        Me.lbGoed.Location = New System.Drawing.Point(131, 632)
        Me.lbGoed.Size = New System.Drawing.Size(70, 36)
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.ForeColor = System.Drawing.Color.Green
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Text = "0"
        Me.lbGoed.Name = "lbGoed"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(260, 632)
        Me.Label12.Size = New System.Drawing.Size(110, 36)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Text = "F o u t :"
        Me.Label12.Name = "Label12"
        '
        'lbFout
        '
        Me.lbFout.Location = New System.Drawing.Point(371, 632)
        Me.lbFout.Size = New System.Drawing.Size(70, 36)
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Text = "0"
        Me.lbFout.Name = "lbFout"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(520, 632)
        Me.Label13.Size = New System.Drawing.Size(140, 36)
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Text = "T o t a a l :"
        Me.Label13.Name = "Label13"
        '
        'lbTot
        '
        Me.lbTot.Location = New System.Drawing.Point(661, 632)
        Me.lbTot.Size = New System.Drawing.Size(70, 36)
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Text = "0"
        Me.lbTot.Name = "lbTot"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(735, 632)
        Me.Label14.Size = New System.Drawing.Size(45, 36)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Text = "op"
        Me.Label14.Name = "Label14"
        '
        'lbOp
        '
        Me.lbOp.Location = New System.Drawing.Point(781, 632)
        Me.lbOp.Size = New System.Drawing.Size(70, 36)
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Text = "0"
        Me.lbOp.Name = "lbOp"
        '
        'lbTel1
        '
        Me.lbTel1.Location = New System.Drawing.Point(0, 660)
        Me.lbTel1.Size = New System.Drawing.Size(30, 16)
        Me.lbTel1.Text = "0"
        Me.lbTel1.Visible = False
        Me.lbTel1.Name = "lbTel1"
        '
        'lbTel2
        '
        Me.lbTel2.Location = New System.Drawing.Point(0, 660)
        Me.lbTel2.Size = New System.Drawing.Size(30, 16)
        Me.lbTel2.Text = "0"
        Me.lbTel2.Visible = False
        Me.lbTel2.Name = "lbTel2"
        '
        'lbTel3
        '
        Me.lbTel3.Location = New System.Drawing.Point(0, 660)
        Me.lbTel3.Size = New System.Drawing.Size(30, 16)
        Me.lbTel3.Text = "0"
        Me.lbTel3.Visible = False
        Me.lbTel3.Name = "lbTel3"
        '
        'lbTel4
        '
        Me.lbTel4.Location = New System.Drawing.Point(0, 660)
        Me.lbTel4.Size = New System.Drawing.Size(30, 16)
        Me.lbTel4.Text = "0"
        Me.lbTel4.Visible = False
        Me.lbTel4.Name = "lbTel4"
        '
        'lbTel5
        '
        Me.lbTel5.Location = New System.Drawing.Point(0, 660)
        Me.lbTel5.Size = New System.Drawing.Size(30, 16)
        Me.lbTel5.Text = "0"
        Me.lbTel5.Visible = False
        Me.lbTel5.Name = "lbTel5"
        '
        'lbTel6
        '
        Me.lbTel6.Location = New System.Drawing.Point(0, 660)
        Me.lbTel6.Size = New System.Drawing.Size(30, 16)
        Me.lbTel6.Text = "0"
        Me.lbTel6.Visible = False
        Me.lbTel6.Name = "lbTel6"
        '
        'lbTel7
        '
        Me.lbTel7.Location = New System.Drawing.Point(0, 660)
        Me.lbTel7.Size = New System.Drawing.Size(30, 16)
        Me.lbTel7.Text = "0"
        Me.lbTel7.Visible = False
        Me.lbTel7.Name = "lbTel7"
        '
        'lbTel8
        '
        Me.lbTel8.Location = New System.Drawing.Point(0, 660)
        Me.lbTel8.Size = New System.Drawing.Size(30, 16)
        Me.lbTel8.Text = "0"
        Me.lbTel8.Visible = False
        Me.lbTel8.Name = "lbTel8"
        '
        'lbTel9
        '
        Me.lbTel9.Location = New System.Drawing.Point(0, 660)
        Me.lbTel9.Size = New System.Drawing.Size(30, 16)
        Me.lbTel9.Text = "0"
        Me.lbTel9.Visible = False
        Me.lbTel9.Name = "lbTel9"
        '
        'lbTel10
        '
        Me.lbTel10.Location = New System.Drawing.Point(0, 660)
        Me.lbTel10.Size = New System.Drawing.Size(30, 16)
        Me.lbTel10.Text = "0"
        Me.lbTel10.Visible = False
        Me.lbTel10.Name = "lbTel10"
        '
        'lbKlik
        '
        Me.lbKlik.Location = New System.Drawing.Point(891, 32)
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Text = "Klik op het juiste getal."
        Me.lbKlik.Name = "lbKlik"
        '
        'Klik
        '
        Me.Klik.Controls.Add(Me.KlikX)
        Me.Klik.Controls.Add(Me.Klik0)
        Me.Klik.Controls.Add(Me.Klik1)
        Me.Klik.Controls.Add(Me.Klik2)
        Me.Klik.Controls.Add(Me.Klik3)
        Me.Klik.Controls.Add(Me.Klik4)
        Me.Klik.Controls.Add(Me.Klik5)
        Me.Klik.Controls.Add(Me.Klik6)
        Me.Klik.Controls.Add(Me.Klik7)
        Me.Klik.Controls.Add(Me.Klik8)
        Me.Klik.Controls.Add(Me.Klik9)
        Me.Klik.Controls.Add(Me.klik10)
        Me.Klik.BackColor = System.Drawing.Color.Blue
        Me.Klik.Location = New System.Drawing.Point(911, 120)
        Me.Klik.Size = New System.Drawing.Size(65, 444)
        Me.Klik.Name = "Klik"
        '
        'KlikX
        '
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Size = New System.Drawing.Size(61, 440)
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Visible = False
        Me.KlikX.Name = "KlikX"
        '
        'Klik0
        '
        Me.Klik0.Location = New System.Drawing.Point(2, 2)
        Me.Klik0.Size = New System.Drawing.Size(61, 40)
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Text = "0"
        Me.Klik0.Name = "Klik0"
        '
        'Klik1
        '
        Me.Klik1.Location = New System.Drawing.Point(2, 42)
        Me.Klik1.Size = New System.Drawing.Size(61, 40)
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Text = "1"
        Me.Klik1.Name = "Klik1"
        '
        'Klik2
        '
        Me.Klik2.Location = New System.Drawing.Point(2, 82)
        Me.Klik2.Size = New System.Drawing.Size(61, 40)
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Text = "2"
        Me.Klik2.Name = "Klik2"
        '
        'Klik3
        '
        Me.Klik3.Location = New System.Drawing.Point(2, 122)
        Me.Klik3.Size = New System.Drawing.Size(61, 40)
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Text = "3"
        Me.Klik3.Name = "Klik3"
        '
        'Klik4
        '
        Me.Klik4.Location = New System.Drawing.Point(2, 162)
        Me.Klik4.Size = New System.Drawing.Size(61, 40)
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Text = "4"
        Me.Klik4.Name = "Klik4"
        '
        'Klik5
        '
        Me.Klik5.Location = New System.Drawing.Point(2, 202)
        Me.Klik5.Size = New System.Drawing.Size(61, 40)
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Text = "5"
        Me.Klik5.Name = "Klik5"
        '
        'Klik6
        '
        Me.Klik6.Location = New System.Drawing.Point(2, 242)
        Me.Klik6.Size = New System.Drawing.Size(61, 40)
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Text = "6"
        Me.Klik6.Name = "Klik6"
        '
        'Klik7
        '
        Me.Klik7.Location = New System.Drawing.Point(2, 282)
        Me.Klik7.Size = New System.Drawing.Size(61, 40)
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Text = "7"
        Me.Klik7.Name = "Klik7"
        '
        'Klik8
        '
        Me.Klik8.Location = New System.Drawing.Point(2, 322)
        Me.Klik8.Size = New System.Drawing.Size(61, 40)
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Text = "8"
        Me.Klik8.Name = "Klik8"
        '
        'Klik9
        '
        Me.Klik9.Location = New System.Drawing.Point(2, 362)
        Me.Klik9.Size = New System.Drawing.Size(61, 40)
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Text = "9"
        Me.Klik9.Name = "Klik9"
        '
        'klik10
        '
        Me.klik10.Location = New System.Drawing.Point(2, 402)
        Me.klik10.Size = New System.Drawing.Size(61, 40)
        Me.klik10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.klik10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.klik10.ForeColor = System.Drawing.Color.White
        Me.klik10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klik10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.klik10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.klik10.Text = "x"
        Me.klik10.Name = "klik10"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lb1)
        Me.Panel2.Controls.Add(Me.lb2)
        Me.Panel2.Controls.Add(Me.lb3)
        Me.Panel2.Controls.Add(Me.lb4)
        Me.Panel2.Controls.Add(Me.lb5)
        Me.Panel2.Controls.Add(Me.lb6)
        Me.Panel2.Controls.Add(Me.lb7)
        Me.Panel2.Controls.Add(Me.lb8)
        Me.Panel2.Controls.Add(Me.lb9)
        Me.Panel2.Controls.Add(Me.lb10)
        Me.Panel2.Controls.Add(Me.lb11)
        Me.Panel2.Controls.Add(Me.lb12)
        Me.Panel2.Controls.Add(Me.lb13)
        Me.Panel2.Controls.Add(Me.lb14)
        Me.Panel2.Controls.Add(Me.lb15)
        Me.Panel2.Controls.Add(Me.lb16)
        Me.Panel2.Controls.Add(Me.lb17)
        Me.Panel2.Controls.Add(Me.lb18)
        Me.Panel2.Controls.Add(Me.lb19)
        Me.Panel2.Controls.Add(Me.lb20)
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(10, 32)
        Me.Panel2.Size = New System.Drawing.Size(869, 535)
        Me.Panel2.Visible = False
        Me.Panel2.Name = "Panel2"
        '
        'lb1
        '
        Me.lb1.Location = New System.Drawing.Point(3, 3)
        Me.lb1.Size = New System.Drawing.Size(215, 105)
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb1.ForeColor = System.Drawing.Color.Blue
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.Name = "lb1"
        '
        'lb2
        '
        Me.lb2.Location = New System.Drawing.Point(219, 3)
        Me.lb2.Size = New System.Drawing.Size(215, 105)
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb2.ForeColor = System.Drawing.Color.Blue
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.Name = "lb2"
        '
        'lb3
        '
        Me.lb3.Location = New System.Drawing.Point(435, 3)
        Me.lb3.Size = New System.Drawing.Size(215, 105)
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb3.ForeColor = System.Drawing.Color.Blue
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.Name = "lb3"
        '
        'lb4
        '
        Me.lb4.Location = New System.Drawing.Point(651, 3)
        Me.lb4.Size = New System.Drawing.Size(215, 105)
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb4.ForeColor = System.Drawing.Color.Blue
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.Name = "lb4"
        '
        'lb5
        '
        Me.lb5.Location = New System.Drawing.Point(3, 109)
        Me.lb5.Size = New System.Drawing.Size(215, 105)
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb5.ForeColor = System.Drawing.Color.Blue
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.Name = "lb5"
        '
        'lb6
        '
        Me.lb6.Location = New System.Drawing.Point(219, 109)
        Me.lb6.Size = New System.Drawing.Size(215, 105)
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb6.ForeColor = System.Drawing.Color.Blue
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.Name = "lb6"
        '
        'lb7
        '
        Me.lb7.Location = New System.Drawing.Point(435, 109)
        Me.lb7.Size = New System.Drawing.Size(215, 105)
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb7.ForeColor = System.Drawing.Color.Blue
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.Name = "lb7"
        '
        'lb8
        '
        Me.lb8.Location = New System.Drawing.Point(651, 109)
        Me.lb8.Size = New System.Drawing.Size(215, 105)
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb8.ForeColor = System.Drawing.Color.Blue
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.Name = "lb8"
        '
        'lb9
        '
        Me.lb9.Location = New System.Drawing.Point(3, 215)
        Me.lb9.Size = New System.Drawing.Size(215, 105)
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb9.ForeColor = System.Drawing.Color.Blue
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.Name = "lb9"
        '
        'lb10
        '
        Me.lb10.Location = New System.Drawing.Point(219, 215)
        Me.lb10.Size = New System.Drawing.Size(215, 105)
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb10.ForeColor = System.Drawing.Color.Blue
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.Name = "lb10"
        '
        'lb11
        '
        Me.lb11.Location = New System.Drawing.Point(435, 215)
        Me.lb11.Size = New System.Drawing.Size(215, 105)
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb11.ForeColor = System.Drawing.Color.Blue
        Me.lb11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.Name = "lb11"
        '
        'lb12
        '
        Me.lb12.Location = New System.Drawing.Point(651, 215)
        Me.lb12.Size = New System.Drawing.Size(215, 105)
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb12.ForeColor = System.Drawing.Color.Blue
        Me.lb12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.Name = "lb12"
        '
        'lb13
        '
        Me.lb13.Location = New System.Drawing.Point(3, 321)
        Me.lb13.Size = New System.Drawing.Size(215, 105)
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb13.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb13.ForeColor = System.Drawing.Color.Blue
        Me.lb13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.Name = "lb13"
        '
        'lb14
        '
        Me.lb14.Location = New System.Drawing.Point(219, 321)
        Me.lb14.Size = New System.Drawing.Size(215, 105)
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb14.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb14.ForeColor = System.Drawing.Color.Blue
        Me.lb14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.Name = "lb14"
        '
        'lb15
        '
        Me.lb15.Location = New System.Drawing.Point(435, 321)
        Me.lb15.Size = New System.Drawing.Size(215, 105)
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb15.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb15.ForeColor = System.Drawing.Color.Blue
        Me.lb15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.Name = "lb15"
        '
        'lb16
        '
        Me.lb16.Location = New System.Drawing.Point(651, 321)
        Me.lb16.Size = New System.Drawing.Size(215, 105)
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb16.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb16.ForeColor = System.Drawing.Color.Blue
        Me.lb16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.Name = "lb16"
        '
        'lb17
        '
        Me.lb17.Location = New System.Drawing.Point(3, 427)
        Me.lb17.Size = New System.Drawing.Size(215, 105)
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb17.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb17.ForeColor = System.Drawing.Color.Blue
        Me.lb17.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.Name = "lb17"
        '
        'lb18
        '
        Me.lb18.Location = New System.Drawing.Point(219, 427)
        Me.lb18.Size = New System.Drawing.Size(215, 105)
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb18.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb18.ForeColor = System.Drawing.Color.Blue
        Me.lb18.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.Name = "lb18"
        '
        'lb19
        '
        Me.lb19.Location = New System.Drawing.Point(435, 427)
        Me.lb19.Size = New System.Drawing.Size(215, 105)
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb19.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb19.ForeColor = System.Drawing.Color.Blue
        Me.lb19.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.Name = "lb19"
        '
        'lb20
        '
        Me.lb20.Location = New System.Drawing.Point(651, 427)
        Me.lb20.Size = New System.Drawing.Size(215, 105)
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb20.BackColor = System.Drawing.Color.LemonChiffon
        Me.lb20.ForeColor = System.Drawing.Color.Blue
        Me.lb20.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.Name = "lb20"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel01)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.lb1a1)
        Me.Panel1.Controls.Add(Me.lb1a2)
        Me.Panel1.Controls.Add(Me.lb2a1)
        Me.Panel1.Controls.Add(Me.lb2a2)
        Me.Panel1.Controls.Add(Me.lb3a1)
        Me.Panel1.Controls.Add(Me.lb3a2)
        Me.Panel1.Controls.Add(Me.lb4a1)
        Me.Panel1.Controls.Add(Me.lb4a2)
        Me.Panel1.Controls.Add(Me.lb5a1)
        Me.Panel1.Controls.Add(Me.lb5a2)
        Me.Panel1.Controls.Add(Me.lb6a1)
        Me.Panel1.Controls.Add(Me.lb6a2)
        Me.Panel1.Controls.Add(Me.lb7a1)
        Me.Panel1.Controls.Add(Me.lb7a2)
        Me.Panel1.Controls.Add(Me.lb8a1)
        Me.Panel1.Controls.Add(Me.lb8a2)
        Me.Panel1.Controls.Add(Me.lb9a1)
        Me.Panel1.Controls.Add(Me.lb9a2)
        Me.Panel1.Controls.Add(Me.lb10a1)
        Me.Panel1.Controls.Add(Me.lb10a2)
        Me.Panel1.Controls.Add(Me.lb1a)
        Me.Panel1.Controls.Add(Me.lb2a)
        Me.Panel1.Controls.Add(Me.lb3a)
        Me.Panel1.Controls.Add(Me.lb4a)
        Me.Panel1.Controls.Add(Me.lb5a)
        Me.Panel1.Controls.Add(Me.lb6a)
        Me.Panel1.Controls.Add(Me.lb7a)
        Me.Panel1.Controls.Add(Me.lb8a)
        Me.Panel1.Controls.Add(Me.lb9a)
        Me.Panel1.Controls.Add(Me.lb10a)
        Me.Panel1.Controls.Add(Me.lb1b)
        Me.Panel1.Controls.Add(Me.lb2b)
        Me.Panel1.Controls.Add(Me.lb3b)
        Me.Panel1.Controls.Add(Me.lb4b)
        Me.Panel1.Controls.Add(Me.lb5b)
        Me.Panel1.Controls.Add(Me.lb6b)
        Me.Panel1.Controls.Add(Me.lb7b)
        Me.Panel1.Controls.Add(Me.lb8b)
        Me.Panel1.Controls.Add(Me.lb9b)
        Me.Panel1.Controls.Add(Me.lb10b)
        Me.Panel1.Controls.Add(Me.lb11b)
        Me.Panel1.Controls.Add(Me.lb12b)
        Me.Panel1.Controls.Add(Me.lb13b)
        Me.Panel1.Controls.Add(Me.lb14b)
        Me.Panel1.Controls.Add(Me.lb15b)
        Me.Panel1.Controls.Add(Me.lb16b)
        Me.Panel1.Controls.Add(Me.lb17b)
        Me.Panel1.Controls.Add(Me.lb18b)
        Me.Panel1.Controls.Add(Me.lb19b)
        Me.Panel1.Controls.Add(Me.lb20b)
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(10, 32)
        Me.Panel1.Size = New System.Drawing.Size(980, 535)
        Me.Panel1.Visible = False
        Me.Panel1.Name = "Panel1"
        '
        'Panel01
        '
        Me.Panel01.Controls.Add(Me.titel)
        Me.Panel01.Controls.Add(Me.hulp)
        Me.Panel01.Controls.Add(Me.goed1a)
        Me.Panel01.Controls.Add(Me.goed2a)
        Me.Panel01.Controls.Add(Me.raad1x)
        Me.Panel01.Controls.Add(Me.raad2x)
        Me.Panel01.Controls.Add(Me.oef)
        Me.Panel01.Controls.Add(Me.weet)
        Me.Panel01.Controls.Add(Me.is1)
        Me.Panel01.Controls.Add(Me.Panel2a1)
        Me.Panel01.Controls.Add(Me.Panel2a4)
        Me.Panel01.Controls.Add(Me.fac5)
        Me.Panel01.Controls.Add(Me.keer3)
        Me.Panel01.Controls.Add(Me.fac6)
        Me.Panel01.Controls.Add(Me.T1)
        Me.Panel01.Controls.Add(Me.T2)
        Me.Panel01.Controls.Add(Me.teken)
        Me.Panel01.Controls.Add(Me.groep)
        Me.Panel01.Controls.Add(Me.T3)
        Me.Panel01.Controls.Add(Me.fac7)
        Me.Panel01.Controls.Add(Me.keer4)
        Me.Panel01.Controls.Add(Me.fac8)
        Me.Panel01.Controls.Add(Me.T4)
        Me.Panel01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01.Location = New System.Drawing.Point(3, 3)
        Me.Panel01.Size = New System.Drawing.Size(974, 529)
        Me.Panel01.Visible = False
        Me.Panel01.Name = "Panel01"
        '
        'titel
        '
        Me.titel.Location = New System.Drawing.Point(328, 15)
        Me.titel.Size = New System.Drawing.Size(321, 40)
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.Visible = False
        Me.titel.Name = "titel"
        '
        'hulp
        '
        Me.hulp.Location = New System.Drawing.Point(711, 182)
        Me.hulp.Size = New System.Drawing.Size(200, 44)
        Me.hulp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hulp.ForeColor = System.Drawing.Color.White
        Me.hulp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp.Visible = False
        Me.hulp.Name = "hulp"
        '
        'goed1a
        '
        Me.goed1a.Location = New System.Drawing.Point(356, 160)
        Me.goed1a.Size = New System.Drawing.Size(56, 56)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.Visible = False
        Me.goed1a.Name = "goed1a"
        '
        'goed2a
        '
        Me.goed2a.Location = New System.Drawing.Point(572, 162)
        Me.goed2a.Size = New System.Drawing.Size(56, 56)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.Visible = False
        Me.goed2a.Name = "goed2a"
        '
        'raad1x
        '
        Me.raad1x.Location = New System.Drawing.Point(81, 69)
        Me.raad1x.Size = New System.Drawing.Size(810, 40)
        Me.raad1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1x.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad1x.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1x.Name = "raad1x"
        '
        'raad2x
        '
        Me.raad2x.Location = New System.Drawing.Point(81, 110)
        Me.raad2x.Size = New System.Drawing.Size(810, 40)
        Me.raad2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2x.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2x.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2x.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2x.Name = "raad2x"
        '
        'oef
        '
        Me.oef.Location = New System.Drawing.Point(432, 164)
        Me.oef.Size = New System.Drawing.Size(124, 44)
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Name = "oef"
        '
        'weet
        '
        Me.weet.Location = New System.Drawing.Point(30, 230)
        Me.weet.Size = New System.Drawing.Size(199, 35)
        Me.weet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.weet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.weet.ForeColor = System.Drawing.Color.Blue
        Me.weet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.weet.Text = "I k    w e e t :"
        Me.weet.Visible = False
        Me.weet.Name = "weet"
        '
        'is1
        '
        Me.is1.Location = New System.Drawing.Point(560, 234)
        Me.is1.Size = New System.Drawing.Size(48, 32)
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.ForeColor = System.Drawing.Color.Magenta
        Me.is1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.Text = "="
        Me.is1.Visible = False
        Me.is1.Name = "is1"
        '
        'Panel2a1
        '
        Me.Panel2a1.Controls.Add(Me.fac1)
        Me.Panel2a1.Controls.Add(Me.keer1)
        Me.Panel2a1.Controls.Add(Me.fac2)
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Location = New System.Drawing.Point(270, 230)
        Me.Panel2a1.Size = New System.Drawing.Size(141, 37)
        Me.Panel2a1.Visible = False
        Me.Panel2a1.Name = "Panel2a1"
        '
        'fac1
        '
        Me.fac1.Location = New System.Drawing.Point(1, 1)
        Me.fac1.Size = New System.Drawing.Size(47, 35)
        Me.fac1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fac1.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac1.ForeColor = System.Drawing.Color.Blue
        Me.fac1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac1.Name = "fac1"
        '
        'keer1
        '
        Me.keer1.Location = New System.Drawing.Point(48, 1)
        Me.keer1.Size = New System.Drawing.Size(43, 35)
        Me.keer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keer1.BackColor = System.Drawing.Color.Khaki
        Me.keer1.ForeColor = System.Drawing.Color.Magenta
        Me.keer1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.keer1.Text = "x"
        Me.keer1.Name = "keer1"
        '
        'fac2
        '
        Me.fac2.Location = New System.Drawing.Point(91, 1)
        Me.fac2.Size = New System.Drawing.Size(48, 35)
        Me.fac2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fac2.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac2.ForeColor = System.Drawing.Color.Blue
        Me.fac2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac2.Name = "fac2"
        '
        'Panel2a4
        '
        Me.Panel2a4.Controls.Add(Me.fac3)
        Me.Panel2a4.Controls.Add(Me.keer2)
        Me.Panel2a4.Controls.Add(Me.fac4)
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Location = New System.Drawing.Point(740, 230)
        Me.Panel2a4.Size = New System.Drawing.Size(141, 37)
        Me.Panel2a4.Visible = False
        Me.Panel2a4.Name = "Panel2a4"
        '
        'fac3
        '
        Me.fac3.Location = New System.Drawing.Point(1, 1)
        Me.fac3.Size = New System.Drawing.Size(48, 35)
        Me.fac3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fac3.ForeColor = System.Drawing.Color.Red
        Me.fac3.Name = "fac3"
        '
        'keer2
        '
        Me.keer2.Location = New System.Drawing.Point(49, 1)
        Me.keer2.Size = New System.Drawing.Size(43, 35)
        Me.keer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keer2.BackColor = System.Drawing.Color.Khaki
        Me.keer2.ForeColor = System.Drawing.Color.Magenta
        Me.keer2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.keer2.Text = "x"
        Me.keer2.Name = "keer2"
        '
        'fac4
        '
        Me.fac4.Location = New System.Drawing.Point(92, 1)
        Me.fac4.Size = New System.Drawing.Size(48, 35)
        Me.fac4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fac4.ForeColor = System.Drawing.Color.Red
        Me.fac4.Name = "fac4"
        '
        'fac5
        '
        Me.fac5.Location = New System.Drawing.Point(271, 311)
        Me.fac5.Size = New System.Drawing.Size(48, 35)
        Me.fac5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fac5.ForeColor = System.Drawing.Color.Red
        Me.fac5.Name = "fac5"
        '
        'keer3
        '
        Me.keer3.Location = New System.Drawing.Point(319, 311)
        Me.keer3.Size = New System.Drawing.Size(43, 35)
        Me.keer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keer3.BackColor = System.Drawing.Color.Khaki
        Me.keer3.ForeColor = System.Drawing.Color.Magenta
        Me.keer3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.keer3.Text = "x"
        Me.keer3.Name = "keer3"
        '
        'fac6
        '
        Me.fac6.Location = New System.Drawing.Point(362, 311)
        Me.fac6.Size = New System.Drawing.Size(48, 35)
        Me.fac6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fac6.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac6.ForeColor = System.Drawing.Color.Blue
        Me.fac6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac6.Name = "fac6"
        '
        'T1
        '
        Me.T1.Location = New System.Drawing.Point(741, 311)
        Me.T1.Size = New System.Drawing.Size(48, 35)
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T1.ForeColor = System.Drawing.Color.Red
        Me.T1.Name = "T1"
        '
        'T2
        '
        Me.T2.Location = New System.Drawing.Point(271, 391)
        Me.T2.Size = New System.Drawing.Size(48, 35)
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T2.ForeColor = System.Drawing.Color.Red
        Me.T2.Name = "T2"
        '
        'teken
        '
        Me.teken.Location = New System.Drawing.Point(320, 391)
        Me.teken.Size = New System.Drawing.Size(42, 35)
        Me.teken.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.teken.ForeColor = System.Drawing.Color.Red
        Me.teken.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teken.Name = "teken"
        '
        'groep
        '
        Me.groep.Location = New System.Drawing.Point(363, 391)
        Me.groep.Size = New System.Drawing.Size(48, 35)
        Me.groep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.groep.ForeColor = System.Drawing.Color.Red
        Me.groep.Name = "groep"
        '
        'T3
        '
        Me.T3.Location = New System.Drawing.Point(741, 391)
        Me.T3.Size = New System.Drawing.Size(48, 35)
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T3.ForeColor = System.Drawing.Color.Red
        Me.T3.Name = "T3"
        '
        'fac7
        '
        Me.fac7.Location = New System.Drawing.Point(271, 471)
        Me.fac7.Size = New System.Drawing.Size(47, 35)
        Me.fac7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fac7.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac7.ForeColor = System.Drawing.Color.Blue
        Me.fac7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac7.Name = "fac7"
        '
        'keer4
        '
        Me.keer4.Location = New System.Drawing.Point(319, 471)
        Me.keer4.Size = New System.Drawing.Size(43, 35)
        Me.keer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keer4.BackColor = System.Drawing.Color.Khaki
        Me.keer4.ForeColor = System.Drawing.Color.Magenta
        Me.keer4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.keer4.Text = "x"
        Me.keer4.Name = "keer4"
        '
        'fac8
        '
        Me.fac8.Location = New System.Drawing.Point(362, 471)
        Me.fac8.Size = New System.Drawing.Size(48, 35)
        Me.fac8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fac8.BackColor = System.Drawing.Color.LemonChiffon
        Me.fac8.ForeColor = System.Drawing.Color.Blue
        Me.fac8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fac8.Name = "fac8"
        '
        'T4
        '
        Me.T4.Location = New System.Drawing.Point(741, 471)
        Me.T4.Size = New System.Drawing.Size(48, 35)
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T4.ForeColor = System.Drawing.Color.Red
        Me.T4.Name = "T4"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.vb)
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(526, 3)
        Me.Panel4.Size = New System.Drawing.Size(132, 529)
        Me.Panel4.Visible = False
        Me.Panel4.Name = "Panel4"
        '
        'vb
        '
        Me.vb.Location = New System.Drawing.Point(7, 9)
        Me.vb.Size = New System.Drawing.Size(119, 111)
        Me.vb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb.BackColor = System.Drawing.Color.Black
        Me.vb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.vb.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vb.Name = "vb"
        '
        'lb1a1
        '
        Me.lb1a1.Location = New System.Drawing.Point(3, 3)
        Me.lb1a1.Size = New System.Drawing.Size(260, 53)
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Visible = False
        Me.lb1a1.Name = "lb1a1"
        '
        'lb1a2
        '
        Me.lb1a2.Location = New System.Drawing.Point(3, 55)
        Me.lb1a2.Size = New System.Drawing.Size(260, 53)
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1a2.ForeColor = System.Drawing.Color.Red
        Me.lb1a2.Visible = False
        Me.lb1a2.Name = "lb1a2"
        '
        'lb2a1
        '
        Me.lb2a1.Location = New System.Drawing.Point(264, 3)
        Me.lb2a1.Size = New System.Drawing.Size(260, 53)
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2a1.ForeColor = System.Drawing.Color.Black
        Me.lb2a1.Visible = False
        Me.lb2a1.Name = "lb2a1"
        '
        'lb2a2
        '
        Me.lb2a2.Location = New System.Drawing.Point(264, 55)
        Me.lb2a2.Size = New System.Drawing.Size(260, 53)
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2a2.ForeColor = System.Drawing.Color.Red
        Me.lb2a2.Visible = False
        Me.lb2a2.Name = "lb2a2"
        '
        'lb3a1
        '
        Me.lb3a1.Location = New System.Drawing.Point(3, 109)
        Me.lb3a1.Size = New System.Drawing.Size(260, 53)
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Visible = False
        Me.lb3a1.Name = "lb3a1"
        '
        'lb3a2
        '
        Me.lb3a2.Location = New System.Drawing.Point(3, 161)
        Me.lb3a2.Size = New System.Drawing.Size(260, 53)
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3a2.ForeColor = System.Drawing.Color.Red
        Me.lb3a2.Visible = False
        Me.lb3a2.Name = "lb3a2"
        '
        'lb4a1
        '
        Me.lb4a1.Location = New System.Drawing.Point(264, 109)
        Me.lb4a1.Size = New System.Drawing.Size(260, 53)
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4a1.ForeColor = System.Drawing.Color.Black
        Me.lb4a1.Visible = False
        Me.lb4a1.Name = "lb4a1"
        '
        'lb4a2
        '
        Me.lb4a2.Location = New System.Drawing.Point(264, 161)
        Me.lb4a2.Size = New System.Drawing.Size(260, 53)
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4a2.ForeColor = System.Drawing.Color.Red
        Me.lb4a2.Visible = False
        Me.lb4a2.Name = "lb4a2"
        '
        'lb5a1
        '
        Me.lb5a1.Location = New System.Drawing.Point(3, 215)
        Me.lb5a1.Size = New System.Drawing.Size(260, 53)
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Visible = False
        Me.lb5a1.Name = "lb5a1"
        '
        'lb5a2
        '
        Me.lb5a2.Location = New System.Drawing.Point(3, 267)
        Me.lb5a2.Size = New System.Drawing.Size(260, 53)
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5a2.ForeColor = System.Drawing.Color.Red
        Me.lb5a2.Visible = False
        Me.lb5a2.Name = "lb5a2"
        '
        'lb6a1
        '
        Me.lb6a1.Location = New System.Drawing.Point(264, 215)
        Me.lb6a1.Size = New System.Drawing.Size(260, 53)
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6a1.ForeColor = System.Drawing.Color.Black
        Me.lb6a1.Visible = False
        Me.lb6a1.Name = "lb6a1"
        '
        'lb6a2
        '
        Me.lb6a2.Location = New System.Drawing.Point(264, 267)
        Me.lb6a2.Size = New System.Drawing.Size(260, 53)
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6a2.ForeColor = System.Drawing.Color.Red
        Me.lb6a2.Visible = False
        Me.lb6a2.Name = "lb6a2"
        '
        'lb7a1
        '
        Me.lb7a1.Location = New System.Drawing.Point(3, 321)
        Me.lb7a1.Size = New System.Drawing.Size(260, 53)
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Visible = False
        Me.lb7a1.Name = "lb7a1"
        '
        'lb7a2
        '
        Me.lb7a2.Location = New System.Drawing.Point(3, 373)
        Me.lb7a2.Size = New System.Drawing.Size(260, 53)
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7a2.ForeColor = System.Drawing.Color.Red
        Me.lb7a2.Visible = False
        Me.lb7a2.Name = "lb7a2"
        '
        'lb8a1
        '
        Me.lb8a1.Location = New System.Drawing.Point(264, 321)
        Me.lb8a1.Size = New System.Drawing.Size(260, 53)
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Visible = False
        Me.lb8a1.Name = "lb8a1"
        '
        'lb8a2
        '
        Me.lb8a2.Location = New System.Drawing.Point(264, 373)
        Me.lb8a2.Size = New System.Drawing.Size(260, 53)
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8a2.ForeColor = System.Drawing.Color.Red
        Me.lb8a2.Visible = False
        Me.lb8a2.Name = "lb8a2"
        '
        'lb9a1
        '
        Me.lb9a1.Location = New System.Drawing.Point(3, 427)
        Me.lb9a1.Size = New System.Drawing.Size(260, 53)
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9a1.ForeColor = System.Drawing.Color.Black
        Me.lb9a1.Visible = False
        Me.lb9a1.Name = "lb9a1"
        '
        'lb9a2
        '
        Me.lb9a2.Location = New System.Drawing.Point(3, 479)
        Me.lb9a2.Size = New System.Drawing.Size(260, 53)
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9a2.ForeColor = System.Drawing.Color.Red
        Me.lb9a2.Visible = False
        Me.lb9a2.Name = "lb9a2"
        '
        'lb10a1
        '
        Me.lb10a1.Location = New System.Drawing.Point(264, 427)
        Me.lb10a1.Size = New System.Drawing.Size(260, 53)
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10a1.ForeColor = System.Drawing.Color.Black
        Me.lb10a1.Visible = False
        Me.lb10a1.Name = "lb10a1"
        '
        'lb10a2
        '
        Me.lb10a2.Location = New System.Drawing.Point(264, 479)
        Me.lb10a2.Size = New System.Drawing.Size(260, 53)
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10a2.ForeColor = System.Drawing.Color.Red
        Me.lb10a2.Visible = False
        Me.lb10a2.Name = "lb10a2"
        '
        'lb1a
        '
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Size = New System.Drawing.Size(260, 105)
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.Name = "lb1a"
        '
        'lb2a
        '
        Me.lb2a.Location = New System.Drawing.Point(264, 3)
        Me.lb2a.Size = New System.Drawing.Size(260, 105)
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.Name = "lb2a"
        '
        'lb3a
        '
        Me.lb3a.Location = New System.Drawing.Point(3, 109)
        Me.lb3a.Size = New System.Drawing.Size(260, 105)
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.Name = "lb3a"
        '
        'lb4a
        '
        Me.lb4a.Location = New System.Drawing.Point(264, 109)
        Me.lb4a.Size = New System.Drawing.Size(260, 105)
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.Name = "lb4a"
        '
        'lb5a
        '
        Me.lb5a.Location = New System.Drawing.Point(3, 215)
        Me.lb5a.Size = New System.Drawing.Size(260, 105)
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.Name = "lb5a"
        '
        'lb6a
        '
        Me.lb6a.Location = New System.Drawing.Point(264, 215)
        Me.lb6a.Size = New System.Drawing.Size(260, 105)
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.Name = "lb6a"
        '
        'lb7a
        '
        Me.lb7a.Location = New System.Drawing.Point(3, 321)
        Me.lb7a.Size = New System.Drawing.Size(260, 105)
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.Name = "lb7a"
        '
        'lb8a
        '
        Me.lb8a.Location = New System.Drawing.Point(264, 321)
        Me.lb8a.Size = New System.Drawing.Size(260, 105)
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.Name = "lb8a"
        '
        'lb9a
        '
        Me.lb9a.Location = New System.Drawing.Point(3, 427)
        Me.lb9a.Size = New System.Drawing.Size(260, 105)
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.Name = "lb9a"
        '
        'lb10a
        '
        Me.lb10a.Location = New System.Drawing.Point(264, 427)
        Me.lb10a.Size = New System.Drawing.Size(260, 105)
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.Name = "lb10a"
        '
        'lb1b
        '
        Me.lb1b.Location = New System.Drawing.Point(659, 3)
        Me.lb1b.Size = New System.Drawing.Size(158, 52)
        Me.lb1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1b.ForeColor = System.Drawing.Color.Red
        Me.lb1b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1b.Name = "lb1b"
        '
        'lb2b
        '
        Me.lb2b.Location = New System.Drawing.Point(659, 56)
        Me.lb2b.Size = New System.Drawing.Size(158, 52)
        Me.lb2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2b.ForeColor = System.Drawing.Color.Red
        Me.lb2b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2b.Name = "lb2b"
        '
        'lb3b
        '
        Me.lb3b.Location = New System.Drawing.Point(659, 109)
        Me.lb3b.Size = New System.Drawing.Size(158, 52)
        Me.lb3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3b.ForeColor = System.Drawing.Color.Red
        Me.lb3b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3b.Name = "lb3b"
        '
        'lb4b
        '
        Me.lb4b.Location = New System.Drawing.Point(659, 162)
        Me.lb4b.Size = New System.Drawing.Size(158, 52)
        Me.lb4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4b.ForeColor = System.Drawing.Color.Red
        Me.lb4b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4b.Name = "lb4b"
        '
        'lb5b
        '
        Me.lb5b.Location = New System.Drawing.Point(659, 215)
        Me.lb5b.Size = New System.Drawing.Size(158, 52)
        Me.lb5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5b.ForeColor = System.Drawing.Color.Red
        Me.lb5b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5b.Name = "lb5b"
        '
        'lb6b
        '
        Me.lb6b.Location = New System.Drawing.Point(659, 268)
        Me.lb6b.Size = New System.Drawing.Size(158, 52)
        Me.lb6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6b.ForeColor = System.Drawing.Color.Red
        Me.lb6b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6b.Name = "lb6b"
        '
        'lb7b
        '
        Me.lb7b.Location = New System.Drawing.Point(659, 321)
        Me.lb7b.Size = New System.Drawing.Size(158, 52)
        Me.lb7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7b.ForeColor = System.Drawing.Color.Red
        Me.lb7b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7b.Name = "lb7b"
        '
        'lb8b
        '
        Me.lb8b.Location = New System.Drawing.Point(659, 374)
        Me.lb8b.Size = New System.Drawing.Size(158, 52)
        Me.lb8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8b.ForeColor = System.Drawing.Color.Red
        Me.lb8b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8b.Name = "lb8b"
        '
        'lb9b
        '
        Me.lb9b.Location = New System.Drawing.Point(659, 427)
        Me.lb9b.Size = New System.Drawing.Size(158, 52)
        Me.lb9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9b.ForeColor = System.Drawing.Color.Red
        Me.lb9b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9b.Name = "lb9b"
        '
        'lb10b
        '
        Me.lb10b.Location = New System.Drawing.Point(659, 480)
        Me.lb10b.Size = New System.Drawing.Size(158, 52)
        Me.lb10b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10b.ForeColor = System.Drawing.Color.Red
        Me.lb10b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10b.Name = "lb10b"
        '
        'lb11b
        '
        Me.lb11b.Location = New System.Drawing.Point(818, 3)
        Me.lb11b.Size = New System.Drawing.Size(158, 52)
        Me.lb11b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb11b.ForeColor = System.Drawing.Color.Red
        Me.lb11b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11b.Name = "lb11b"
        '
        'lb12b
        '
        Me.lb12b.Location = New System.Drawing.Point(818, 56)
        Me.lb12b.Size = New System.Drawing.Size(158, 52)
        Me.lb12b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb12b.ForeColor = System.Drawing.Color.Red
        Me.lb12b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12b.Name = "lb12b"
        '
        'lb13b
        '
        Me.lb13b.Location = New System.Drawing.Point(818, 109)
        Me.lb13b.Size = New System.Drawing.Size(158, 52)
        Me.lb13b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb13b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb13b.ForeColor = System.Drawing.Color.Red
        Me.lb13b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13b.Name = "lb13b"
        '
        'lb14b
        '
        Me.lb14b.Location = New System.Drawing.Point(818, 162)
        Me.lb14b.Size = New System.Drawing.Size(158, 52)
        Me.lb14b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb14b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb14b.ForeColor = System.Drawing.Color.Red
        Me.lb14b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14b.Name = "lb14b"
        '
        'lb15b
        '
        Me.lb15b.Location = New System.Drawing.Point(818, 215)
        Me.lb15b.Size = New System.Drawing.Size(158, 52)
        Me.lb15b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb15b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb15b.ForeColor = System.Drawing.Color.Red
        Me.lb15b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15b.Name = "lb15b"
        '
        'lb16b
        '
        Me.lb16b.Location = New System.Drawing.Point(818, 268)
        Me.lb16b.Size = New System.Drawing.Size(158, 52)
        Me.lb16b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb16b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb16b.ForeColor = System.Drawing.Color.Red
        Me.lb16b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16b.Name = "lb16b"
        '
        'lb17b
        '
        Me.lb17b.Location = New System.Drawing.Point(818, 321)
        Me.lb17b.Size = New System.Drawing.Size(158, 52)
        Me.lb17b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb17b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb17b.ForeColor = System.Drawing.Color.Red
        Me.lb17b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb17b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb17b.Name = "lb17b"
        '
        'lb18b
        '
        Me.lb18b.Location = New System.Drawing.Point(818, 374)
        Me.lb18b.Size = New System.Drawing.Size(158, 52)
        Me.lb18b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb18b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb18b.ForeColor = System.Drawing.Color.Red
        Me.lb18b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb18b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb18b.Name = "lb18b"
        '
        'lb19b
        '
        Me.lb19b.Location = New System.Drawing.Point(818, 427)
        Me.lb19b.Size = New System.Drawing.Size(158, 52)
        Me.lb19b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb19b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb19b.ForeColor = System.Drawing.Color.Red
        Me.lb19b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb19b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb19b.Name = "lb19b"
        '
        'lb20b
        '
        Me.lb20b.Location = New System.Drawing.Point(818, 480)
        Me.lb20b.Size = New System.Drawing.Size(158, 52)
        Me.lb20b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb20b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb20b.ForeColor = System.Drawing.Color.Red
        Me.lb20b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb20b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb20b.Name = "lb20b"
        '
        'ProcessRapport
        '
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.SynchronizingObject = Me
        '
        'maaltafels_7_8
        '
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.goed1)
        Me.Controls.Add(Me.goed2)
        Me.Controls.Add(Me.fout1)
        Me.Controls.Add(Me.goed1b)
        Me.Controls.Add(Me.goed2b)
        Me.Controls.Add(Me.goed3b)
        Me.Controls.Add(Me.fout1b)
        Me.Controls.Add(Me.fout1c)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.tb0)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbGoed)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbFout)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbTot)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbOp)
        Me.Controls.Add(Me.lbTel1)
        Me.Controls.Add(Me.lbTel2)
        Me.Controls.Add(Me.lbTel3)
        Me.Controls.Add(Me.lbTel4)
        Me.Controls.Add(Me.lbTel5)
        Me.Controls.Add(Me.lbTel6)
        Me.Controls.Add(Me.lbTel7)
        Me.Controls.Add(Me.lbTel8)
        Me.Controls.Add(Me.lbTel9)
        Me.Controls.Add(Me.lbTel10)
        Me.Controls.Add(Me.lbKlik)
        Me.Controls.Add(Me.Klik)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "maaltafels_7_8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maaltafels van  7  en  8"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel01.ResumeLayout(False)
        Me.Panel2a1.ResumeLayout(False)
        Me.Panel2a4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Klik.ResumeLayout(False)
        Me.naampanel.ResumeLayout(False)
        Me.Panelx.ResumeLayout(False)
        Me.Panely.ResumeLayout(False)
        Me.webpanel.ResumeLayout(False)
        Me.evaluatiepanel.ResumeLayout(False)
        Me.auteurspanel.ResumeLayout(False)
        Me.infopanel.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
