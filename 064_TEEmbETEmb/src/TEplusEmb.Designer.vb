Partial Class TEplusEmb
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

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
    Friend WithEvents Panel3c4 As System.Windows.Forms.Panel
    Friend WithEvents Is40 As System.Windows.Forms.Label
    Friend WithEvents Is39 As System.Windows.Forms.Label
    Friend WithEvents Is38 As System.Windows.Forms.Label
    Friend WithEvents Is37 As System.Windows.Forms.Label
    Friend WithEvents Is36 As System.Windows.Forms.Label
    Friend WithEvents Is35 As System.Windows.Forms.Label
    Friend WithEvents Is34 As System.Windows.Forms.Label
    Friend WithEvents Is33 As System.Windows.Forms.Label
    Friend WithEvents Is32 As System.Windows.Forms.Label
    Friend WithEvents Is31 As System.Windows.Forms.Label
    Friend WithEvents Panel3c3 As System.Windows.Forms.Panel
    Friend WithEvents Is30 As System.Windows.Forms.Label
    Friend WithEvents Is29 As System.Windows.Forms.Label
    Friend WithEvents Is28 As System.Windows.Forms.Label
    Friend WithEvents Is27 As System.Windows.Forms.Label
    Friend WithEvents Is26 As System.Windows.Forms.Label
    Friend WithEvents Is25 As System.Windows.Forms.Label
    Friend WithEvents Is24 As System.Windows.Forms.Label
    Friend WithEvents Is23 As System.Windows.Forms.Label
    Friend WithEvents Is22 As System.Windows.Forms.Label
    Friend WithEvents Is21 As System.Windows.Forms.Label
    Friend WithEvents Panel3c2 As System.Windows.Forms.Panel
    Friend WithEvents Is20 As System.Windows.Forms.Label
    Friend WithEvents Is19 As System.Windows.Forms.Label
    Friend WithEvents Is18 As System.Windows.Forms.Label
    Friend WithEvents Is17 As System.Windows.Forms.Label
    Friend WithEvents Is16 As System.Windows.Forms.Label
    Friend WithEvents Is15 As System.Windows.Forms.Label
    Friend WithEvents Is14 As System.Windows.Forms.Label
    Friend WithEvents Is13 As System.Windows.Forms.Label
    Friend WithEvents Is12 As System.Windows.Forms.Label
    Friend WithEvents Is11 As System.Windows.Forms.Label
    Friend WithEvents Panel3c1 As System.Windows.Forms.Panel
    Friend WithEvents Is10 As System.Windows.Forms.Label
    Friend WithEvents Is9 As System.Windows.Forms.Label
    Friend WithEvents Is8 As System.Windows.Forms.Label
    Friend WithEvents Is7 As System.Windows.Forms.Label
    Friend WithEvents Is6 As System.Windows.Forms.Label
    Friend WithEvents Is5 As System.Windows.Forms.Label
    Friend WithEvents Is4 As System.Windows.Forms.Label
    Friend WithEvents Is3 As System.Windows.Forms.Label
    Friend WithEvents Is2 As System.Windows.Forms.Label
    Friend WithEvents Is01 As System.Windows.Forms.Label
    Friend WithEvents Oef40 As System.Windows.Forms.Label
    Friend WithEvents Oef39 As System.Windows.Forms.Label
    Friend WithEvents Oef38 As System.Windows.Forms.Label
    Friend WithEvents Oef37 As System.Windows.Forms.Label
    Friend WithEvents Oef30 As System.Windows.Forms.Label
    Friend WithEvents Oef29 As System.Windows.Forms.Label
    Friend WithEvents Oef28 As System.Windows.Forms.Label
    Friend WithEvents Oef27 As System.Windows.Forms.Label
    Friend WithEvents Oef20 As System.Windows.Forms.Label
    Friend WithEvents Oef19 As System.Windows.Forms.Label
    Friend WithEvents Oef18 As System.Windows.Forms.Label
    Friend WithEvents Oef17 As System.Windows.Forms.Label
    Friend WithEvents Oef10 As System.Windows.Forms.Label
    Friend WithEvents Oef9 As System.Windows.Forms.Label
    Friend WithEvents Oef8 As System.Windows.Forms.Label
    Friend WithEvents Oef7 As System.Windows.Forms.Label
    Friend WithEvents Oef36 As System.Windows.Forms.Label
    Friend WithEvents Oef35 As System.Windows.Forms.Label
    Friend WithEvents Oef34 As System.Windows.Forms.Label
    Friend WithEvents Oef33 As System.Windows.Forms.Label
    Friend WithEvents Oef32 As System.Windows.Forms.Label
    Friend WithEvents Oef26 As System.Windows.Forms.Label
    Friend WithEvents Oef25 As System.Windows.Forms.Label
    Friend WithEvents Oef24 As System.Windows.Forms.Label
    Friend WithEvents Oef23 As System.Windows.Forms.Label
    Friend WithEvents Oef22 As System.Windows.Forms.Label
    Friend WithEvents Oef16 As System.Windows.Forms.Label
    Friend WithEvents Oef15 As System.Windows.Forms.Label
    Friend WithEvents Oef14 As System.Windows.Forms.Label
    Friend WithEvents Oef13 As System.Windows.Forms.Label
    Friend WithEvents Oef12 As System.Windows.Forms.Label
    Friend WithEvents Oef6 As System.Windows.Forms.Label
    Friend WithEvents Oef5 As System.Windows.Forms.Label
    Friend WithEvents Oef4 As System.Windows.Forms.Label
    Friend WithEvents Oef3 As System.Windows.Forms.Label
    Friend WithEvents Oef2 As System.Windows.Forms.Label
    Friend WithEvents Oef31 As System.Windows.Forms.Label
    Friend WithEvents Oef21 As System.Windows.Forms.Label
    Friend WithEvents Oef11 As System.Windows.Forms.Label
    Friend WithEvents Oef1 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents hulp4 As System.Windows.Forms.Label
    Friend WithEvents hulp3 As System.Windows.Forms.Label
    Friend WithEvents hulp2 As System.Windows.Forms.Label
    Friend WithEvents hulp1 As System.Windows.Forms.Label
    Friend WithEvents goed3c As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3a As System.Windows.Forms.Panel
    Friend WithEvents hon As System.Windows.Forms.Label
    Friend WithEvents som1b As System.Windows.Forms.Label
    Friend WithEvents som1a As System.Windows.Forms.Label
    Friend WithEvents raad3a As System.Windows.Forms.Label
    Friend WithEvents raad2a As System.Windows.Forms.Label
    Friend WithEvents raad1a As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents vb1 As System.Windows.Forms.Label
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a3 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a3 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a3 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a3 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a3 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a3 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a3 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a3 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a3 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a3 As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents plus3 As System.Windows.Forms.Label
    Friend WithEvents Panel2a2 As System.Windows.Forms.Panel
    Friend WithEvents E3a As System.Windows.Forms.Label
    Friend WithEvents T3a As System.Windows.Forms.Label
    Friend WithEvents E3b As System.Windows.Forms.Label
    Friend WithEvents T3b As System.Windows.Forms.Label
    Friend WithEvents plus2 As System.Windows.Forms.Label
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents E1a As System.Windows.Forms.Label
    Friend WithEvents T1a As System.Windows.Forms.Label
    Friend WithEvents T1b As System.Windows.Forms.Label
    Friend WithEvents plus1 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TEplusEmb))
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
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem()
        Me.btStop = New System.Windows.Forms.Button()
        Me.goedx = New System.Windows.Forms.PictureBox()
        Me.foutx = New System.Windows.Forms.PictureBox()
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label()
        Me.webstek = New System.Windows.Forms.Label()
        Me.Klik = New System.Windows.Forms.Panel()
        Me.KlikX = New System.Windows.Forms.Label()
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
        Me.raad3 = New System.Windows.Forms.Label()
        Me.raad2 = New System.Windows.Forms.Label()
        Me.raad1 = New System.Windows.Forms.Label()
        Me.raad0 = New System.Windows.Forms.Label()
        Me.Timer4000 = New System.Windows.Forms.Timer(Me.components)
        Me.raad4 = New System.Windows.Forms.Label()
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel03 = New System.Windows.Forms.Panel()
        Me.Panel3c4 = New System.Windows.Forms.Panel()
        Me.Is40 = New System.Windows.Forms.Label()
        Me.Is39 = New System.Windows.Forms.Label()
        Me.Is38 = New System.Windows.Forms.Label()
        Me.Is37 = New System.Windows.Forms.Label()
        Me.Is36 = New System.Windows.Forms.Label()
        Me.Is35 = New System.Windows.Forms.Label()
        Me.Is34 = New System.Windows.Forms.Label()
        Me.Is33 = New System.Windows.Forms.Label()
        Me.Is32 = New System.Windows.Forms.Label()
        Me.Is31 = New System.Windows.Forms.Label()
        Me.Panel3c3 = New System.Windows.Forms.Panel()
        Me.Is30 = New System.Windows.Forms.Label()
        Me.Is29 = New System.Windows.Forms.Label()
        Me.Is28 = New System.Windows.Forms.Label()
        Me.Is27 = New System.Windows.Forms.Label()
        Me.Is26 = New System.Windows.Forms.Label()
        Me.Is25 = New System.Windows.Forms.Label()
        Me.Is24 = New System.Windows.Forms.Label()
        Me.Is23 = New System.Windows.Forms.Label()
        Me.Is22 = New System.Windows.Forms.Label()
        Me.Is21 = New System.Windows.Forms.Label()
        Me.Panel3c2 = New System.Windows.Forms.Panel()
        Me.Is20 = New System.Windows.Forms.Label()
        Me.Is19 = New System.Windows.Forms.Label()
        Me.Is18 = New System.Windows.Forms.Label()
        Me.Is17 = New System.Windows.Forms.Label()
        Me.Is16 = New System.Windows.Forms.Label()
        Me.Is15 = New System.Windows.Forms.Label()
        Me.Is14 = New System.Windows.Forms.Label()
        Me.Is13 = New System.Windows.Forms.Label()
        Me.Is12 = New System.Windows.Forms.Label()
        Me.Is11 = New System.Windows.Forms.Label()
        Me.Panel3c1 = New System.Windows.Forms.Panel()
        Me.Is10 = New System.Windows.Forms.Label()
        Me.Is9 = New System.Windows.Forms.Label()
        Me.Is8 = New System.Windows.Forms.Label()
        Me.Is7 = New System.Windows.Forms.Label()
        Me.Is6 = New System.Windows.Forms.Label()
        Me.Is5 = New System.Windows.Forms.Label()
        Me.Is4 = New System.Windows.Forms.Label()
        Me.Is3 = New System.Windows.Forms.Label()
        Me.Is2 = New System.Windows.Forms.Label()
        Me.Is01 = New System.Windows.Forms.Label()
        Me.Oef40 = New System.Windows.Forms.Label()
        Me.Oef39 = New System.Windows.Forms.Label()
        Me.Oef38 = New System.Windows.Forms.Label()
        Me.Oef37 = New System.Windows.Forms.Label()
        Me.Oef30 = New System.Windows.Forms.Label()
        Me.Oef29 = New System.Windows.Forms.Label()
        Me.Oef28 = New System.Windows.Forms.Label()
        Me.Oef27 = New System.Windows.Forms.Label()
        Me.Oef20 = New System.Windows.Forms.Label()
        Me.Oef19 = New System.Windows.Forms.Label()
        Me.Oef18 = New System.Windows.Forms.Label()
        Me.Oef17 = New System.Windows.Forms.Label()
        Me.Oef10 = New System.Windows.Forms.Label()
        Me.Oef9 = New System.Windows.Forms.Label()
        Me.Oef8 = New System.Windows.Forms.Label()
        Me.Oef7 = New System.Windows.Forms.Label()
        Me.Oef36 = New System.Windows.Forms.Label()
        Me.Oef35 = New System.Windows.Forms.Label()
        Me.Oef34 = New System.Windows.Forms.Label()
        Me.Oef33 = New System.Windows.Forms.Label()
        Me.Oef32 = New System.Windows.Forms.Label()
        Me.Oef26 = New System.Windows.Forms.Label()
        Me.Oef25 = New System.Windows.Forms.Label()
        Me.Oef24 = New System.Windows.Forms.Label()
        Me.Oef23 = New System.Windows.Forms.Label()
        Me.Oef22 = New System.Windows.Forms.Label()
        Me.Oef16 = New System.Windows.Forms.Label()
        Me.Oef15 = New System.Windows.Forms.Label()
        Me.Oef14 = New System.Windows.Forms.Label()
        Me.Oef13 = New System.Windows.Forms.Label()
        Me.Oef12 = New System.Windows.Forms.Label()
        Me.Oef6 = New System.Windows.Forms.Label()
        Me.Oef5 = New System.Windows.Forms.Label()
        Me.Oef4 = New System.Windows.Forms.Label()
        Me.Oef3 = New System.Windows.Forms.Label()
        Me.Oef2 = New System.Windows.Forms.Label()
        Me.Oef31 = New System.Windows.Forms.Label()
        Me.Oef21 = New System.Windows.Forms.Label()
        Me.Oef11 = New System.Windows.Forms.Label()
        Me.Oef1 = New System.Windows.Forms.Label()
        Me.fout1c = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.hulp4 = New System.Windows.Forms.Label()
        Me.hulp3 = New System.Windows.Forms.Label()
        Me.hulp2 = New System.Windows.Forms.Label()
        Me.hulp1 = New System.Windows.Forms.Label()
        Me.goed1c = New System.Windows.Forms.PictureBox()
        Me.goed2c = New System.Windows.Forms.PictureBox()
        Me.goed3c = New System.Windows.Forms.PictureBox()
        Me.Panel3a = New System.Windows.Forms.Panel()
        Me.hon = New System.Windows.Forms.Label()
        Me.een = New System.Windows.Forms.Label()
        Me.tien = New System.Windows.Forms.Label()
        Me.som1b = New System.Windows.Forms.Label()
        Me.som1a = New System.Windows.Forms.Label()
        Me.raad3a = New System.Windows.Forms.Label()
        Me.raad2a = New System.Windows.Forms.Label()
        Me.raad1a = New System.Windows.Forms.Label()
        Me.info1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1a = New System.Windows.Forms.Panel()
        Me.fout1 = New System.Windows.Forms.PictureBox()
        Me.vb1 = New System.Windows.Forms.Label()
        Me.goed3 = New System.Windows.Forms.PictureBox()
        Me.goed2 = New System.Windows.Forms.PictureBox()
        Me.goed1 = New System.Windows.Forms.PictureBox()
        Me.lb10a2 = New System.Windows.Forms.Label()
        Me.lb10a3 = New System.Windows.Forms.Label()
        Me.lb10a1 = New System.Windows.Forms.Label()
        Me.lb9a2 = New System.Windows.Forms.Label()
        Me.lb9a3 = New System.Windows.Forms.Label()
        Me.lb9a1 = New System.Windows.Forms.Label()
        Me.lb8a2 = New System.Windows.Forms.Label()
        Me.lb8a3 = New System.Windows.Forms.Label()
        Me.lb8a1 = New System.Windows.Forms.Label()
        Me.lb7a2 = New System.Windows.Forms.Label()
        Me.lb7a3 = New System.Windows.Forms.Label()
        Me.lb7a1 = New System.Windows.Forms.Label()
        Me.lb6a2 = New System.Windows.Forms.Label()
        Me.lb6a3 = New System.Windows.Forms.Label()
        Me.lb6a1 = New System.Windows.Forms.Label()
        Me.lb5a2 = New System.Windows.Forms.Label()
        Me.lb5a3 = New System.Windows.Forms.Label()
        Me.lb5a1 = New System.Windows.Forms.Label()
        Me.lb4a2 = New System.Windows.Forms.Label()
        Me.lb4a3 = New System.Windows.Forms.Label()
        Me.lb4a1 = New System.Windows.Forms.Label()
        Me.lb3a2 = New System.Windows.Forms.Label()
        Me.lb3a3 = New System.Windows.Forms.Label()
        Me.lb3a1 = New System.Windows.Forms.Label()
        Me.lb2a2 = New System.Windows.Forms.Label()
        Me.lb2a3 = New System.Windows.Forms.Label()
        Me.lb2a1 = New System.Windows.Forms.Label()
        Me.lb1a2 = New System.Windows.Forms.Label()
        Me.lb1a3 = New System.Windows.Forms.Label()
        Me.lb1a1 = New System.Windows.Forms.Label()
        Me.lb4a = New System.Windows.Forms.Label()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb6a = New System.Windows.Forms.Label()
        Me.lb5a = New System.Windows.Forms.Label()
        Me.lb10a = New System.Windows.Forms.Label()
        Me.lb9a = New System.Windows.Forms.Label()
        Me.lb8a = New System.Windows.Forms.Label()
        Me.lb7a = New System.Windows.Forms.Label()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb1a = New System.Windows.Forms.Label()
        Me.lb16 = New System.Windows.Forms.Label()
        Me.info = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel01a = New System.Windows.Forms.Panel()
        Me.Panel1a2 = New System.Windows.Forms.Panel()
        Me.een2 = New System.Windows.Forms.Label()
        Me.stok2a = New System.Windows.Forms.Label()
        Me.stok1a = New System.Windows.Forms.Label()
        Me.Panel1b = New System.Windows.Forms.Panel()
        Me.tien1b = New System.Windows.Forms.Label()
        Me.een10b = New System.Windows.Forms.Label()
        Me.een2b = New System.Windows.Forms.Label()
        Me.een8b = New System.Windows.Forms.Label()
        Me.een4b = New System.Windows.Forms.Label()
        Me.een6b = New System.Windows.Forms.Label()
        Me.een5b = New System.Windows.Forms.Label()
        Me.een7b = New System.Windows.Forms.Label()
        Me.een3b = New System.Windows.Forms.Label()
        Me.een9b = New System.Windows.Forms.Label()
        Me.tien4b = New System.Windows.Forms.Label()
        Me.tien3b = New System.Windows.Forms.Label()
        Me.tien2b = New System.Windows.Forms.Label()
        Me.tien5b = New System.Windows.Forms.Label()
        Me.een1b = New System.Windows.Forms.Label()
        Me.tien9b = New System.Windows.Forms.Label()
        Me.tien8b = New System.Windows.Forms.Label()
        Me.tien6b = New System.Windows.Forms.Label()
        Me.tien7b = New System.Windows.Forms.Label()
        Me.tien10b = New System.Windows.Forms.Label()
        Me.Panel1c = New System.Windows.Forms.Panel()
        Me.tien1a = New System.Windows.Forms.Label()
        Me.een2a = New System.Windows.Forms.Label()
        Me.een10a = New System.Windows.Forms.Label()
        Me.een8a = New System.Windows.Forms.Label()
        Me.een9a = New System.Windows.Forms.Label()
        Me.een7a = New System.Windows.Forms.Label()
        Me.een5a = New System.Windows.Forms.Label()
        Me.een6a = New System.Windows.Forms.Label()
        Me.een3a = New System.Windows.Forms.Label()
        Me.een4a = New System.Windows.Forms.Label()
        Me.tien2a = New System.Windows.Forms.Label()
        Me.een1a = New System.Windows.Forms.Label()
        Me.tien3a = New System.Windows.Forms.Label()
        Me.tien9a = New System.Windows.Forms.Label()
        Me.tien8a = New System.Windows.Forms.Label()
        Me.tien6a = New System.Windows.Forms.Label()
        Me.tien7a = New System.Windows.Forms.Label()
        Me.tien5a = New System.Windows.Forms.Label()
        Me.tien4a = New System.Windows.Forms.Label()
        Me.tien10a = New System.Windows.Forms.Label()
        Me.raam2 = New System.Windows.Forms.Label()
        Me.raam3 = New System.Windows.Forms.Label()
        Me.raam1 = New System.Windows.Forms.Label()
        Me.raam4 = New System.Windows.Forms.Label()
        Me.streep2 = New System.Windows.Forms.Label()
        Me.streep1 = New System.Windows.Forms.Label()
        Me.en4 = New System.Windows.Forms.Label()
        Me.en3 = New System.Windows.Forms.Label()
        Me.vb1a = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.vb1b = New System.Windows.Forms.Panel()
        Me.raad3x = New System.Windows.Forms.Label()
        Me.raad4x = New System.Windows.Forms.Label()
        Me.raad1x = New System.Windows.Forms.Label()
        Me.raadx = New System.Windows.Forms.Label()
        Me.stok2c = New System.Windows.Forms.Label()
        Me.stok1c = New System.Windows.Forms.Label()
        Me.een5 = New System.Windows.Forms.Label()
        Me.stok4b = New System.Windows.Forms.Label()
        Me.stok2b = New System.Windows.Forms.Label()
        Me.stok3b = New System.Windows.Forms.Label()
        Me.stok1b = New System.Windows.Forms.Label()
        Me.Panel1b3 = New System.Windows.Forms.Panel()
        Me.een3x = New System.Windows.Forms.Label()
        Me.tien3 = New System.Windows.Forms.Label()
        Me.Panel1b2 = New System.Windows.Forms.Panel()
        Me.een2x = New System.Windows.Forms.Label()
        Me.tien2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.een3 = New System.Windows.Forms.Label()
        Me.een4 = New System.Windows.Forms.Label()
        Me.gelijk1 = New System.Windows.Forms.Label()
        Me.en2 = New System.Windows.Forms.Label()
        Me.Panel1b1 = New System.Windows.Forms.Panel()
        Me.someen1 = New System.Windows.Forms.Label()
        Me.somtien1 = New System.Windows.Forms.Label()
        Me.Panel1a1 = New System.Windows.Forms.Panel()
        Me.een1 = New System.Windows.Forms.Label()
        Me.tien1 = New System.Windows.Forms.Label()
        Me.goed3a = New System.Windows.Forms.PictureBox()
        Me.goed1a = New System.Windows.Forms.PictureBox()
        Me.goed2a = New System.Windows.Forms.PictureBox()
        Me.fout1a = New System.Windows.Forms.PictureBox()
        Me.en1 = New System.Windows.Forms.Label()
        Me.Panel01b = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.somE2 = New System.Windows.Forms.Label()
        Me.somT2 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.E2a = New System.Windows.Forms.Label()
        Me.T2a = New System.Windows.Forms.Label()
        Me.E2b = New System.Windows.Forms.Label()
        Me.T2b = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.is1 = New System.Windows.Forms.Label()
        Me.ook = New System.Windows.Forms.Label()
        Me.dus = New System.Windows.Forms.Label()
        Me.oef = New System.Windows.Forms.Label()
        Me.weet = New System.Windows.Forms.Label()
        Me.fout1b = New System.Windows.Forms.PictureBox()
        Me.goed1b = New System.Windows.Forms.PictureBox()
        Me.goed2b = New System.Windows.Forms.PictureBox()
        Me.goed3b = New System.Windows.Forms.PictureBox()
        Me.Panel2a6 = New System.Windows.Forms.Panel()
        Me.somE3 = New System.Windows.Forms.Label()
        Me.somT3 = New System.Windows.Forms.Label()
        Me.Panel2a5 = New System.Windows.Forms.Panel()
        Me.somE1 = New System.Windows.Forms.Label()
        Me.somT1 = New System.Windows.Forms.Label()
        Me.Panel2a4 = New System.Windows.Forms.Panel()
        Me.somE4 = New System.Windows.Forms.Label()
        Me.somT4 = New System.Windows.Forms.Label()
        Me.Panel2a3 = New System.Windows.Forms.Panel()
        Me.E4a = New System.Windows.Forms.Label()
        Me.T4a = New System.Windows.Forms.Label()
        Me.E4b = New System.Windows.Forms.Label()
        Me.T4b = New System.Windows.Forms.Label()
        Me.plus3 = New System.Windows.Forms.Label()
        Me.Panel2a2 = New System.Windows.Forms.Panel()
        Me.E3a = New System.Windows.Forms.Label()
        Me.T3a = New System.Windows.Forms.Label()
        Me.E3b = New System.Windows.Forms.Label()
        Me.T3b = New System.Windows.Forms.Label()
        Me.plus2 = New System.Windows.Forms.Label()
        Me.Panel2a1 = New System.Windows.Forms.Panel()
        Me.E1a = New System.Windows.Forms.Label()
        Me.T1a = New System.Windows.Forms.Label()
        Me.E1b = New System.Windows.Forms.Label()
        Me.T1b = New System.Windows.Forms.Label()
        Me.plus1 = New System.Windows.Forms.Label()
        Me.titel = New System.Windows.Forms.Label()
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panelx = New System.Windows.Forms.Panel()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btSluit = New System.Windows.Forms.Button()
        Me.Raad = New System.Windows.Forms.Label()
        Me.Naam1 = New System.Windows.Forms.Label()
        Me.Naam4 = New System.Windows.Forms.Label()
        Me.Naam0 = New System.Windows.Forms.Label()
        Me.tbNaam = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Naam3 = New System.Windows.Forms.Label()
        Me.tbFam = New System.Windows.Forms.TextBox()
        Me.Naam5 = New System.Windows.Forms.Label()
        Me.Naam2 = New System.Windows.Forms.Label()
        Me.Panely = New System.Windows.Forms.Panel()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.voldoende = New System.Windows.Forms.Label()
        Me.auteurspanel = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.btSluiten = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel3c4.SuspendLayout()
        Me.Panel3c3.SuspendLayout()
        Me.Panel3c2.SuspendLayout()
        Me.Panel3c1.SuspendLayout()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel01a.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        Me.Panel1c.SuspendLayout()
        Me.vb1a.SuspendLayout()
        Me.vb1b.SuspendLayout()
        Me.Panel1b3.SuspendLayout()
        Me.Panel1b2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel01b.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2a6.SuspendLayout()
        Me.Panel2a5.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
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
        Me.MenuStrip1.Text = "Menu"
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
        Me.mn1.Size = New System.Drawing.Size(586, 22)
        Me.mn1.Text = "1.  Optellingen zoals  8 + 7  in    t w e e    stappen oplossen  met grafische " & _
    "voorstelling."
        '
        'mn2
        '
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(586, 22)
        Me.mn2.Text = "2.  Optellingen zoals  38 + 7  in    t w e e    stappen oplossen  met grafisch" & _
    "e voorstelling."
        '
        'mn3
        '
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(586, 22)
        Me.mn3.Text = "3.  Sommen zoals 78 + 5  in twee stappen oplossen zonder grafische voorstelling." & _
    ""
        '
        'mn4
        '
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(586, 22)
        Me.mn4.Text = "4.  Bij sommen zoals 45 + 8   de  groep tussenbewerkingen aanklikken."
        '
        'mn5
        '
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(586, 22)
        Me.mn5.Text = "5.  Bij sommen zoals 45 + 7  de uitkomsten aanklikken."
        '
        'mn6
        '
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(586, 22)
        Me.mn6.Text = "6.  Sommen zoals 76  + 5  en  5 + 76  invullen in een reeks van 40 oefeningen. "
        '
        'mnStop
        '
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(586, 22)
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
        'btStop
        '
        Me.btStop.AutoSize = True
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(875, 630)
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
        Me.goedx.Location = New System.Drawing.Point(902, 647)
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
        Me.foutx.Location = New System.Drawing.Point(921, 647)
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
        Me.auteur1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Klik.Location = New System.Drawing.Point(912, 118)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 444)
        Me.Klik.TabIndex = 4353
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
        Me.KlikX.Size = New System.Drawing.Size(61, 440)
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
        Me.Klik9.Location = New System.Drawing.Point(2, 354)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik8.Location = New System.Drawing.Point(2, 310)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik7.Location = New System.Drawing.Point(2, 266)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik6.Location = New System.Drawing.Point(2, 222)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik5.Location = New System.Drawing.Point(2, 178)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik4.Location = New System.Drawing.Point(2, 134)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik3.Location = New System.Drawing.Point(2, 90)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik2.Location = New System.Drawing.Point(2, 46)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik1.Size = New System.Drawing.Size(61, 44)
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
        Me.Klik0.Location = New System.Drawing.Point(2, 398)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 44)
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
        Me.lbKlik.Location = New System.Drawing.Point(895, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(95, 80)
        Me.lbKlik.TabIndex = 4352
        Me.lbKlik.Text = "Klik op het juiste cijfer."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad3.Location = New System.Drawing.Point(10, 575)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TabIndex = 4361
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Purple
        Me.raad2.Location = New System.Drawing.Point(10, 575)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TabIndex = 4360
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 575)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TabIndex = 4359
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
        Me.raad0.TabIndex = 4358
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer4000
        '
        Me.Timer4000.Interval = 4000
        '
        'raad4
        '
        Me.raad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4.Cursor = System.Windows.Forms.Cursors.No
        Me.raad4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4.ForeColor = System.Drawing.Color.Black
        Me.raad4.Location = New System.Drawing.Point(10, 575)
        Me.raad4.Name = "raad4"
        Me.raad4.Size = New System.Drawing.Size(980, 50)
        Me.raad4.TabIndex = 4372
        Me.raad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4.Visible = False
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
        'audio
        '
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4373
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
        Me.punten.Size = New System.Drawing.Size(848, 41)
        Me.punten.TabIndex = 4389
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
        Me.lbTel7.Location = New System.Drawing.Point(398, 3)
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
        Me.Label54.Location = New System.Drawing.Point(252, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
