<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TminT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TminT))
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.btStop = New System.Windows.Forms.Button
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.webstek = New System.Windows.Forms.Label
        Me.Klik = New System.Windows.Forms.Panel
        Me.KlikX = New System.Windows.Forms.Label
        Me.Klik9 = New System.Windows.Forms.Label
        Me.Klik8 = New System.Windows.Forms.Label
        Me.Klik7 = New System.Windows.Forms.Label
        Me.Klik6 = New System.Windows.Forms.Label
        Me.Klik5 = New System.Windows.Forms.Label
        Me.Klik4 = New System.Windows.Forms.Label
        Me.Klik3 = New System.Windows.Forms.Label
        Me.Klik2 = New System.Windows.Forms.Label
        Me.Klik1 = New System.Windows.Forms.Label
        Me.Klik0 = New System.Windows.Forms.Label
        Me.lbKlik = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1a = New System.Windows.Forms.Panel
        Me.fout1 = New System.Windows.Forms.PictureBox
        Me.goed3 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.lb10a2 = New System.Windows.Forms.Label
        Me.lb10a3 = New System.Windows.Forms.Label
        Me.lb10a1 = New System.Windows.Forms.Label
        Me.lb9a2 = New System.Windows.Forms.Label
        Me.lb9a3 = New System.Windows.Forms.Label
        Me.lb9a1 = New System.Windows.Forms.Label
        Me.lb8a2 = New System.Windows.Forms.Label
        Me.lb8a3 = New System.Windows.Forms.Label
        Me.lb8a1 = New System.Windows.Forms.Label
        Me.lb7a2 = New System.Windows.Forms.Label
        Me.lb7a3 = New System.Windows.Forms.Label
        Me.lb7a1 = New System.Windows.Forms.Label
        Me.lb6a2 = New System.Windows.Forms.Label
        Me.lb6a3 = New System.Windows.Forms.Label
        Me.lb6a1 = New System.Windows.Forms.Label
        Me.lb5a2 = New System.Windows.Forms.Label
        Me.lb5a3 = New System.Windows.Forms.Label
        Me.lb5a1 = New System.Windows.Forms.Label
        Me.lb4a2 = New System.Windows.Forms.Label
        Me.lb4a3 = New System.Windows.Forms.Label
        Me.lb4a1 = New System.Windows.Forms.Label
        Me.lb3a2 = New System.Windows.Forms.Label
        Me.lb3a3 = New System.Windows.Forms.Label
        Me.lb3a1 = New System.Windows.Forms.Label
        Me.lb2a2 = New System.Windows.Forms.Label
        Me.lb2a3 = New System.Windows.Forms.Label
        Me.lb2a1 = New System.Windows.Forms.Label
        Me.lb1a2 = New System.Windows.Forms.Label
        Me.lb1a3 = New System.Windows.Forms.Label
        Me.lb1a1 = New System.Windows.Forms.Label
        Me.lb4a = New System.Windows.Forms.Label
        Me.lb3a = New System.Windows.Forms.Label
        Me.lb6a = New System.Windows.Forms.Label
        Me.lb5a = New System.Windows.Forms.Label
        Me.lb10a = New System.Windows.Forms.Label
        Me.lb9a = New System.Windows.Forms.Label
        Me.lb8a = New System.Windows.Forms.Label
        Me.lb7a = New System.Windows.Forms.Label
        Me.lb2a = New System.Windows.Forms.Label
        Me.lb1a = New System.Windows.Forms.Label
        Me.lb16 = New System.Windows.Forms.Label
        Me.info = New System.Windows.Forms.Label
        Me.lb7 = New System.Windows.Forms.Label
        Me.lb14 = New System.Windows.Forms.Label
        Me.lb6 = New System.Windows.Forms.Label
        Me.lb8 = New System.Windows.Forms.Label
        Me.lb9 = New System.Windows.Forms.Label
        Me.lb15 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb10 = New System.Windows.Forms.Label
        Me.lb11 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lb5 = New System.Windows.Forms.Label
        Me.lb12 = New System.Windows.Forms.Label
        Me.lb13 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel2a = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.is1 = New System.Windows.Forms.Label
        Me.ook = New System.Windows.Forms.Label
        Me.dus = New System.Windows.Forms.Label
        Me.oef = New System.Windows.Forms.Label
        Me.weet = New System.Windows.Forms.Label
        Me.fout1b = New System.Windows.Forms.PictureBox
        Me.goed1b = New System.Windows.Forms.PictureBox
        Me.goed2b = New System.Windows.Forms.PictureBox
        Me.goed3b = New System.Windows.Forms.PictureBox
        Me.Panel2a6 = New System.Windows.Forms.Panel
        Me.somE2 = New System.Windows.Forms.Label
        Me.somT2 = New System.Windows.Forms.Label
        Me.Panel2a5 = New System.Windows.Forms.Panel
        Me.somE1 = New System.Windows.Forms.Label
        Me.somT1 = New System.Windows.Forms.Label
        Me.Panel2a4 = New System.Windows.Forms.Panel
        Me.somE3 = New System.Windows.Forms.Label
        Me.somT3 = New System.Windows.Forms.Label
        Me.Panel2a3 = New System.Windows.Forms.Panel
        Me.E3 = New System.Windows.Forms.Label
        Me.T3 = New System.Windows.Forms.Label
        Me.E4 = New System.Windows.Forms.Label
        Me.T4 = New System.Windows.Forms.Label
        Me.plus3 = New System.Windows.Forms.Label
        Me.Panel2a2 = New System.Windows.Forms.Panel
        Me.T1 = New System.Windows.Forms.Label
        Me.plus2 = New System.Windows.Forms.Label
        Me.T2 = New System.Windows.Forms.Label
        Me.Panel2a1 = New System.Windows.Forms.Panel
        Me.E1 = New System.Windows.Forms.Label
        Me.plus1 = New System.Windows.Forms.Label
        Me.E2 = New System.Windows.Forms.Label
        Me.Panel2b = New System.Windows.Forms.Panel
        Me.stok2a = New System.Windows.Forms.Label
        Me.stok1a = New System.Windows.Forms.Label
        Me.gelijk1 = New System.Windows.Forms.Label
        Me.en2 = New System.Windows.Forms.Label
        Me.Panel1b1 = New System.Windows.Forms.Panel
        Me.someen1 = New System.Windows.Forms.Label
        Me.somtien1 = New System.Windows.Forms.Label
        Me.Panel1a2 = New System.Windows.Forms.Panel
        Me.een2 = New System.Windows.Forms.Label
        Me.tien2 = New System.Windows.Forms.Label
        Me.Panel1a1 = New System.Windows.Forms.Panel
        Me.een1 = New System.Windows.Forms.Label
        Me.tien1 = New System.Windows.Forms.Label
        Me.goed3a = New System.Windows.Forms.PictureBox
        Me.goed1a = New System.Windows.Forms.PictureBox
        Me.goed2a = New System.Windows.Forms.PictureBox
        Me.fout1a = New System.Windows.Forms.PictureBox
        Me.en1 = New System.Windows.Forms.Label
        Me.Panel1b = New System.Windows.Forms.Panel
        Me.tien1b = New System.Windows.Forms.Label
        Me.een10b = New System.Windows.Forms.Label
        Me.een2b = New System.Windows.Forms.Label
        Me.een8b = New System.Windows.Forms.Label
        Me.een4b = New System.Windows.Forms.Label
        Me.een6b = New System.Windows.Forms.Label
        Me.een5b = New System.Windows.Forms.Label
        Me.een7b = New System.Windows.Forms.Label
        Me.een3b = New System.Windows.Forms.Label
        Me.een9b = New System.Windows.Forms.Label
        Me.tien4b = New System.Windows.Forms.Label
        Me.tien3b = New System.Windows.Forms.Label
        Me.tien2b = New System.Windows.Forms.Label
        Me.tien5b = New System.Windows.Forms.Label
        Me.een1b = New System.Windows.Forms.Label
        Me.tien9b = New System.Windows.Forms.Label
        Me.tien8b = New System.Windows.Forms.Label
        Me.tien6b = New System.Windows.Forms.Label
        Me.tien7b = New System.Windows.Forms.Label
        Me.tien10b = New System.Windows.Forms.Label
        Me.Panel1c = New System.Windows.Forms.Panel
        Me.tien1a = New System.Windows.Forms.Label
        Me.een2a = New System.Windows.Forms.Label
        Me.een10a = New System.Windows.Forms.Label
        Me.een8a = New System.Windows.Forms.Label
        Me.een9a = New System.Windows.Forms.Label
        Me.een7a = New System.Windows.Forms.Label
        Me.een5a = New System.Windows.Forms.Label
        Me.een6a = New System.Windows.Forms.Label
        Me.een3a = New System.Windows.Forms.Label
        Me.een4a = New System.Windows.Forms.Label
        Me.tien2a = New System.Windows.Forms.Label
        Me.een1a = New System.Windows.Forms.Label
        Me.tien3a = New System.Windows.Forms.Label
        Me.tien9a = New System.Windows.Forms.Label
        Me.tien8a = New System.Windows.Forms.Label
        Me.tien6a = New System.Windows.Forms.Label
        Me.tien7a = New System.Windows.Forms.Label
        Me.tien5a = New System.Windows.Forms.Label
        Me.tien4a = New System.Windows.Forms.Label
        Me.tien10a = New System.Windows.Forms.Label
        Me.raad3 = New System.Windows.Forms.Label
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.raad0 = New System.Windows.Forms.Label
        Me.Timer3000 = New System.Windows.Forms.Timer(Me.components)
        Me.raad4 = New System.Windows.Forms.Label
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.ProcessRapport = New System.Diagnostics.Process
        Me.punten = New System.Windows.Forms.Panel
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
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel03 = New System.Windows.Forms.Panel
        Me.Panel3c4 = New System.Windows.Forms.Panel
        Me.Is40 = New System.Windows.Forms.Label
        Me.Is39 = New System.Windows.Forms.Label
        Me.Is38 = New System.Windows.Forms.Label
        Me.Is37 = New System.Windows.Forms.Label
        Me.Is36 = New System.Windows.Forms.Label
        Me.Is35 = New System.Windows.Forms.Label
        Me.Is34 = New System.Windows.Forms.Label
        Me.Is33 = New System.Windows.Forms.Label
        Me.Is32 = New System.Windows.Forms.Label
        Me.Is31 = New System.Windows.Forms.Label
        Me.Panel3c3 = New System.Windows.Forms.Panel
        Me.Is30 = New System.Windows.Forms.Label
        Me.Is29 = New System.Windows.Forms.Label
        Me.Is28 = New System.Windows.Forms.Label
        Me.Is27 = New System.Windows.Forms.Label
        Me.Is26 = New System.Windows.Forms.Label
        Me.Is25 = New System.Windows.Forms.Label
        Me.Is24 = New System.Windows.Forms.Label
        Me.Is23 = New System.Windows.Forms.Label
        Me.Is22 = New System.Windows.Forms.Label
        Me.Is21 = New System.Windows.Forms.Label
        Me.Panel3c2 = New System.Windows.Forms.Panel
        Me.Is20 = New System.Windows.Forms.Label
        Me.Is19 = New System.Windows.Forms.Label
        Me.Is18 = New System.Windows.Forms.Label
        Me.Is17 = New System.Windows.Forms.Label
        Me.Is16 = New System.Windows.Forms.Label
        Me.Is15 = New System.Windows.Forms.Label
        Me.Is14 = New System.Windows.Forms.Label
        Me.Is13 = New System.Windows.Forms.Label
        Me.Is12 = New System.Windows.Forms.Label
        Me.Is11 = New System.Windows.Forms.Label
        Me.Panel3c1 = New System.Windows.Forms.Panel
        Me.Is10 = New System.Windows.Forms.Label
        Me.Is9 = New System.Windows.Forms.Label
        Me.Is8 = New System.Windows.Forms.Label
        Me.Is7 = New System.Windows.Forms.Label
        Me.Is6 = New System.Windows.Forms.Label
        Me.Is5 = New System.Windows.Forms.Label
        Me.Is4 = New System.Windows.Forms.Label
        Me.Is3 = New System.Windows.Forms.Label
        Me.Is2 = New System.Windows.Forms.Label
        Me.Is01 = New System.Windows.Forms.Label
        Me.Oef40 = New System.Windows.Forms.Label
        Me.Oef39 = New System.Windows.Forms.Label
        Me.Oef38 = New System.Windows.Forms.Label
        Me.Oef37 = New System.Windows.Forms.Label
        Me.Oef30 = New System.Windows.Forms.Label
        Me.Oef29 = New System.Windows.Forms.Label
        Me.Oef28 = New System.Windows.Forms.Label
        Me.Oef27 = New System.Windows.Forms.Label
        Me.Oef20 = New System.Windows.Forms.Label
        Me.Oef19 = New System.Windows.Forms.Label
        Me.Oef18 = New System.Windows.Forms.Label
        Me.Oef17 = New System.Windows.Forms.Label
        Me.Oef10 = New System.Windows.Forms.Label
        Me.Oef9 = New System.Windows.Forms.Label
        Me.Oef8 = New System.Windows.Forms.Label
        Me.Oef7 = New System.Windows.Forms.Label
        Me.Oef36 = New System.Windows.Forms.Label
        Me.Oef35 = New System.Windows.Forms.Label
        Me.Oef34 = New System.Windows.Forms.Label
        Me.Oef33 = New System.Windows.Forms.Label
        Me.Oef32 = New System.Windows.Forms.Label
        Me.Oef26 = New System.Windows.Forms.Label
        Me.Oef25 = New System.Windows.Forms.Label
        Me.Oef24 = New System.Windows.Forms.Label
        Me.Oef23 = New System.Windows.Forms.Label
        Me.Oef22 = New System.Windows.Forms.Label
        Me.Oef16 = New System.Windows.Forms.Label
        Me.Oef15 = New System.Windows.Forms.Label
        Me.Oef14 = New System.Windows.Forms.Label
        Me.Oef13 = New System.Windows.Forms.Label
        Me.Oef12 = New System.Windows.Forms.Label
        Me.Oef6 = New System.Windows.Forms.Label
        Me.Oef5 = New System.Windows.Forms.Label
        Me.Oef4 = New System.Windows.Forms.Label
        Me.Oef3 = New System.Windows.Forms.Label
        Me.Oef2 = New System.Windows.Forms.Label
        Me.Oef31 = New System.Windows.Forms.Label
        Me.Oef21 = New System.Windows.Forms.Label
        Me.Oef11 = New System.Windows.Forms.Label
        Me.Oef1 = New System.Windows.Forms.Label
        Me.fout1c = New System.Windows.Forms.PictureBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.hulp4 = New System.Windows.Forms.Label
        Me.hulp3 = New System.Windows.Forms.Label
        Me.hulp2 = New System.Windows.Forms.Label
        Me.hulp1 = New System.Windows.Forms.Label
        Me.goed1c = New System.Windows.Forms.PictureBox
        Me.goed2c = New System.Windows.Forms.PictureBox
        Me.goed3c = New System.Windows.Forms.PictureBox
        Me.Panel3a = New System.Windows.Forms.Panel
        Me.hon = New System.Windows.Forms.Label
        Me.een = New System.Windows.Forms.Label
        Me.tien = New System.Windows.Forms.Label
        Me.som1b = New System.Windows.Forms.Label
        Me.som1a = New System.Windows.Forms.Label
        Me.raad3a = New System.Windows.Forms.Label
        Me.raad2a = New System.Windows.Forms.Label
        Me.raad1a = New System.Windows.Forms.Label
        Me.info1 = New System.Windows.Forms.Label
        Me.titel1 = New System.Windows.Forms.Label
        Me.auteurspanel = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.btSluiten = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.naampanel = New System.Windows.Forms.Panel
        Me.tijd = New System.Windows.Forms.Label
        Me.tempo = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panelx = New System.Windows.Forms.Panel
        Me.btOK = New System.Windows.Forms.Button
        Me.btSluit = New System.Windows.Forms.Button
        Me.Raad = New System.Windows.Forms.Label
        Me.Naam1 = New System.Windows.Forms.Label
        Me.Naam4 = New System.Windows.Forms.Label
        Me.Naam0 = New System.Windows.Forms.Label
        Me.tbNaam = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Naam3 = New System.Windows.Forms.Label
        Me.tbFam = New System.Windows.Forms.TextBox
        Me.Naam5 = New System.Windows.Forms.Label
        Me.Naam2 = New System.Windows.Forms.Label
        Me.Panely = New System.Windows.Forms.Panel
        Me.pic = New System.Windows.Forms.PictureBox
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
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel2a.SuspendLayout()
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
        Me.Panel2b.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1b.SuspendLayout()
        Me.Panel1c.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.auteurspanel.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(734, 22)
        Me.mn1.Text = "1.  Sommen zoals 60 - 20  koppelen aan de corresponderende sommen 6 - 2."
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(734, 22)
        Me.mn2.Text = "2.  Sommen zoals 50 - 30  oplossen in associatie met de corresponderende som 5 - 3."
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(734, 22)
        Me.mn3.Text = "3.  Bij sommen zoals 80 - 30  met grafische voorstelling  de uitkomst invullen."
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(734, 22)
        Me.mn4.Text = "4.  Bij sommen zoals 87 - 30  met grafische voorstelling  de uitkomst invullen."
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(734, 22)
        Me.mn5.Text = "5.  Sommen zoals 80 - 20  en  57 - 30  koppelen aan de uitkomst."
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(734, 22)
        Me.mn6.Text = "6.  Sommen zoals 50 - 30  invullen in een reeks van 40 oefeningen."
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(734, 22)
        Me.mn7.Text = "7.  Sommen zoals 57 - 30  invullen in een reeks van 40 oefeningen."
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(734, 22)
        Me.mnStop.Text = "     Stoppen"
        Me.mnInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnAuteur, Me.Rapport, Me.mnWebstek})
        Me.mnInfo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnInfo.Name = "mnInfo"
        Me.mnInfo.Size = New System.Drawing.Size(50, 23)
        Me.mnInfo.Text = "Info"
        Me.mnAuteur.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnAuteur.Name = "mnAuteur"
        Me.mnAuteur.Size = New System.Drawing.Size(188, 22)
        Me.mnAuteur.Text = "Auteur"
        Me.Rapport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rapport.Name = "Rapport"
        Me.Rapport.Size = New System.Drawing.Size(188, 22)
        Me.Rapport.Text = "Rapport"
        Me.mnWebstek.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnWebstek.Name = "mnWebstek"
        Me.mnWebstek.Size = New System.Drawing.Size(188, 22)
        Me.mnWebstek.Text = "Webstek  CYRONO"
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
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(902, 649)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4312
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(921, 649)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
        Me.Timer100.Enabled = True
        Me.Timer1500.Interval = 1500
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
        Me.Klik.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik.Location = New System.Drawing.Point(912, 115)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 444)
        Me.Klik.TabIndex = 4353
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
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(886, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TabIndex = 4352
        Me.lbKlik.Text = "Klik op het juiste cijfer."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel1a)
        Me.Panel1.Controls.Add(Me.lb10a2)
        Me.Panel1.Controls.Add(Me.lb10a3)
        Me.Panel1.Controls.Add(Me.lb10a1)
        Me.Panel1.Controls.Add(Me.lb9a2)
        Me.Panel1.Controls.Add(Me.lb9a3)
        Me.Panel1.Controls.Add(Me.lb9a1)
        Me.Panel1.Controls.Add(Me.lb8a2)
        Me.Panel1.Controls.Add(Me.lb8a3)
        Me.Panel1.Controls.Add(Me.lb8a1)
        Me.Panel1.Controls.Add(Me.lb7a2)
        Me.Panel1.Controls.Add(Me.lb7a3)
        Me.Panel1.Controls.Add(Me.lb7a1)
        Me.Panel1.Controls.Add(Me.lb6a2)
        Me.Panel1.Controls.Add(Me.lb6a3)
        Me.Panel1.Controls.Add(Me.lb6a1)
        Me.Panel1.Controls.Add(Me.lb5a2)
        Me.Panel1.Controls.Add(Me.lb5a3)
        Me.Panel1.Controls.Add(Me.lb5a1)
        Me.Panel1.Controls.Add(Me.lb4a2)
        Me.Panel1.Controls.Add(Me.lb4a3)
        Me.Panel1.Controls.Add(Me.lb4a1)
        Me.Panel1.Controls.Add(Me.lb3a2)
        Me.Panel1.Controls.Add(Me.lb3a3)
        Me.Panel1.Controls.Add(Me.lb3a1)
        Me.Panel1.Controls.Add(Me.lb2a2)
        Me.Panel1.Controls.Add(Me.lb2a3)
        Me.Panel1.Controls.Add(Me.lb2a1)
        Me.Panel1.Controls.Add(Me.lb1a2)
        Me.Panel1.Controls.Add(Me.lb1a3)
        Me.Panel1.Controls.Add(Me.lb1a1)
        Me.Panel1.Controls.Add(Me.lb4a)
        Me.Panel1.Controls.Add(Me.lb3a)
        Me.Panel1.Controls.Add(Me.lb6a)
        Me.Panel1.Controls.Add(Me.lb5a)
        Me.Panel1.Controls.Add(Me.lb10a)
        Me.Panel1.Controls.Add(Me.lb9a)
        Me.Panel1.Controls.Add(Me.lb8a)
        Me.Panel1.Controls.Add(Me.lb7a)
        Me.Panel1.Controls.Add(Me.lb2a)
        Me.Panel1.Controls.Add(Me.lb1a)
        Me.Panel1.Controls.Add(Me.lb16)
        Me.Panel1.Controls.Add(Me.info)
        Me.Panel1.Controls.Add(Me.lb7)
        Me.Panel1.Controls.Add(Me.lb14)
        Me.Panel1.Controls.Add(Me.lb6)
        Me.Panel1.Controls.Add(Me.lb8)
        Me.Panel1.Controls.Add(Me.lb9)
        Me.Panel1.Controls.Add(Me.lb15)
        Me.Panel1.Controls.Add(Me.lb2)
        Me.Panel1.Controls.Add(Me.lb10)
        Me.Panel1.Controls.Add(Me.lb11)
        Me.Panel1.Controls.Add(Me.lb3)
        Me.Panel1.Controls.Add(Me.lb4)
        Me.Panel1.Controls.Add(Me.lb5)
        Me.Panel1.Controls.Add(Me.lb12)
        Me.Panel1.Controls.Add(Me.lb13)
        Me.Panel1.Controls.Add(Me.lb1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1.Location = New System.Drawing.Point(13, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(976, 529)
        Me.Panel1.TabIndex = 4355
        Me.Panel1.Visible = False
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.Controls.Add(Me.fout1)
        Me.Panel1a.Controls.Add(Me.goed3)
        Me.Panel1a.Controls.Add(Me.goed2)
        Me.Panel1a.Controls.Add(Me.goed1)
        Me.Panel1a.Location = New System.Drawing.Point(526, 3)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(128, 523)
        Me.Panel1a.TabIndex = 2404
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(46, 216)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 2386
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        Me.goed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(33, 203)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(64, 64)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 2384
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        Me.goed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(33, 115)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 2383
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        Me.goed1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(33, 287)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(64, 64)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 2382
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        Me.lb10a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a2.ForeColor = System.Drawing.Color.Black
        Me.lb10a2.Location = New System.Drawing.Point(264, 457)
        Me.lb10a2.Name = "lb10a2"
        Me.lb10a2.Size = New System.Drawing.Size(260, 34)
        Me.lb10a2.TabIndex = 2403
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.Visible = False
        Me.lb10a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a3.ForeColor = System.Drawing.Color.Red
        Me.lb10a3.Location = New System.Drawing.Point(264, 491)
        Me.lb10a3.Name = "lb10a3"
        Me.lb10a3.Size = New System.Drawing.Size(260, 34)
        Me.lb10a3.TabIndex = 2402
        Me.lb10a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a3.Visible = False
        Me.lb10a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a1.ForeColor = System.Drawing.Color.Black
        Me.lb10a1.Location = New System.Drawing.Point(264, 423)
        Me.lb10a1.Name = "lb10a1"
        Me.lb10a1.Size = New System.Drawing.Size(260, 34)
        Me.lb10a1.TabIndex = 2401
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.Visible = False
        Me.lb9a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a2.ForeColor = System.Drawing.Color.Black
        Me.lb9a2.Location = New System.Drawing.Point(2, 457)
        Me.lb9a2.Name = "lb9a2"
        Me.lb9a2.Size = New System.Drawing.Size(260, 34)
        Me.lb9a2.TabIndex = 2400
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.Visible = False
        Me.lb9a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a3.ForeColor = System.Drawing.Color.Red
        Me.lb9a3.Location = New System.Drawing.Point(2, 491)
        Me.lb9a3.Name = "lb9a3"
        Me.lb9a3.Size = New System.Drawing.Size(260, 34)
        Me.lb9a3.TabIndex = 2399
        Me.lb9a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a3.Visible = False
        Me.lb9a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a1.ForeColor = System.Drawing.Color.Black
        Me.lb9a1.Location = New System.Drawing.Point(2, 423)
        Me.lb9a1.Name = "lb9a1"
        Me.lb9a1.Size = New System.Drawing.Size(260, 34)
        Me.lb9a1.TabIndex = 2398
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.Visible = False
        Me.lb8a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a2.ForeColor = System.Drawing.Color.Black
        Me.lb8a2.Location = New System.Drawing.Point(264, 352)
        Me.lb8a2.Name = "lb8a2"
        Me.lb8a2.Size = New System.Drawing.Size(260, 34)
        Me.lb8a2.TabIndex = 2397
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.Visible = False
        Me.lb8a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a3.ForeColor = System.Drawing.Color.Red
        Me.lb8a3.Location = New System.Drawing.Point(264, 386)
        Me.lb8a3.Name = "lb8a3"
        Me.lb8a3.Size = New System.Drawing.Size(260, 36)
        Me.lb8a3.TabIndex = 2396
        Me.lb8a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a3.Visible = False
        Me.lb8a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a1.ForeColor = System.Drawing.Color.Black
        Me.lb8a1.Location = New System.Drawing.Point(264, 318)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(260, 34)
        Me.lb8a1.TabIndex = 2395
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = False
        Me.lb7a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a2.ForeColor = System.Drawing.Color.Black
        Me.lb7a2.Location = New System.Drawing.Point(2, 352)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(260, 34)
        Me.lb7a2.TabIndex = 2394
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = False
        Me.lb7a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a3.ForeColor = System.Drawing.Color.Red
        Me.lb7a3.Location = New System.Drawing.Point(2, 386)
        Me.lb7a3.Name = "lb7a3"
        Me.lb7a3.Size = New System.Drawing.Size(260, 36)
        Me.lb7a3.TabIndex = 2393
        Me.lb7a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a3.Visible = False
        Me.lb7a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a1.ForeColor = System.Drawing.Color.Black
        Me.lb7a1.Location = New System.Drawing.Point(2, 318)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(260, 34)
        Me.lb7a1.TabIndex = 2392
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.Visible = False
        Me.lb6a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a2.ForeColor = System.Drawing.Color.Black
        Me.lb6a2.Location = New System.Drawing.Point(264, 247)
        Me.lb6a2.Name = "lb6a2"
        Me.lb6a2.Size = New System.Drawing.Size(260, 34)
        Me.lb6a2.TabIndex = 2391
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.Visible = False
        Me.lb6a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a3.ForeColor = System.Drawing.Color.Red
        Me.lb6a3.Location = New System.Drawing.Point(264, 281)
        Me.lb6a3.Name = "lb6a3"
        Me.lb6a3.Size = New System.Drawing.Size(260, 36)
        Me.lb6a3.TabIndex = 2390
        Me.lb6a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a3.Visible = False
        Me.lb6a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a1.ForeColor = System.Drawing.Color.Black
        Me.lb6a1.Location = New System.Drawing.Point(264, 213)
        Me.lb6a1.Name = "lb6a1"
        Me.lb6a1.Size = New System.Drawing.Size(260, 34)
        Me.lb6a1.TabIndex = 2389
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = False
        Me.lb5a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a2.ForeColor = System.Drawing.Color.Black
        Me.lb5a2.Location = New System.Drawing.Point(2, 247)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(260, 34)
        Me.lb5a2.TabIndex = 2388
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = False
        Me.lb5a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a3.ForeColor = System.Drawing.Color.Red
        Me.lb5a3.Location = New System.Drawing.Point(2, 281)
        Me.lb5a3.Name = "lb5a3"
        Me.lb5a3.Size = New System.Drawing.Size(260, 36)
        Me.lb5a3.TabIndex = 2387
        Me.lb5a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a3.Visible = False
        Me.lb5a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a1.ForeColor = System.Drawing.Color.Black
        Me.lb5a1.Location = New System.Drawing.Point(2, 213)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(260, 34)
        Me.lb5a1.TabIndex = 2386
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.Visible = False
        Me.lb4a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a2.ForeColor = System.Drawing.Color.Black
        Me.lb4a2.Location = New System.Drawing.Point(264, 142)
        Me.lb4a2.Name = "lb4a2"
        Me.lb4a2.Size = New System.Drawing.Size(260, 34)
        Me.lb4a2.TabIndex = 2385
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.Visible = False
        Me.lb4a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a3.ForeColor = System.Drawing.Color.Red
        Me.lb4a3.Location = New System.Drawing.Point(264, 176)
        Me.lb4a3.Name = "lb4a3"
        Me.lb4a3.Size = New System.Drawing.Size(260, 36)
        Me.lb4a3.TabIndex = 2384
        Me.lb4a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a3.Visible = False
        Me.lb4a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a1.ForeColor = System.Drawing.Color.Black
        Me.lb4a1.Location = New System.Drawing.Point(264, 108)
        Me.lb4a1.Name = "lb4a1"
        Me.lb4a1.Size = New System.Drawing.Size(260, 34)
        Me.lb4a1.TabIndex = 2383
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = False
        Me.lb3a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a2.ForeColor = System.Drawing.Color.Black
        Me.lb3a2.Location = New System.Drawing.Point(2, 142)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(260, 34)
        Me.lb3a2.TabIndex = 2382
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = False
        Me.lb3a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a3.ForeColor = System.Drawing.Color.Red
        Me.lb3a3.Location = New System.Drawing.Point(2, 176)
        Me.lb3a3.Name = "lb3a3"
        Me.lb3a3.Size = New System.Drawing.Size(260, 36)
        Me.lb3a3.TabIndex = 2381
        Me.lb3a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a3.Visible = False
        Me.lb3a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a1.ForeColor = System.Drawing.Color.Black
        Me.lb3a1.Location = New System.Drawing.Point(2, 108)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(260, 34)
        Me.lb3a1.TabIndex = 2380
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.Visible = False
        Me.lb2a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a2.ForeColor = System.Drawing.Color.Black
        Me.lb2a2.Location = New System.Drawing.Point(264, 37)
        Me.lb2a2.Name = "lb2a2"
        Me.lb2a2.Size = New System.Drawing.Size(260, 34)
        Me.lb2a2.TabIndex = 2379
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.Visible = False
        Me.lb2a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a3.ForeColor = System.Drawing.Color.Red
        Me.lb2a3.Location = New System.Drawing.Point(264, 71)
        Me.lb2a3.Name = "lb2a3"
        Me.lb2a3.Size = New System.Drawing.Size(260, 36)
        Me.lb2a3.TabIndex = 2378
        Me.lb2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a3.Visible = False
        Me.lb2a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a1.ForeColor = System.Drawing.Color.Black
        Me.lb2a1.Location = New System.Drawing.Point(264, 3)
        Me.lb2a1.Name = "lb2a1"
        Me.lb2a1.Size = New System.Drawing.Size(260, 34)
        Me.lb2a1.TabIndex = 2377
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = False
        Me.lb1a2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a2.ForeColor = System.Drawing.Color.Black
        Me.lb1a2.Location = New System.Drawing.Point(2, 37)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(260, 34)
        Me.lb1a2.TabIndex = 2376
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = False
        Me.lb1a3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a3.ForeColor = System.Drawing.Color.Red
        Me.lb1a3.Location = New System.Drawing.Point(2, 71)
        Me.lb1a3.Name = "lb1a3"
        Me.lb1a3.Size = New System.Drawing.Size(260, 36)
        Me.lb1a3.TabIndex = 2375
        Me.lb1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a3.Visible = False
        Me.lb1a1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a1.ForeColor = System.Drawing.Color.Black
        Me.lb1a1.Location = New System.Drawing.Point(2, 3)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(260, 34)
        Me.lb1a1.TabIndex = 2374
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.Visible = False
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(264, 108)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(260, 104)
        Me.lb4a.TabIndex = 2373
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(3, 108)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(260, 104)
        Me.lb3a.TabIndex = 2372
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(264, 213)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(260, 104)
        Me.lb6a.TabIndex = 2371
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(3, 213)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(260, 104)
        Me.lb5a.TabIndex = 2370
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb10a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(264, 423)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(260, 103)
        Me.lb10a.TabIndex = 2369
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(3, 423)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(260, 103)
        Me.lb9a.TabIndex = 2368
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(264, 318)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(260, 104)
        Me.lb8a.TabIndex = 2367
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 318)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(260, 104)
        Me.lb7a.TabIndex = 2366
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(264, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(260, 104)
        Me.lb2a.TabIndex = 2365
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(260, 104)
        Me.lb1a.TabIndex = 2364
        Me.lb1a.Text = "10 + ?   =    20"
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(814, 477)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(160, 50)
        Me.lb16.TabIndex = 2362
        Me.lb16.Text = "16"
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.ForeColor = System.Drawing.Color.Blue
        Me.info.Location = New System.Drawing.Point(655, 2)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(319, 134)
        Me.info.TabIndex = 2361
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(655, 428)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(160, 50)
        Me.lb7.TabIndex = 2360
        Me.lb7.Text = "7"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(814, 379)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(160, 50)
        Me.lb14.TabIndex = 2359
        Me.lb14.Text = "14"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(655, 379)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(160, 50)
        Me.lb6.TabIndex = 2358
        Me.lb6.Text = "6"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(655, 477)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(160, 50)
        Me.lb8.TabIndex = 2357
        Me.lb8.Text = "8"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(814, 136)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(160, 50)
        Me.lb9.TabIndex = 2356
        Me.lb9.Text = "9"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(814, 428)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(160, 50)
        Me.lb15.TabIndex = 2355
        Me.lb15.Text = "15"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(655, 185)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(160, 50)
        Me.lb2.TabIndex = 2354
        Me.lb2.Text = "2"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(814, 185)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(160, 50)
        Me.lb10.TabIndex = 2353
        Me.lb10.Text = "10"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(814, 233)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(160, 50)
        Me.lb11.TabIndex = 2352
        Me.lb11.Text = "11"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(655, 233)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(160, 50)
        Me.lb3.TabIndex = 2351
        Me.lb3.Text = "3"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(655, 281)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(160, 50)
        Me.lb4.TabIndex = 2350
        Me.lb4.Text = "4"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(655, 330)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(160, 50)
        Me.lb5.TabIndex = 2349
        Me.lb5.Text = "5"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(814, 281)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(160, 50)
        Me.lb12.TabIndex = 2348
        Me.lb12.Text = "12"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(814, 330)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(160, 50)
        Me.lb13.TabIndex = 2347
        Me.lb13.Text = "13"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(655, 136)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(160, 50)
        Me.lb1.TabIndex = 2346
        Me.lb1.Text = "1"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel2a)
        Me.Panel2.Controls.Add(Me.Panel2b)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2.Location = New System.Drawing.Point(13, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(870, 529)
        Me.Panel2.TabIndex = 4356
        Me.Panel2.Visible = False
        Me.Panel2a.BackColor = System.Drawing.Color.LightGreen
        Me.Panel2a.Controls.Add(Me.Label1)
        Me.Panel2a.Controls.Add(Me.Label2)
        Me.Panel2a.Controls.Add(Me.is1)
        Me.Panel2a.Controls.Add(Me.ook)
        Me.Panel2a.Controls.Add(Me.dus)
        Me.Panel2a.Controls.Add(Me.oef)
        Me.Panel2a.Controls.Add(Me.weet)
        Me.Panel2a.Controls.Add(Me.fout1b)
        Me.Panel2a.Controls.Add(Me.goed1b)
        Me.Panel2a.Controls.Add(Me.goed2b)
        Me.Panel2a.Controls.Add(Me.goed3b)
        Me.Panel2a.Controls.Add(Me.Panel2a6)
        Me.Panel2a.Controls.Add(Me.Panel2a5)
        Me.Panel2a.Controls.Add(Me.Panel2a4)
        Me.Panel2a.Controls.Add(Me.Panel2a3)
        Me.Panel2a.Controls.Add(Me.Panel2a2)
        Me.Panel2a.Controls.Add(Me.Panel2a1)
        Me.Panel2a.Location = New System.Drawing.Point(3, 3)
        Me.Panel2a.Name = "Panel2a"
        Me.Panel2a.Size = New System.Drawing.Size(864, 523)
        Me.Panel2a.TabIndex = 4371
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Magenta
        Me.Label1.Location = New System.Drawing.Point(592, 420)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 48)
        Me.Label1.TabIndex = 4399
        Me.Label1.Text = "="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Magenta
        Me.Label2.Location = New System.Drawing.Point(590, 300)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 48)
        Me.Label2.TabIndex = 4398
        Me.Label2.Text = "="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.BackColor = System.Drawing.Color.Transparent
        Me.is1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Magenta
        Me.is1.Location = New System.Drawing.Point(590, 180)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(48, 48)
        Me.is1.TabIndex = 4397
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ook.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ook.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ook.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ook.ForeColor = System.Drawing.Color.Blue
        Me.ook.Location = New System.Drawing.Point(110, 420)
        Me.ook.Name = "ook"
        Me.ook.Size = New System.Drawing.Size(200, 50)
        Me.ook.TabIndex = 4396
        Me.ook.Text = "E n     o o k :"
        Me.ook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus.ForeColor = System.Drawing.Color.Blue
        Me.dus.Location = New System.Drawing.Point(110, 300)
        Me.dus.Name = "dus"
        Me.dus.Size = New System.Drawing.Size(200, 50)
        Me.dus.TabIndex = 4395
        Me.dus.Text = "D     u     s   :"
        Me.dus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(333, 90)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(192, 56)
        Me.oef.TabIndex = 4394
        Me.oef.Text = "50 - 30"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.weet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.weet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.weet.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weet.ForeColor = System.Drawing.Color.Blue
        Me.weet.Location = New System.Drawing.Point(110, 180)
        Me.weet.Name = "weet"
        Me.weet.Size = New System.Drawing.Size(200, 50)
        Me.weet.TabIndex = 4393
        Me.weet.Text = "I k   w e e t  :"
        Me.weet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(20, 285)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(42, 42)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 4392
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(9, 272)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 4377
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(9, 368)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 4376
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(1, 120)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(87, 124)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 4375
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.somE2)
        Me.Panel2a6.Controls.Add(Me.somT2)
        Me.Panel2a6.Location = New System.Drawing.Point(720, 300)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a6.TabIndex = 1928
        Me.somE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE2.ForeColor = System.Drawing.Color.Blue
        Me.somE2.Location = New System.Drawing.Point(27, 2)
        Me.somE2.Name = "somE2"
        Me.somE2.Size = New System.Drawing.Size(26, 48)
        Me.somE2.TabIndex = 2442
        Me.somE2.Text = "8"
        Me.somE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.somT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT2.ForeColor = System.Drawing.Color.Red
        Me.somT2.Location = New System.Drawing.Point(2, 2)
        Me.somT2.Name = "somT2"
        Me.somT2.Size = New System.Drawing.Size(36, 48)
        Me.somT2.TabIndex = 2441
        Me.somT2.Text = "8"
        Me.somT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.somE1)
        Me.Panel2a5.Controls.Add(Me.somT1)
        Me.Panel2a5.Location = New System.Drawing.Point(720, 180)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a5.TabIndex = 1925
        Me.somE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE1.ForeColor = System.Drawing.Color.Blue
        Me.somE1.Location = New System.Drawing.Point(27, 2)
        Me.somE1.Name = "somE1"
        Me.somE1.Size = New System.Drawing.Size(26, 48)
        Me.somE1.TabIndex = 2435
        Me.somE1.Text = "8"
        Me.somE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.somT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT1.ForeColor = System.Drawing.Color.Red
        Me.somT1.Location = New System.Drawing.Point(2, 2)
        Me.somT1.Name = "somT1"
        Me.somT1.Size = New System.Drawing.Size(36, 48)
        Me.somT1.TabIndex = 2434
        Me.somT1.Text = "8"
        Me.somT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.somE3)
        Me.Panel2a4.Controls.Add(Me.somT3)
        Me.Panel2a4.Location = New System.Drawing.Point(720, 420)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(55, 52)
        Me.Panel2a4.TabIndex = 1924
        Me.somE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somE3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE3.ForeColor = System.Drawing.Color.Blue
        Me.somE3.Location = New System.Drawing.Point(27, 2)
        Me.somE3.Name = "somE3"
        Me.somE3.Size = New System.Drawing.Size(26, 48)
        Me.somE3.TabIndex = 2444
        Me.somE3.Text = "8"
        Me.somE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.somT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somT3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT3.ForeColor = System.Drawing.Color.Red
        Me.somT3.Location = New System.Drawing.Point(2, 2)
        Me.somT3.Name = "somT3"
        Me.somT3.Size = New System.Drawing.Size(36, 48)
        Me.somT3.TabIndex = 2443
        Me.somT3.Text = "8"
        Me.somT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.E3)
        Me.Panel2a3.Controls.Add(Me.T3)
        Me.Panel2a3.Controls.Add(Me.E4)
        Me.Panel2a3.Controls.Add(Me.T4)
        Me.Panel2a3.Controls.Add(Me.plus3)
        Me.Panel2a3.Location = New System.Drawing.Point(330, 420)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a3.TabIndex = 1922
        Me.E3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.ForeColor = System.Drawing.Color.Blue
        Me.E3.Location = New System.Drawing.Point(32, 2)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(32, 48)
        Me.E3.TabIndex = 2447
        Me.E3.Text = "8"
        Me.E3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.ForeColor = System.Drawing.Color.Red
        Me.T3.Location = New System.Drawing.Point(2, 2)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(50, 48)
        Me.T3.TabIndex = 2446
        Me.T3.Text = "8"
        Me.T3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.ForeColor = System.Drawing.Color.Blue
        Me.E4.Location = New System.Drawing.Point(134, 2)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(30, 48)
        Me.E4.TabIndex = 2445
        Me.E4.Text = "8"
        Me.E4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T4.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.ForeColor = System.Drawing.Color.Red
        Me.T4.Location = New System.Drawing.Point(104, 2)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(50, 48)
        Me.T4.TabIndex = 2444
        Me.T4.Text = "8"
        Me.T4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus3.ForeColor = System.Drawing.Color.Magenta
        Me.plus3.Location = New System.Drawing.Point(64, 2)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(40, 48)
        Me.plus3.TabIndex = 2443
        Me.plus3.Text = "-"
        Me.plus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.T1)
        Me.Panel2a2.Controls.Add(Me.plus2)
        Me.Panel2a2.Controls.Add(Me.T2)
        Me.Panel2a2.Location = New System.Drawing.Point(330, 300)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a2.TabIndex = 5
        Me.T1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.ForeColor = System.Drawing.Color.Red
        Me.T1.Location = New System.Drawing.Point(2, 2)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(64, 48)
        Me.T1.TabIndex = 2434
        Me.T1.Text = "50"
        Me.T1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Magenta
        Me.plus2.Location = New System.Drawing.Point(66, 2)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(34, 48)
        Me.plus2.TabIndex = 2433
        Me.plus2.Text = "-"
        Me.plus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.T2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T2.ForeColor = System.Drawing.Color.Red
        Me.T2.Location = New System.Drawing.Point(100, 2)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(64, 48)
        Me.T2.TabIndex = 2432
        Me.T2.Text = "30"
        Me.T2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.E1)
        Me.Panel2a1.Controls.Add(Me.plus1)
        Me.Panel2a1.Controls.Add(Me.E2)
        Me.Panel2a1.Location = New System.Drawing.Point(330, 180)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(166, 52)
        Me.Panel2a1.TabIndex = 4
        Me.E1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.Blue
        Me.E1.Location = New System.Drawing.Point(2, 2)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(64, 48)
        Me.E1.TabIndex = 2411
        Me.E1.Text = "5"
        Me.E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Magenta
        Me.plus1.Location = New System.Drawing.Point(64, 2)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(36, 48)
        Me.plus1.TabIndex = 2410
        Me.plus1.Text = "-"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.E2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.Blue
        Me.E2.Location = New System.Drawing.Point(100, 2)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(64, 48)
        Me.E2.TabIndex = 2409
        Me.E2.Text = "?"
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2b.Controls.Add(Me.stok2a)
        Me.Panel2b.Controls.Add(Me.stok1a)
        Me.Panel2b.Controls.Add(Me.gelijk1)
        Me.Panel2b.Controls.Add(Me.en2)
        Me.Panel2b.Controls.Add(Me.Panel1b1)
        Me.Panel2b.Controls.Add(Me.Panel1a2)
        Me.Panel2b.Controls.Add(Me.Panel1a1)
        Me.Panel2b.Controls.Add(Me.goed3a)
        Me.Panel2b.Controls.Add(Me.goed1a)
        Me.Panel2b.Controls.Add(Me.goed2a)
        Me.Panel2b.Controls.Add(Me.fout1a)
        Me.Panel2b.Controls.Add(Me.en1)
        Me.Panel2b.Controls.Add(Me.Panel1b)
        Me.Panel2b.Controls.Add(Me.Panel1c)
        Me.Panel2b.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel2b.Location = New System.Drawing.Point(3, 3)
        Me.Panel2b.Name = "Panel2b"
        Me.Panel2b.Size = New System.Drawing.Size(864, 523)
        Me.Panel2b.TabIndex = 4369
        Me.Panel2b.Visible = False
        Me.stok2a.BackColor = System.Drawing.Color.Black
        Me.stok2a.Location = New System.Drawing.Point(406, 290)
        Me.stok2a.Name = "stok2a"
        Me.stok2a.Size = New System.Drawing.Size(3, 75)
        Me.stok2a.TabIndex = 1522
        Me.stok2a.Visible = False
        Me.stok1a.BackColor = System.Drawing.Color.Black
        Me.stok1a.Location = New System.Drawing.Point(155, 291)
        Me.stok1a.Name = "stok1a"
        Me.stok1a.Size = New System.Drawing.Size(3, 75)
        Me.stok1a.TabIndex = 1521
        Me.gelijk1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gelijk1.ForeColor = System.Drawing.Color.Blue
        Me.gelijk1.Location = New System.Drawing.Point(566, 364)
        Me.gelijk1.Name = "gelijk1"
        Me.gelijk1.Size = New System.Drawing.Size(48, 48)
        Me.gelijk1.TabIndex = 1520
        Me.gelijk1.Text = "="
        Me.gelijk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gelijk1.Visible = False
        Me.en2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en2.ForeColor = System.Drawing.Color.Blue
        Me.en2.Location = New System.Drawing.Point(264, 363)
        Me.en2.Name = "en2"
        Me.en2.Size = New System.Drawing.Size(48, 48)
        Me.en2.TabIndex = 1519
        Me.en2.Text = "-"
        Me.en2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en2.Visible = False
        Me.Panel1b1.BackColor = System.Drawing.Color.Blue
        Me.Panel1b1.Controls.Add(Me.someen1)
        Me.Panel1b1.Controls.Add(Me.somtien1)
        Me.Panel1b1.Location = New System.Drawing.Point(734, 366)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(48, 48)
        Me.Panel1b1.TabIndex = 1518
        Me.Panel1b1.Visible = False
        Me.someen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.someen1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.someen1.ForeColor = System.Drawing.Color.Blue
        Me.someen1.Location = New System.Drawing.Point(22, 2)
        Me.someen1.Name = "someen1"
        Me.someen1.Size = New System.Drawing.Size(24, 44)
        Me.someen1.TabIndex = 1432
        Me.someen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.somtien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.somtien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somtien1.ForeColor = System.Drawing.Color.Red
        Me.somtien1.Location = New System.Drawing.Point(2, 2)
        Me.somtien1.Name = "somtien1"
        Me.somtien1.Size = New System.Drawing.Size(30, 44)
        Me.somtien1.TabIndex = 1431
        Me.somtien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.een2)
        Me.Panel1a2.Controls.Add(Me.tien2)
        Me.Panel1a2.Location = New System.Drawing.Point(382, 366)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(48, 48)
        Me.Panel1a2.TabIndex = 1517
        Me.Panel1a2.Visible = False
        Me.een2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een2.ForeColor = System.Drawing.Color.Blue
        Me.een2.Location = New System.Drawing.Point(22, 2)
        Me.een2.Name = "een2"
        Me.een2.Size = New System.Drawing.Size(24, 44)
        Me.een2.TabIndex = 1427
        Me.een2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tien2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien2.ForeColor = System.Drawing.Color.Red
        Me.tien2.Location = New System.Drawing.Point(2, 2)
        Me.tien2.Name = "tien2"
        Me.tien2.Size = New System.Drawing.Size(30, 44)
        Me.tien2.TabIndex = 1426
        Me.tien2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.een1)
        Me.Panel1a1.Controls.Add(Me.tien1)
        Me.Panel1a1.Location = New System.Drawing.Point(129, 366)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(48, 48)
        Me.Panel1a1.TabIndex = 1516
        Me.een1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een1.Cursor = System.Windows.Forms.Cursors.No
        Me.een1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een1.ForeColor = System.Drawing.Color.Blue
        Me.een1.Location = New System.Drawing.Point(22, 2)
        Me.een1.Name = "een1"
        Me.een1.Size = New System.Drawing.Size(24, 44)
        Me.een1.TabIndex = 1384
        Me.een1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tien1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien1.Cursor = System.Windows.Forms.Cursors.No
        Me.tien1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien1.ForeColor = System.Drawing.Color.Red
        Me.tien1.Location = New System.Drawing.Point(2, 2)
        Me.tien1.Name = "tien1"
        Me.tien1.Size = New System.Drawing.Size(30, 44)
        Me.tien1.TabIndex = 1382
        Me.tien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(728, 104)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(96, 92)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 1515
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(746, 120)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 1514
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(746, 120)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 1513
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(755, 136)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 1512
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        Me.en1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en1.ForeColor = System.Drawing.Color.Blue
        Me.en1.Location = New System.Drawing.Point(268, 161)
        Me.en1.Name = "en1"
        Me.en1.Size = New System.Drawing.Size(32, 48)
        Me.en1.TabIndex = 1387
        Me.en1.Text = "-"
        Me.en1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.en1.Visible = False
        Me.Panel1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1b.Controls.Add(Me.tien1b)
        Me.Panel1b.Controls.Add(Me.een10b)
        Me.Panel1b.Controls.Add(Me.een2b)
        Me.Panel1b.Controls.Add(Me.een8b)
        Me.Panel1b.Controls.Add(Me.een4b)
        Me.Panel1b.Controls.Add(Me.een6b)
        Me.Panel1b.Controls.Add(Me.een5b)
        Me.Panel1b.Controls.Add(Me.een7b)
        Me.Panel1b.Controls.Add(Me.een3b)
        Me.Panel1b.Controls.Add(Me.een9b)
        Me.Panel1b.Controls.Add(Me.tien4b)
        Me.Panel1b.Controls.Add(Me.tien3b)
        Me.Panel1b.Controls.Add(Me.tien2b)
        Me.Panel1b.Controls.Add(Me.tien5b)
        Me.Panel1b.Controls.Add(Me.een1b)
        Me.Panel1b.Controls.Add(Me.tien9b)
        Me.Panel1b.Controls.Add(Me.tien8b)
        Me.Panel1b.Controls.Add(Me.tien6b)
        Me.Panel1b.Controls.Add(Me.tien7b)
        Me.Panel1b.Controls.Add(Me.tien10b)
        Me.Panel1b.Location = New System.Drawing.Point(336, 90)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(160, 200)
        Me.Panel1b.TabIndex = 1386
        Me.Panel1b.Visible = False
        Me.tien1b.BackColor = System.Drawing.Color.Blue
        Me.tien1b.ForeColor = System.Drawing.Color.Black
        Me.tien1b.Location = New System.Drawing.Point(15, 151)
        Me.tien1b.Name = "tien1b"
        Me.tien1b.Size = New System.Drawing.Size(130, 3)
        Me.tien1b.TabIndex = 1483
        Me.tien1b.Visible = False
        Me.een10b.BackColor = System.Drawing.Color.Blue
        Me.een10b.ForeColor = System.Drawing.Color.Black
        Me.een10b.Location = New System.Drawing.Point(142, 167)
        Me.een10b.Name = "een10b"
        Me.een10b.Size = New System.Drawing.Size(3, 15)
        Me.een10b.TabIndex = 1482
        Me.een10b.Visible = False
        Me.een2b.BackColor = System.Drawing.Color.Blue
        Me.een2b.ForeColor = System.Drawing.Color.Black
        Me.een2b.Location = New System.Drawing.Point(28, 167)
        Me.een2b.Name = "een2b"
        Me.een2b.Size = New System.Drawing.Size(3, 15)
        Me.een2b.TabIndex = 1481
        Me.een8b.BackColor = System.Drawing.Color.Blue
        Me.een8b.ForeColor = System.Drawing.Color.Black
        Me.een8b.Location = New System.Drawing.Point(116, 167)
        Me.een8b.Name = "een8b"
        Me.een8b.Size = New System.Drawing.Size(3, 15)
        Me.een8b.TabIndex = 1480
        Me.een8b.Visible = False
        Me.een4b.BackColor = System.Drawing.Color.Blue
        Me.een4b.ForeColor = System.Drawing.Color.Black
        Me.een4b.Location = New System.Drawing.Point(54, 167)
        Me.een4b.Name = "een4b"
        Me.een4b.Size = New System.Drawing.Size(3, 15)
        Me.een4b.TabIndex = 1479
        Me.een6b.BackColor = System.Drawing.Color.Blue
        Me.een6b.ForeColor = System.Drawing.Color.Black
        Me.een6b.Location = New System.Drawing.Point(90, 167)
        Me.een6b.Name = "een6b"
        Me.een6b.Size = New System.Drawing.Size(3, 15)
        Me.een6b.TabIndex = 1478
        Me.een6b.Visible = False
        Me.een5b.BackColor = System.Drawing.Color.Blue
        Me.een5b.ForeColor = System.Drawing.Color.Black
        Me.een5b.Location = New System.Drawing.Point(67, 167)
        Me.een5b.Name = "een5b"
        Me.een5b.Size = New System.Drawing.Size(3, 15)
        Me.een5b.TabIndex = 1477
        Me.een7b.BackColor = System.Drawing.Color.Blue
        Me.een7b.ForeColor = System.Drawing.Color.Black
        Me.een7b.Location = New System.Drawing.Point(103, 167)
        Me.een7b.Name = "een7b"
        Me.een7b.Size = New System.Drawing.Size(3, 15)
        Me.een7b.TabIndex = 1476
        Me.een7b.Visible = False
        Me.een3b.BackColor = System.Drawing.Color.Blue
        Me.een3b.ForeColor = System.Drawing.Color.Black
        Me.een3b.Location = New System.Drawing.Point(41, 167)
        Me.een3b.Name = "een3b"
        Me.een3b.Size = New System.Drawing.Size(3, 15)
        Me.een3b.TabIndex = 1475
        Me.een9b.BackColor = System.Drawing.Color.Blue
        Me.een9b.ForeColor = System.Drawing.Color.Black
        Me.een9b.Location = New System.Drawing.Point(129, 167)
        Me.een9b.Name = "een9b"
        Me.een9b.Size = New System.Drawing.Size(3, 15)
        Me.een9b.TabIndex = 1474
        Me.een9b.Visible = False
        Me.tien4b.BackColor = System.Drawing.Color.Blue
        Me.tien4b.ForeColor = System.Drawing.Color.Black
        Me.tien4b.Location = New System.Drawing.Point(15, 105)
        Me.tien4b.Name = "tien4b"
        Me.tien4b.Size = New System.Drawing.Size(130, 3)
        Me.tien4b.TabIndex = 1473
        Me.tien4b.Visible = False
        Me.tien3b.BackColor = System.Drawing.Color.Blue
        Me.tien3b.ForeColor = System.Drawing.Color.Black
        Me.tien3b.Location = New System.Drawing.Point(15, 120)
        Me.tien3b.Name = "tien3b"
        Me.tien3b.Size = New System.Drawing.Size(130, 3)
        Me.tien3b.TabIndex = 1472
        Me.tien3b.Visible = False
        Me.tien2b.BackColor = System.Drawing.Color.Blue
        Me.tien2b.ForeColor = System.Drawing.Color.Black
        Me.tien2b.Location = New System.Drawing.Point(15, 135)
        Me.tien2b.Name = "tien2b"
        Me.tien2b.Size = New System.Drawing.Size(130, 3)
        Me.tien2b.TabIndex = 1471
        Me.tien2b.Visible = False
        Me.tien5b.BackColor = System.Drawing.Color.Blue
        Me.tien5b.ForeColor = System.Drawing.Color.Black
        Me.tien5b.Location = New System.Drawing.Point(15, 90)
        Me.tien5b.Name = "tien5b"
        Me.tien5b.Size = New System.Drawing.Size(130, 3)
        Me.tien5b.TabIndex = 1470
        Me.tien5b.Visible = False
        Me.een1b.BackColor = System.Drawing.Color.Blue
        Me.een1b.ForeColor = System.Drawing.Color.Black
        Me.een1b.Location = New System.Drawing.Point(15, 167)
        Me.een1b.Name = "een1b"
        Me.een1b.Size = New System.Drawing.Size(3, 15)
        Me.een1b.TabIndex = 1469
        Me.tien9b.BackColor = System.Drawing.Color.Blue
        Me.tien9b.ForeColor = System.Drawing.Color.Black
        Me.tien9b.Location = New System.Drawing.Point(15, 25)
        Me.tien9b.Name = "tien9b"
        Me.tien9b.Size = New System.Drawing.Size(130, 3)
        Me.tien9b.TabIndex = 1468
        Me.tien9b.Visible = False
        Me.tien8b.BackColor = System.Drawing.Color.Blue
        Me.tien8b.ForeColor = System.Drawing.Color.Black
        Me.tien8b.Location = New System.Drawing.Point(15, 40)
        Me.tien8b.Name = "tien8b"
        Me.tien8b.Size = New System.Drawing.Size(130, 3)
        Me.tien8b.TabIndex = 1467
        Me.tien8b.Visible = False
        Me.tien6b.BackColor = System.Drawing.Color.Blue
        Me.tien6b.ForeColor = System.Drawing.Color.Black
        Me.tien6b.Location = New System.Drawing.Point(15, 70)
        Me.tien6b.Name = "tien6b"
        Me.tien6b.Size = New System.Drawing.Size(130, 3)
        Me.tien6b.TabIndex = 1466
        Me.tien6b.Visible = False
        Me.tien7b.BackColor = System.Drawing.Color.Blue
        Me.tien7b.ForeColor = System.Drawing.Color.Black
        Me.tien7b.Location = New System.Drawing.Point(15, 55)
        Me.tien7b.Name = "tien7b"
        Me.tien7b.Size = New System.Drawing.Size(130, 3)
        Me.tien7b.TabIndex = 1465
        Me.tien7b.Visible = False
        Me.tien10b.BackColor = System.Drawing.Color.Blue
        Me.tien10b.ForeColor = System.Drawing.Color.Black
        Me.tien10b.Location = New System.Drawing.Point(15, 10)
        Me.tien10b.Name = "tien10b"
        Me.tien10b.Size = New System.Drawing.Size(130, 3)
        Me.tien10b.TabIndex = 1464
        Me.tien10b.Visible = False
        Me.Panel1c.AutoScroll = True
        Me.Panel1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1c.Controls.Add(Me.tien1a)
        Me.Panel1c.Controls.Add(Me.een2a)
        Me.Panel1c.Controls.Add(Me.een10a)
        Me.Panel1c.Controls.Add(Me.een8a)
        Me.Panel1c.Controls.Add(Me.een9a)
        Me.Panel1c.Controls.Add(Me.een7a)
        Me.Panel1c.Controls.Add(Me.een5a)
        Me.Panel1c.Controls.Add(Me.een6a)
        Me.Panel1c.Controls.Add(Me.een3a)
        Me.Panel1c.Controls.Add(Me.een4a)
        Me.Panel1c.Controls.Add(Me.tien2a)
        Me.Panel1c.Controls.Add(Me.een1a)
        Me.Panel1c.Controls.Add(Me.tien3a)
        Me.Panel1c.Controls.Add(Me.tien9a)
        Me.Panel1c.Controls.Add(Me.tien8a)
        Me.Panel1c.Controls.Add(Me.tien6a)
        Me.Panel1c.Controls.Add(Me.tien7a)
        Me.Panel1c.Controls.Add(Me.tien5a)
        Me.Panel1c.Controls.Add(Me.tien4a)
        Me.Panel1c.Controls.Add(Me.tien10a)
        Me.Panel1c.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1c.Location = New System.Drawing.Point(78, 90)
        Me.Panel1c.Name = "Panel1c"
        Me.Panel1c.Size = New System.Drawing.Size(160, 200)
        Me.Panel1c.TabIndex = 1385
        Me.tien1a.BackColor = System.Drawing.Color.Red
        Me.tien1a.ForeColor = System.Drawing.Color.Black
        Me.tien1a.Location = New System.Drawing.Point(15, 150)
        Me.tien1a.Name = "tien1a"
        Me.tien1a.Size = New System.Drawing.Size(130, 3)
        Me.tien1a.TabIndex = 1482
        Me.tien1a.Visible = False
        Me.een2a.BackColor = System.Drawing.Color.Red
        Me.een2a.ForeColor = System.Drawing.Color.Black
        Me.een2a.Location = New System.Drawing.Point(28, 167)
        Me.een2a.Name = "een2a"
        Me.een2a.Size = New System.Drawing.Size(3, 15)
        Me.een2a.TabIndex = 1481
        Me.een10a.BackColor = System.Drawing.Color.Red
        Me.een10a.ForeColor = System.Drawing.Color.Black
        Me.een10a.Location = New System.Drawing.Point(142, 167)
        Me.een10a.Name = "een10a"
        Me.een10a.Size = New System.Drawing.Size(3, 15)
        Me.een10a.TabIndex = 1480
        Me.een10a.Visible = False
        Me.een8a.BackColor = System.Drawing.Color.Red
        Me.een8a.ForeColor = System.Drawing.Color.Black
        Me.een8a.Location = New System.Drawing.Point(116, 167)
        Me.een8a.Name = "een8a"
        Me.een8a.Size = New System.Drawing.Size(3, 15)
        Me.een8a.TabIndex = 1479
        Me.een8a.Visible = False
        Me.een9a.BackColor = System.Drawing.Color.Red
        Me.een9a.ForeColor = System.Drawing.Color.Black
        Me.een9a.Location = New System.Drawing.Point(129, 167)
        Me.een9a.Name = "een9a"
        Me.een9a.Size = New System.Drawing.Size(3, 15)
        Me.een9a.TabIndex = 1478
        Me.een9a.Visible = False
        Me.een7a.BackColor = System.Drawing.Color.Red
        Me.een7a.ForeColor = System.Drawing.Color.Black
        Me.een7a.Location = New System.Drawing.Point(103, 167)
        Me.een7a.Name = "een7a"
        Me.een7a.Size = New System.Drawing.Size(3, 15)
        Me.een7a.TabIndex = 1477
        Me.een7a.Visible = False
        Me.een5a.BackColor = System.Drawing.Color.Red
        Me.een5a.ForeColor = System.Drawing.Color.Black
        Me.een5a.Location = New System.Drawing.Point(67, 167)
        Me.een5a.Name = "een5a"
        Me.een5a.Size = New System.Drawing.Size(3, 15)
        Me.een5a.TabIndex = 1476
        Me.een6a.BackColor = System.Drawing.Color.Red
        Me.een6a.ForeColor = System.Drawing.Color.Black
        Me.een6a.Location = New System.Drawing.Point(90, 167)
        Me.een6a.Name = "een6a"
        Me.een6a.Size = New System.Drawing.Size(3, 15)
        Me.een6a.TabIndex = 1475
        Me.een6a.Visible = False
        Me.een3a.BackColor = System.Drawing.Color.Red
        Me.een3a.ForeColor = System.Drawing.Color.Black
        Me.een3a.Location = New System.Drawing.Point(41, 167)
        Me.een3a.Name = "een3a"
        Me.een3a.Size = New System.Drawing.Size(3, 15)
        Me.een3a.TabIndex = 1474
        Me.een4a.BackColor = System.Drawing.Color.Red
        Me.een4a.ForeColor = System.Drawing.Color.Black
        Me.een4a.Location = New System.Drawing.Point(54, 167)
        Me.een4a.Name = "een4a"
        Me.een4a.Size = New System.Drawing.Size(3, 15)
        Me.een4a.TabIndex = 1473
        Me.tien2a.BackColor = System.Drawing.Color.Red
        Me.tien2a.ForeColor = System.Drawing.Color.Black
        Me.tien2a.Location = New System.Drawing.Point(15, 135)
        Me.tien2a.Name = "tien2a"
        Me.tien2a.Size = New System.Drawing.Size(130, 3)
        Me.tien2a.TabIndex = 1472
        Me.een1a.BackColor = System.Drawing.Color.Red
        Me.een1a.ForeColor = System.Drawing.Color.Black
        Me.een1a.Location = New System.Drawing.Point(15, 167)
        Me.een1a.Name = "een1a"
        Me.een1a.Size = New System.Drawing.Size(3, 15)
        Me.een1a.TabIndex = 1471
        Me.tien3a.BackColor = System.Drawing.Color.Red
        Me.tien3a.ForeColor = System.Drawing.Color.Black
        Me.tien3a.Location = New System.Drawing.Point(15, 120)
        Me.tien3a.Name = "tien3a"
        Me.tien3a.Size = New System.Drawing.Size(130, 3)
        Me.tien3a.TabIndex = 1470
        Me.tien9a.BackColor = System.Drawing.Color.Red
        Me.tien9a.ForeColor = System.Drawing.Color.Black
        Me.tien9a.Location = New System.Drawing.Point(15, 25)
        Me.tien9a.Name = "tien9a"
        Me.tien9a.Size = New System.Drawing.Size(130, 3)
        Me.tien9a.TabIndex = 1469
        Me.tien8a.BackColor = System.Drawing.Color.Red
        Me.tien8a.ForeColor = System.Drawing.Color.Black
        Me.tien8a.Location = New System.Drawing.Point(15, 40)
        Me.tien8a.Name = "tien8a"
        Me.tien8a.Size = New System.Drawing.Size(130, 3)
        Me.tien8a.TabIndex = 1468
        Me.tien6a.BackColor = System.Drawing.Color.Red
        Me.tien6a.ForeColor = System.Drawing.Color.Black
        Me.tien6a.Location = New System.Drawing.Point(15, 70)
        Me.tien6a.Name = "tien6a"
        Me.tien6a.Size = New System.Drawing.Size(130, 3)
        Me.tien6a.TabIndex = 1467
        Me.tien6a.Visible = False
        Me.tien7a.BackColor = System.Drawing.Color.Red
        Me.tien7a.ForeColor = System.Drawing.Color.Black
        Me.tien7a.Location = New System.Drawing.Point(15, 55)
        Me.tien7a.Name = "tien7a"
        Me.tien7a.Size = New System.Drawing.Size(130, 3)
        Me.tien7a.TabIndex = 1466
        Me.tien5a.BackColor = System.Drawing.Color.Red
        Me.tien5a.ForeColor = System.Drawing.Color.Black
        Me.tien5a.Location = New System.Drawing.Point(15, 90)
        Me.tien5a.Name = "tien5a"
        Me.tien5a.Size = New System.Drawing.Size(130, 3)
        Me.tien5a.TabIndex = 1465
        Me.tien4a.BackColor = System.Drawing.Color.Red
        Me.tien4a.ForeColor = System.Drawing.Color.Black
        Me.tien4a.Location = New System.Drawing.Point(15, 105)
        Me.tien4a.Name = "tien4a"
        Me.tien4a.Size = New System.Drawing.Size(130, 3)
        Me.tien4a.TabIndex = 1464
        Me.tien10a.BackColor = System.Drawing.Color.Red
        Me.tien10a.ForeColor = System.Drawing.Color.Black
        Me.tien10a.Location = New System.Drawing.Point(15, 10)
        Me.tien10a.Name = "tien10a"
        Me.tien10a.Size = New System.Drawing.Size(130, 3)
        Me.tien10a.TabIndex = 1463
        Me.tien10a.Visible = False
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
        Me.Timer3000.Interval = 3000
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
        Me.audio.Enabled = True
        Me.audio.Location = New System.Drawing.Point(0, 25)
        Me.audio.Name = "audio"
        Me.audio.OcxState = CType(resources.GetObject("audio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.audio.Size = New System.Drawing.Size(1, 1)
        Me.audio.TabIndex = 4373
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
        Me.ProcessRapport.StartInfo.Domain = ""
        Me.ProcessRapport.StartInfo.FileName = "C:\Cyrono-cd\Rapport-w.exe"
        Me.ProcessRapport.StartInfo.LoadUserProfile = False
        Me.ProcessRapport.StartInfo.Password = Nothing
        Me.ProcessRapport.StartInfo.StandardErrorEncoding = Nothing
        Me.ProcessRapport.StartInfo.StandardOutputEncoding = Nothing
        Me.ProcessRapport.StartInfo.UserName = ""
        Me.ProcessRapport.SynchronizingObject = Me
        Me.punten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.punten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.punten.TabIndex = 4384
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
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(252, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbOp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbOp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbOp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOp.ForeColor = System.Drawing.Color.Blue
        Me.lbOp.Location = New System.Drawing.Point(772, 2)
        Me.lbOp.Name = "lbOp"
        Me.lbOp.Size = New System.Drawing.Size(69, 34)
        Me.lbOp.TabIndex = 3694
        Me.lbOp.Text = "100"
        Me.lbOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(724, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 34)
        Me.Label52.TabIndex = 3693
        Me.Label52.Text = "op"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbTot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbTot.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTot.ForeColor = System.Drawing.Color.Blue
        Me.lbTot.Location = New System.Drawing.Point(655, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbGoed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbGoed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbGoed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGoed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbGoed.Location = New System.Drawing.Point(126, 2)
        Me.lbGoed.Name = "lbGoed"
        Me.lbGoed.Size = New System.Drawing.Size(64, 34)
        Me.lbGoed.TabIndex = 3688
        Me.lbGoed.Text = "100"
        Me.lbGoed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(506, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(148, 34)
        Me.Label53.TabIndex = 3691
        Me.Label53.Text = "T o t a a l :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbFout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbFout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbFout.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFout.ForeColor = System.Drawing.Color.Red
        Me.lbFout.Location = New System.Drawing.Point(365, 2)
        Me.lbFout.Name = "lbFout"
        Me.lbFout.Size = New System.Drawing.Size(73, 34)
        Me.lbFout.TabIndex = 3690
        Me.lbFout.Text = "100"
        Me.lbFout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Panel03)
        Me.Panel3.Location = New System.Drawing.Point(13, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(870, 590)
        Me.Panel3.TabIndex = 5153
        Me.Panel03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel03.Controls.Add(Me.Panel3c4)
        Me.Panel03.Controls.Add(Me.Panel3c3)
        Me.Panel03.Controls.Add(Me.Panel3c2)
        Me.Panel03.Controls.Add(Me.Panel3c1)
        Me.Panel03.Controls.Add(Me.Oef40)
        Me.Panel03.Controls.Add(Me.Oef39)
        Me.Panel03.Controls.Add(Me.Oef38)
        Me.Panel03.Controls.Add(Me.Oef37)
        Me.Panel03.Controls.Add(Me.Oef30)
        Me.Panel03.Controls.Add(Me.Oef29)
        Me.Panel03.Controls.Add(Me.Oef28)
        Me.Panel03.Controls.Add(Me.Oef27)
        Me.Panel03.Controls.Add(Me.Oef20)
        Me.Panel03.Controls.Add(Me.Oef19)
        Me.Panel03.Controls.Add(Me.Oef18)
        Me.Panel03.Controls.Add(Me.Oef17)
        Me.Panel03.Controls.Add(Me.Oef10)
        Me.Panel03.Controls.Add(Me.Oef9)
        Me.Panel03.Controls.Add(Me.Oef8)
        Me.Panel03.Controls.Add(Me.Oef7)
        Me.Panel03.Controls.Add(Me.Oef36)
        Me.Panel03.Controls.Add(Me.Oef35)
        Me.Panel03.Controls.Add(Me.Oef34)
        Me.Panel03.Controls.Add(Me.Oef33)
        Me.Panel03.Controls.Add(Me.Oef32)
        Me.Panel03.Controls.Add(Me.Oef26)
        Me.Panel03.Controls.Add(Me.Oef25)
        Me.Panel03.Controls.Add(Me.Oef24)
        Me.Panel03.Controls.Add(Me.Oef23)
        Me.Panel03.Controls.Add(Me.Oef22)
        Me.Panel03.Controls.Add(Me.Oef16)
        Me.Panel03.Controls.Add(Me.Oef15)
        Me.Panel03.Controls.Add(Me.Oef14)
        Me.Panel03.Controls.Add(Me.Oef13)
        Me.Panel03.Controls.Add(Me.Oef12)
        Me.Panel03.Controls.Add(Me.Oef6)
        Me.Panel03.Controls.Add(Me.Oef5)
        Me.Panel03.Controls.Add(Me.Oef4)
        Me.Panel03.Controls.Add(Me.Oef3)
        Me.Panel03.Controls.Add(Me.Oef2)
        Me.Panel03.Controls.Add(Me.Oef31)
        Me.Panel03.Controls.Add(Me.Oef21)
        Me.Panel03.Controls.Add(Me.Oef11)
        Me.Panel03.Controls.Add(Me.Oef1)
        Me.Panel03.Controls.Add(Me.fout1c)
        Me.Panel03.Controls.Add(Me.Panel10)
        Me.Panel03.Controls.Add(Me.goed1c)
        Me.Panel03.Controls.Add(Me.goed2c)
        Me.Panel03.Controls.Add(Me.goed3c)
        Me.Panel03.Controls.Add(Me.Panel3a)
        Me.Panel03.Controls.Add(Me.raad3a)
        Me.Panel03.Controls.Add(Me.raad2a)
        Me.Panel03.Controls.Add(Me.raad1a)
        Me.Panel03.Controls.Add(Me.info1)
        Me.Panel03.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03.Location = New System.Drawing.Point(3, 3)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(864, 584)
        Me.Panel03.TabIndex = 4370
        Me.Panel3c4.Controls.Add(Me.Is40)
        Me.Panel3c4.Controls.Add(Me.Is39)
        Me.Panel3c4.Controls.Add(Me.Is38)
        Me.Panel3c4.Controls.Add(Me.Is37)
        Me.Panel3c4.Controls.Add(Me.Is36)
        Me.Panel3c4.Controls.Add(Me.Is35)
        Me.Panel3c4.Controls.Add(Me.Is34)
        Me.Panel3c4.Controls.Add(Me.Is33)
        Me.Panel3c4.Controls.Add(Me.Is32)
        Me.Panel3c4.Controls.Add(Me.Is31)
        Me.Panel3c4.Location = New System.Drawing.Point(638, 82)
        Me.Panel3c4.Name = "Panel3c4"
        Me.Panel3c4.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c4.TabIndex = 4592
        Me.Is40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is40.ForeColor = System.Drawing.Color.Blue
        Me.Is40.Location = New System.Drawing.Point(0, 337)
        Me.Is40.Name = "Is40"
        Me.Is40.Size = New System.Drawing.Size(40, 30)
        Me.Is40.TabIndex = 4550
        Me.Is40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is39.ForeColor = System.Drawing.Color.Blue
        Me.Is39.Location = New System.Drawing.Point(0, 302)
        Me.Is39.Name = "Is39"
        Me.Is39.Size = New System.Drawing.Size(40, 30)
        Me.Is39.TabIndex = 4549
        Me.Is39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is38.ForeColor = System.Drawing.Color.Blue
        Me.Is38.Location = New System.Drawing.Point(0, 267)
        Me.Is38.Name = "Is38"
        Me.Is38.Size = New System.Drawing.Size(40, 30)
        Me.Is38.TabIndex = 4548
        Me.Is38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is37.ForeColor = System.Drawing.Color.Blue
        Me.Is37.Location = New System.Drawing.Point(0, 232)
        Me.Is37.Name = "Is37"
        Me.Is37.Size = New System.Drawing.Size(40, 30)
        Me.Is37.TabIndex = 4547
        Me.Is37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is36.ForeColor = System.Drawing.Color.Blue
        Me.Is36.Location = New System.Drawing.Point(0, 197)
        Me.Is36.Name = "Is36"
        Me.Is36.Size = New System.Drawing.Size(40, 30)
        Me.Is36.TabIndex = 4546
        Me.Is36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is35.ForeColor = System.Drawing.Color.Blue
        Me.Is35.Location = New System.Drawing.Point(0, 142)
        Me.Is35.Name = "Is35"
        Me.Is35.Size = New System.Drawing.Size(40, 30)
        Me.Is35.TabIndex = 4545
        Me.Is35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is34.ForeColor = System.Drawing.Color.Blue
        Me.Is34.Location = New System.Drawing.Point(0, 107)
        Me.Is34.Name = "Is34"
        Me.Is34.Size = New System.Drawing.Size(40, 30)
        Me.Is34.TabIndex = 4544
        Me.Is34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is33.ForeColor = System.Drawing.Color.Blue
        Me.Is33.Location = New System.Drawing.Point(0, 72)
        Me.Is33.Name = "Is33"
        Me.Is33.Size = New System.Drawing.Size(40, 30)
        Me.Is33.TabIndex = 4543
        Me.Is33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is32.ForeColor = System.Drawing.Color.Blue
        Me.Is32.Location = New System.Drawing.Point(0, 37)
        Me.Is32.Name = "Is32"
        Me.Is32.Size = New System.Drawing.Size(40, 30)
        Me.Is32.TabIndex = 4542
        Me.Is32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is31.ForeColor = System.Drawing.Color.Blue
        Me.Is31.Location = New System.Drawing.Point(0, 2)
        Me.Is31.Name = "Is31"
        Me.Is31.Size = New System.Drawing.Size(40, 30)
        Me.Is31.TabIndex = 4541
        Me.Is31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3c3.Controls.Add(Me.Is30)
        Me.Panel3c3.Controls.Add(Me.Is29)
        Me.Panel3c3.Controls.Add(Me.Is28)
        Me.Panel3c3.Controls.Add(Me.Is27)
        Me.Panel3c3.Controls.Add(Me.Is26)
        Me.Panel3c3.Controls.Add(Me.Is25)
        Me.Panel3c3.Controls.Add(Me.Is24)
        Me.Panel3c3.Controls.Add(Me.Is23)
        Me.Panel3c3.Controls.Add(Me.Is22)
        Me.Panel3c3.Controls.Add(Me.Is21)
        Me.Panel3c3.Location = New System.Drawing.Point(466, 81)
        Me.Panel3c3.Name = "Panel3c3"
        Me.Panel3c3.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c3.TabIndex = 4591
        Me.Is30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is30.ForeColor = System.Drawing.Color.Blue
        Me.Is30.Location = New System.Drawing.Point(0, 338)
        Me.Is30.Name = "Is30"
        Me.Is30.Size = New System.Drawing.Size(40, 30)
        Me.Is30.TabIndex = 4545
        Me.Is30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is29.ForeColor = System.Drawing.Color.Blue
        Me.Is29.Location = New System.Drawing.Point(0, 303)
        Me.Is29.Name = "Is29"
        Me.Is29.Size = New System.Drawing.Size(40, 30)
        Me.Is29.TabIndex = 4544
        Me.Is29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is28.ForeColor = System.Drawing.Color.Blue
        Me.Is28.Location = New System.Drawing.Point(0, 268)
        Me.Is28.Name = "Is28"
        Me.Is28.Size = New System.Drawing.Size(40, 30)
        Me.Is28.TabIndex = 4543
        Me.Is28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is27.ForeColor = System.Drawing.Color.Blue
        Me.Is27.Location = New System.Drawing.Point(0, 233)
        Me.Is27.Name = "Is27"
        Me.Is27.Size = New System.Drawing.Size(40, 30)
        Me.Is27.TabIndex = 4542
        Me.Is27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is26.ForeColor = System.Drawing.Color.Blue
        Me.Is26.Location = New System.Drawing.Point(0, 198)
        Me.Is26.Name = "Is26"
        Me.Is26.Size = New System.Drawing.Size(40, 30)
        Me.Is26.TabIndex = 4541
        Me.Is26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is25.ForeColor = System.Drawing.Color.Blue
        Me.Is25.Location = New System.Drawing.Point(0, 143)
        Me.Is25.Name = "Is25"
        Me.Is25.Size = New System.Drawing.Size(40, 30)
        Me.Is25.TabIndex = 4540
        Me.Is25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is24.ForeColor = System.Drawing.Color.Blue
        Me.Is24.Location = New System.Drawing.Point(0, 108)
        Me.Is24.Name = "Is24"
        Me.Is24.Size = New System.Drawing.Size(40, 30)
        Me.Is24.TabIndex = 4539
        Me.Is24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is23.ForeColor = System.Drawing.Color.Blue
        Me.Is23.Location = New System.Drawing.Point(0, 73)
        Me.Is23.Name = "Is23"
        Me.Is23.Size = New System.Drawing.Size(40, 30)
        Me.Is23.TabIndex = 4538
        Me.Is23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is22.ForeColor = System.Drawing.Color.Blue
        Me.Is22.Location = New System.Drawing.Point(0, 38)
        Me.Is22.Name = "Is22"
        Me.Is22.Size = New System.Drawing.Size(40, 30)
        Me.Is22.TabIndex = 4537
        Me.Is22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is21.ForeColor = System.Drawing.Color.Blue
        Me.Is21.Location = New System.Drawing.Point(0, 2)
        Me.Is21.Name = "Is21"
        Me.Is21.Size = New System.Drawing.Size(40, 30)
        Me.Is21.TabIndex = 4536
        Me.Is21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3c2.Controls.Add(Me.Is20)
        Me.Panel3c2.Controls.Add(Me.Is19)
        Me.Panel3c2.Controls.Add(Me.Is18)
        Me.Panel3c2.Controls.Add(Me.Is17)
        Me.Panel3c2.Controls.Add(Me.Is16)
        Me.Panel3c2.Controls.Add(Me.Is15)
        Me.Panel3c2.Controls.Add(Me.Is14)
        Me.Panel3c2.Controls.Add(Me.Is13)
        Me.Panel3c2.Controls.Add(Me.Is12)
        Me.Panel3c2.Controls.Add(Me.Is11)
        Me.Panel3c2.Location = New System.Drawing.Point(299, 82)
        Me.Panel3c2.Name = "Panel3c2"
        Me.Panel3c2.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c2.TabIndex = 4590
        Me.Is20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is20.ForeColor = System.Drawing.Color.Blue
        Me.Is20.Location = New System.Drawing.Point(0, 337)
        Me.Is20.Name = "Is20"
        Me.Is20.Size = New System.Drawing.Size(40, 30)
        Me.Is20.TabIndex = 4540
        Me.Is20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is19.ForeColor = System.Drawing.Color.Blue
        Me.Is19.Location = New System.Drawing.Point(0, 302)
        Me.Is19.Name = "Is19"
        Me.Is19.Size = New System.Drawing.Size(40, 30)
        Me.Is19.TabIndex = 4539
        Me.Is19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is18.ForeColor = System.Drawing.Color.Blue
        Me.Is18.Location = New System.Drawing.Point(0, 267)
        Me.Is18.Name = "Is18"
        Me.Is18.Size = New System.Drawing.Size(40, 30)
        Me.Is18.TabIndex = 4538
        Me.Is18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is17.ForeColor = System.Drawing.Color.Blue
        Me.Is17.Location = New System.Drawing.Point(0, 232)
        Me.Is17.Name = "Is17"
        Me.Is17.Size = New System.Drawing.Size(40, 30)
        Me.Is17.TabIndex = 4537
        Me.Is17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is16.ForeColor = System.Drawing.Color.Blue
        Me.Is16.Location = New System.Drawing.Point(0, 197)
        Me.Is16.Name = "Is16"
        Me.Is16.Size = New System.Drawing.Size(40, 30)
        Me.Is16.TabIndex = 4536
        Me.Is16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is15.ForeColor = System.Drawing.Color.Blue
        Me.Is15.Location = New System.Drawing.Point(0, 142)
        Me.Is15.Name = "Is15"
        Me.Is15.Size = New System.Drawing.Size(40, 30)
        Me.Is15.TabIndex = 4535
        Me.Is15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is14.ForeColor = System.Drawing.Color.Blue
        Me.Is14.Location = New System.Drawing.Point(0, 107)
        Me.Is14.Name = "Is14"
        Me.Is14.Size = New System.Drawing.Size(40, 30)
        Me.Is14.TabIndex = 4534
        Me.Is14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is13.ForeColor = System.Drawing.Color.Blue
        Me.Is13.Location = New System.Drawing.Point(0, 72)
        Me.Is13.Name = "Is13"
        Me.Is13.Size = New System.Drawing.Size(40, 30)
        Me.Is13.TabIndex = 4533
        Me.Is13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is12.ForeColor = System.Drawing.Color.Blue
        Me.Is12.Location = New System.Drawing.Point(0, 37)
        Me.Is12.Name = "Is12"
        Me.Is12.Size = New System.Drawing.Size(40, 30)
        Me.Is12.TabIndex = 4532
        Me.Is12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is11.ForeColor = System.Drawing.Color.Blue
        Me.Is11.Location = New System.Drawing.Point(0, 2)
        Me.Is11.Name = "Is11"
        Me.Is11.Size = New System.Drawing.Size(40, 30)
        Me.Is11.TabIndex = 4531
        Me.Is11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3c1.Controls.Add(Me.Is10)
        Me.Panel3c1.Controls.Add(Me.Is9)
        Me.Panel3c1.Controls.Add(Me.Is8)
        Me.Panel3c1.Controls.Add(Me.Is7)
        Me.Panel3c1.Controls.Add(Me.Is6)
        Me.Panel3c1.Controls.Add(Me.Is5)
        Me.Panel3c1.Controls.Add(Me.Is4)
        Me.Panel3c1.Controls.Add(Me.Is3)
        Me.Panel3c1.Controls.Add(Me.Is2)
        Me.Panel3c1.Controls.Add(Me.Is01)
        Me.Panel3c1.Location = New System.Drawing.Point(129, 82)
        Me.Panel3c1.Name = "Panel3c1"
        Me.Panel3c1.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c1.TabIndex = 4589
        Me.Is10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is10.ForeColor = System.Drawing.Color.Blue
        Me.Is10.Location = New System.Drawing.Point(0, 338)
        Me.Is10.Name = "Is10"
        Me.Is10.Size = New System.Drawing.Size(40, 30)
        Me.Is10.TabIndex = 4535
        Me.Is10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is9.ForeColor = System.Drawing.Color.Blue
        Me.Is9.Location = New System.Drawing.Point(0, 302)
        Me.Is9.Name = "Is9"
        Me.Is9.Size = New System.Drawing.Size(40, 30)
        Me.Is9.TabIndex = 4534
        Me.Is9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is8.ForeColor = System.Drawing.Color.Blue
        Me.Is8.Location = New System.Drawing.Point(0, 267)
        Me.Is8.Name = "Is8"
        Me.Is8.Size = New System.Drawing.Size(40, 30)
        Me.Is8.TabIndex = 4533
        Me.Is8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is7.ForeColor = System.Drawing.Color.Blue
        Me.Is7.Location = New System.Drawing.Point(0, 232)
        Me.Is7.Name = "Is7"
        Me.Is7.Size = New System.Drawing.Size(40, 30)
        Me.Is7.TabIndex = 4532
        Me.Is7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is6.ForeColor = System.Drawing.Color.Blue
        Me.Is6.Location = New System.Drawing.Point(0, 197)
        Me.Is6.Name = "Is6"
        Me.Is6.Size = New System.Drawing.Size(40, 30)
        Me.Is6.TabIndex = 4531
        Me.Is6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is5.ForeColor = System.Drawing.Color.Blue
        Me.Is5.Location = New System.Drawing.Point(0, 142)
        Me.Is5.Name = "Is5"
        Me.Is5.Size = New System.Drawing.Size(40, 30)
        Me.Is5.TabIndex = 4530
        Me.Is5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is4.ForeColor = System.Drawing.Color.Blue
        Me.Is4.Location = New System.Drawing.Point(0, 107)
        Me.Is4.Name = "Is4"
        Me.Is4.Size = New System.Drawing.Size(40, 30)
        Me.Is4.TabIndex = 4529
        Me.Is4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is3.ForeColor = System.Drawing.Color.Blue
        Me.Is3.Location = New System.Drawing.Point(0, 72)
        Me.Is3.Name = "Is3"
        Me.Is3.Size = New System.Drawing.Size(40, 30)
        Me.Is3.TabIndex = 4528
        Me.Is3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is2.ForeColor = System.Drawing.Color.Blue
        Me.Is2.Location = New System.Drawing.Point(0, 37)
        Me.Is2.Name = "Is2"
        Me.Is2.Size = New System.Drawing.Size(40, 30)
        Me.Is2.TabIndex = 4527
        Me.Is2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Is01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Is01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Is01.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Is01.ForeColor = System.Drawing.Color.Blue
        Me.Is01.Location = New System.Drawing.Point(0, 2)
        Me.Is01.Name = "Is01"
        Me.Is01.Size = New System.Drawing.Size(40, 30)
        Me.Is01.TabIndex = 4526
        Me.Is01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef40.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef40.ForeColor = System.Drawing.Color.Black
        Me.Oef40.Location = New System.Drawing.Point(517, 419)
        Me.Oef40.Name = "Oef40"
        Me.Oef40.Size = New System.Drawing.Size(120, 30)
        Me.Oef40.TabIndex = 4588
        Me.Oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef39.ForeColor = System.Drawing.Color.Black
        Me.Oef39.Location = New System.Drawing.Point(517, 384)
        Me.Oef39.Name = "Oef39"
        Me.Oef39.Size = New System.Drawing.Size(120, 30)
        Me.Oef39.TabIndex = 4587
        Me.Oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef38.ForeColor = System.Drawing.Color.Black
        Me.Oef38.Location = New System.Drawing.Point(517, 349)
        Me.Oef38.Name = "Oef38"
        Me.Oef38.Size = New System.Drawing.Size(120, 30)
        Me.Oef38.TabIndex = 4586
        Me.Oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef37.ForeColor = System.Drawing.Color.Black
        Me.Oef37.Location = New System.Drawing.Point(518, 314)
        Me.Oef37.Name = "Oef37"
        Me.Oef37.Size = New System.Drawing.Size(120, 30)
        Me.Oef37.TabIndex = 4585
        Me.Oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef30.ForeColor = System.Drawing.Color.Black
        Me.Oef30.Location = New System.Drawing.Point(350, 419)
        Me.Oef30.Name = "Oef30"
        Me.Oef30.Size = New System.Drawing.Size(120, 30)
        Me.Oef30.TabIndex = 4584
        Me.Oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef29.ForeColor = System.Drawing.Color.Black
        Me.Oef29.Location = New System.Drawing.Point(350, 384)
        Me.Oef29.Name = "Oef29"
        Me.Oef29.Size = New System.Drawing.Size(120, 30)
        Me.Oef29.TabIndex = 4583
        Me.Oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef28.ForeColor = System.Drawing.Color.Black
        Me.Oef28.Location = New System.Drawing.Point(350, 349)
        Me.Oef28.Name = "Oef28"
        Me.Oef28.Size = New System.Drawing.Size(120, 30)
        Me.Oef28.TabIndex = 4582
        Me.Oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef27.ForeColor = System.Drawing.Color.Black
        Me.Oef27.Location = New System.Drawing.Point(348, 314)
        Me.Oef27.Name = "Oef27"
        Me.Oef27.Size = New System.Drawing.Size(120, 30)
        Me.Oef27.TabIndex = 4581
        Me.Oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef20.ForeColor = System.Drawing.Color.Black
        Me.Oef20.Location = New System.Drawing.Point(179, 419)
        Me.Oef20.Name = "Oef20"
        Me.Oef20.Size = New System.Drawing.Size(120, 30)
        Me.Oef20.TabIndex = 4580
        Me.Oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef19.ForeColor = System.Drawing.Color.Black
        Me.Oef19.Location = New System.Drawing.Point(179, 384)
        Me.Oef19.Name = "Oef19"
        Me.Oef19.Size = New System.Drawing.Size(120, 30)
        Me.Oef19.TabIndex = 4579
        Me.Oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef18.ForeColor = System.Drawing.Color.Black
        Me.Oef18.Location = New System.Drawing.Point(179, 349)
        Me.Oef18.Name = "Oef18"
        Me.Oef18.Size = New System.Drawing.Size(120, 30)
        Me.Oef18.TabIndex = 4578
        Me.Oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef17.ForeColor = System.Drawing.Color.Black
        Me.Oef17.Location = New System.Drawing.Point(179, 314)
        Me.Oef17.Name = "Oef17"
        Me.Oef17.Size = New System.Drawing.Size(120, 30)
        Me.Oef17.TabIndex = 4577
        Me.Oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef10.ForeColor = System.Drawing.Color.Black
        Me.Oef10.Location = New System.Drawing.Point(8, 419)
        Me.Oef10.Name = "Oef10"
        Me.Oef10.Size = New System.Drawing.Size(120, 30)
        Me.Oef10.TabIndex = 4576
        Me.Oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef9.ForeColor = System.Drawing.Color.Black
        Me.Oef9.Location = New System.Drawing.Point(8, 384)
        Me.Oef9.Name = "Oef9"
        Me.Oef9.Size = New System.Drawing.Size(120, 30)
        Me.Oef9.TabIndex = 4575
        Me.Oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef8.ForeColor = System.Drawing.Color.Black
        Me.Oef8.Location = New System.Drawing.Point(8, 349)
        Me.Oef8.Name = "Oef8"
        Me.Oef8.Size = New System.Drawing.Size(120, 30)
        Me.Oef8.TabIndex = 4574
        Me.Oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef7.ForeColor = System.Drawing.Color.Black
        Me.Oef7.Location = New System.Drawing.Point(8, 314)
        Me.Oef7.Name = "Oef7"
        Me.Oef7.Size = New System.Drawing.Size(120, 30)
        Me.Oef7.TabIndex = 4573
        Me.Oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(517, 279)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 30)
        Me.Oef36.TabIndex = 4572
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(519, 224)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 30)
        Me.Oef35.TabIndex = 4571
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(520, 189)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 30)
        Me.Oef34.TabIndex = 4570
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(519, 154)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 30)
        Me.Oef33.TabIndex = 4569
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(519, 119)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 30)
        Me.Oef32.TabIndex = 4568
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(348, 279)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 30)
        Me.Oef26.TabIndex = 4567
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(349, 224)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 30)
        Me.Oef25.TabIndex = 4566
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(349, 189)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 30)
        Me.Oef24.TabIndex = 4565
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(349, 154)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 30)
        Me.Oef23.TabIndex = 4564
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(349, 119)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 30)
        Me.Oef22.TabIndex = 4563
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(179, 279)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 30)
        Me.Oef16.TabIndex = 4562
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(180, 224)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 30)
        Me.Oef15.TabIndex = 4561
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(180, 189)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 30)
        Me.Oef14.TabIndex = 4560
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(180, 154)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 30)
        Me.Oef13.TabIndex = 4559
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(180, 119)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 30)
        Me.Oef12.TabIndex = 4558
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(8, 279)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 30)
        Me.Oef6.TabIndex = 4557
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(8, 224)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 30)
        Me.Oef5.TabIndex = 4556
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(8, 189)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 30)
        Me.Oef4.TabIndex = 4555
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(8, 154)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 30)
        Me.Oef3.TabIndex = 4554
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(8, 119)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 30)
        Me.Oef2.TabIndex = 4553
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(519, 84)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 30)
        Me.Oef31.TabIndex = 4552
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(349, 84)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 30)
        Me.Oef21.TabIndex = 4551
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(180, 84)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 30)
        Me.Oef11.TabIndex = 4550
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(8, 84)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 30)
        Me.Oef1.TabIndex = 4549
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(751, 175)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(42, 42)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 4379
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(2, 458)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(363, 122)
        Me.Panel10.TabIndex = 2130
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(0, 7)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(106, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BEELD"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(106, 83)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(256, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "17 - 14     =       3"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(106, 45)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(256, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "17 -   4     =     13"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(106, 7)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(256, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "      7 -   4     =       3"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(738, 165)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 2129
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(738, 165)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 2128
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(698, 123)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(140, 140)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 2127
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        Me.Panel3a.Controls.Add(Me.hon)
        Me.Panel3a.Controls.Add(Me.een)
        Me.Panel3a.Controls.Add(Me.tien)
        Me.Panel3a.Controls.Add(Me.som1b)
        Me.Panel3a.Controls.Add(Me.som1a)
        Me.Panel3a.Location = New System.Drawing.Point(688, 303)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(159, 149)
        Me.Panel3a.TabIndex = 2126
        Me.hon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.hon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hon.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hon.ForeColor = System.Drawing.Color.Blue
        Me.hon.Location = New System.Drawing.Point(99, 105)
        Me.hon.Name = "hon"
        Me.hon.Size = New System.Drawing.Size(26, 40)
        Me.hon.TabIndex = 4552
        Me.hon.Text = "8"
        Me.hon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hon.Visible = False
        Me.een.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.een.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.een.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een.ForeColor = System.Drawing.Color.Blue
        Me.een.Location = New System.Drawing.Point(77, 105)
        Me.een.Name = "een"
        Me.een.Size = New System.Drawing.Size(26, 40)
        Me.een.TabIndex = 4551
        Me.een.Text = "8"
        Me.een.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.een.Visible = False
        Me.tien.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tien.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tien.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien.ForeColor = System.Drawing.Color.Red
        Me.tien.Location = New System.Drawing.Point(52, 105)
        Me.tien.Name = "tien"
        Me.tien.Size = New System.Drawing.Size(34, 40)
        Me.tien.TabIndex = 4549
        Me.tien.Text = "8"
        Me.tien.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tien.Visible = False
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.Red
        Me.som1b.Location = New System.Drawing.Point(11, 54)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(136, 40)
        Me.som1b.TabIndex = 4547
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1b.Visible = False
        Me.som1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1a.ForeColor = System.Drawing.Color.Blue
        Me.som1a.Location = New System.Drawing.Point(11, 4)
        Me.som1a.Name = "som1a"
        Me.som1a.Size = New System.Drawing.Size(136, 40)
        Me.som1a.TabIndex = 4546
        Me.som1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(367, 466)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(494, 115)
        Me.raad3a.TabIndex = 2108
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.Blue
        Me.raad2a.Location = New System.Drawing.Point(367, 507)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(494, 70)
        Me.raad2a.TabIndex = 2106
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.Visible = False
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.Red
        Me.raad1a.Location = New System.Drawing.Point(367, 507)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(494, 70)
        Me.raad1a.TabIndex = 2105
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.Visible = False
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(367, 466)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(494, 115)
        Me.info1.TabIndex = 2104
        Me.info1.Text = "Vul in bij het vraagteken."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel1.Cursor = System.Windows.Forms.Cursors.No
        Me.titel1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel1.ForeColor = System.Drawing.Color.White
        Me.titel1.Location = New System.Drawing.Point(265, 49)
        Me.titel1.Name = "titel1"
        Me.titel1.Size = New System.Drawing.Size(362, 45)
        Me.titel1.TabIndex = 5154
        Me.titel1.Text = "Denk  aan  de  splitsingen !"
        Me.titel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.auteurspanel.Controls.Add(Me.Panel14)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5158
        Me.auteurspanel.Visible = False
        Me.Panel14.BackColor = System.Drawing.Color.Blue
        Me.Panel14.Controls.Add(Me.btSluiten)
        Me.Panel14.Controls.Add(Me.Label3)
        Me.Panel14.Controls.Add(Me.Label6)
        Me.Panel14.Controls.Add(Me.Label7)
        Me.Panel14.Controls.Add(Me.Label9)
        Me.Panel14.Location = New System.Drawing.Point(197, 102)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(603, 503)
        Me.Panel14.TabIndex = 5063
        Me.btSluiten.AutoSize = True
        Me.btSluiten.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btSluiten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btSluiten.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSluiten.Location = New System.Drawing.Point(261, 446)
        Me.btSluiten.Name = "btSluiten"
        Me.btSluiten.Size = New System.Drawing.Size(97, 37)
        Me.btSluiten.TabIndex = 3691
        Me.btSluiten.Text = "Sluiten"
        Me.btSluiten.UseVisualStyleBackColor = False
        Me.btSluiten.Visible = False
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(597, 149)
        Me.Label3.TabIndex = 3693
        Me.Label3.Text = "Deze  wiskundesoftware  werd  door Piet  Verhulst ontworpen  met    V i s u a l    B" & _
    "a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Mi" & _
    "crosoft."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(3, 263)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(597, 141)
        Me.Label6.TabIndex = 3695
        Me.Label6.Text = "Meld   tekorten,   fouten,   suggesties, ...    via piet.verhulst@mail.example"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(3, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(597, 113)
        Me.Label7.TabIndex = 3692
        Me.Label7.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(3, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(597, 96)
        Me.Label9.TabIndex = 3694
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.naampanel.Controls.Add(Me.tijd)
        Me.naampanel.Controls.Add(Me.tempo)
        Me.naampanel.Controls.Add(Me.Label4)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5157
        Me.tijd.AutoSize = True
        Me.tijd.Location = New System.Drawing.Point(84, 678)
        Me.tijd.Name = "tijd"
        Me.tijd.Size = New System.Drawing.Size(13, 13)
        Me.tijd.TabIndex = 5128
        Me.tijd.Text = "+"
        Me.tijd.Visible = False
        Me.tempo.AutoSize = True
        Me.tempo.Location = New System.Drawing.Point(58, 678)
        Me.tempo.Name = "tempo"
        Me.tempo.Size = New System.Drawing.Size(10, 13)
        Me.tempo.TabIndex = 5127
        Me.tempo.Text = "-"
        Me.tempo.Visible = False
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 676)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 5126
        Me.Label4.Text = "+"
        Me.Label4.Visible = False
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Raad)
        Me.Panelx.Controls.Add(Me.Naam1)
        Me.Panelx.Controls.Add(Me.Naam4)
        Me.Panelx.Controls.Add(Me.Naam0)
        Me.Panelx.Controls.Add(Me.tbNaam)
        Me.Panelx.Controls.Add(Me.Label5)
        Me.Panelx.Controls.Add(Me.Naam3)
        Me.Panelx.Controls.Add(Me.tbFam)
        Me.Panelx.Controls.Add(Me.Naam5)
        Me.Panelx.Controls.Add(Me.Naam2)
        Me.Panelx.Location = New System.Drawing.Point(616, 48)
        Me.Panelx.Name = "Panelx"
        Me.Panelx.Size = New System.Drawing.Size(364, 610)
        Me.Panelx.TabIndex = 5125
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
        Me.Naam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam1.ForeColor = System.Drawing.Color.Red
        Me.Naam1.Location = New System.Drawing.Point(2, 2)
        Me.Naam1.Name = "Naam1"
        Me.Naam1.Size = New System.Drawing.Size(360, 110)
        Me.Naam1.TabIndex = 3715
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daar" & _
    "in  je roepnaam."
        Me.Naam1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam4.ForeColor = System.Drawing.Color.Blue
        Me.Naam4.Location = New System.Drawing.Point(2, 365)
        Me.Naam4.Name = "Naam4"
        Me.Naam4.Size = New System.Drawing.Size(360, 88)
        Me.Naam4.TabIndex = 3709
        Me.Naam4.Text = "Als   beide   vakjes   ingevuld   zijn,  klik  je  op  OK."
        Me.Naam4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.tbNaam.BackColor = System.Drawing.Color.Silver
        Me.tbNaam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNaam.ForeColor = System.Drawing.Color.Blue
        Me.tbNaam.Location = New System.Drawing.Point(2, 573)
        Me.tbNaam.Name = "tbNaam"
        Me.tbNaam.Size = New System.Drawing.Size(180, 35)
        Me.tbNaam.TabIndex = 3711
        Me.tbNaam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(183, 532)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(179, 40)
        Me.Label5.TabIndex = 3718
        Me.Label5.Text = "familienaam :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.tbFam.BackColor = System.Drawing.Color.Silver
        Me.tbFam.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFam.ForeColor = System.Drawing.Color.Blue
        Me.tbFam.Location = New System.Drawing.Point(183, 573)
        Me.tbFam.Name = "tbFam"
        Me.tbFam.Size = New System.Drawing.Size(180, 35)
        Me.tbFam.TabIndex = 3717
        Me.Naam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam5.ForeColor = System.Drawing.Color.Blue
        Me.Naam5.Location = New System.Drawing.Point(2, 452)
        Me.Naam5.Name = "Naam5"
        Me.Naam5.Size = New System.Drawing.Size(360, 79)
        Me.Naam5.TabIndex = 3713
        Me.Naam5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Naam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Naam2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Naam2.ForeColor = System.Drawing.Color.Blue
        Me.Naam2.Location = New System.Drawing.Point(2, 111)
        Me.Naam2.Name = "Naam2"
        Me.Naam2.Size = New System.Drawing.Size(360, 102)
        Me.Naam2.TabIndex = 3714
        Me.Naam2.Text = "-  dat   is   de   naam   waarmee  je  ouders  je aanspreken of roepen  -"
        Me.Naam2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panely.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panely.Controls.Add(Me.pic)
        Me.Panely.Location = New System.Drawing.Point(24, 48)
        Me.Panely.Name = "Panely"
        Me.Panely.Size = New System.Drawing.Size(595, 610)
        Me.Panely.TabIndex = 0
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(2, 2)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(590, 606)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 3667
        Me.pic.TabStop = False
        Me.voldoende.AutoSize = True
        Me.voldoende.Location = New System.Drawing.Point(47, 489)
        Me.voldoende.Name = "voldoende"
        Me.voldoende.Size = New System.Drawing.Size(13, 13)
        Me.voldoende.TabIndex = 3735
        Me.voldoende.Text = "+"
        Me.voldoende.Visible = False
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5156
        Me.webpanel.Visible = False
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.btCyronoStop.UseVisualStyleBackColor = True
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://users.leerprogramma.example/oefeningen/"
        Me.Cyrono.Location = New System.Drawing.Point(0, 25)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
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
        Me.evaluatiepanel.TabIndex = 5155
        Me.evaluatiepanel.Visible = False
        Me.picBlij.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picBlij.Image = CType(resources.GetObject("picBlij.Image"), System.Drawing.Image)
        Me.picBlij.Location = New System.Drawing.Point(2, 2)
        Me.picBlij.Name = "picBlij"
        Me.picBlij.Size = New System.Drawing.Size(596, 596)
        Me.picBlij.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBlij.TabIndex = 3658
        Me.picBlij.TabStop = False
        Me.picBlij.Visible = False
        Me.picFier.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picFier.Image = CType(resources.GetObject("picFier.Image"), System.Drawing.Image)
        Me.picFier.Location = New System.Drawing.Point(2, 2)
        Me.picFier.Name = "picFier"
        Me.picFier.Size = New System.Drawing.Size(596, 596)
        Me.picFier.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFier.TabIndex = 3657
        Me.picFier.TabStop = False
        Me.picFier.Visible = False
        Me.picSip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.picSip.Image = CType(resources.GetObject("picSip.Image"), System.Drawing.Image)
        Me.picSip.Location = New System.Drawing.Point(2, 2)
        Me.picSip.Name = "picSip"
        Me.picSip.Size = New System.Drawing.Size(596, 596)
        Me.picSip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSip.TabIndex = 3656
        Me.picSip.TabStop = False
        Me.picSip.Visible = False
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3655
        Me.PictureBox1.TabStop = False
        Me.lbEv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv1.ForeColor = System.Drawing.Color.Red
        Me.lbEv1.Location = New System.Drawing.Point(578, 3)
        Me.lbEv1.Name = "lbEv1"
        Me.lbEv1.Size = New System.Drawing.Size(378, 300)
        Me.lbEv1.TabIndex = 3646
        Me.lbEv1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lbEv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv2.ForeColor = System.Drawing.Color.Red
        Me.lbEv2.Location = New System.Drawing.Point(599, 302)
        Me.lbEv2.Name = "lbEv2"
        Me.lbEv2.Size = New System.Drawing.Size(378, 127)
        Me.lbEv2.TabIndex = 3645
        Me.lbEv2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbEv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbEv3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEv3.ForeColor = System.Drawing.Color.Blue
        Me.lbEv3.Location = New System.Drawing.Point(599, 422)
        Me.lbEv3.Name = "lbEv3"
        Me.lbEv3.Size = New System.Drawing.Size(378, 175)
        Me.lbEv3.TabIndex = 3644
        Me.lbEv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.titel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.raad4)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Klik)
        Me.Controls.Add(Me.lbKlik)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TminT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sommen zoals  60 - 20  en  57 - 30"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Klik.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2a.ResumeLayout(False)
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2a6.ResumeLayout(False)
        Me.Panel2a5.ResumeLayout(False)
        Me.Panel2a4.ResumeLayout(False)
        Me.Panel2a3.ResumeLayout(False)
        Me.Panel2a2.ResumeLayout(False)
        Me.Panel2a1.ResumeLayout(False)
        Me.Panel2b.ResumeLayout(False)
        Me.Panel1b1.ResumeLayout(False)
        Me.Panel1a2.ResumeLayout(False)
        Me.Panel1a1.ResumeLayout(False)
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1b.ResumeLayout(False)
        Me.Panel1c.ResumeLayout(False)
        CType(Me.audio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.punten.ResumeLayout(False)
        Me.punten.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel03.ResumeLayout(False)
        Me.Panel3c4.ResumeLayout(False)
        Me.Panel3c3.ResumeLayout(False)
        Me.Panel3c2.ResumeLayout(False)
        Me.Panel3c1.ResumeLayout(False)
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3a.ResumeLayout(False)
        Me.auteurspanel.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents E1 As System.Windows.Forms.Label
    Friend WithEvents E3 As System.Windows.Forms.Label
    Friend WithEvents E4 As System.Windows.Forms.Label
    Friend WithEvents Is01 As System.Windows.Forms.Label
    Friend WithEvents Is10 As System.Windows.Forms.Label
    Friend WithEvents Is11 As System.Windows.Forms.Label
    Friend WithEvents Is12 As System.Windows.Forms.Label
    Friend WithEvents Is13 As System.Windows.Forms.Label
    Friend WithEvents Is14 As System.Windows.Forms.Label
    Friend WithEvents Is15 As System.Windows.Forms.Label
    Friend WithEvents Is16 As System.Windows.Forms.Label
    Friend WithEvents Is17 As System.Windows.Forms.Label
    Friend WithEvents Is18 As System.Windows.Forms.Label
    Friend WithEvents Is19 As System.Windows.Forms.Label
    Friend WithEvents Is2 As System.Windows.Forms.Label
    Friend WithEvents Is20 As System.Windows.Forms.Label
    Friend WithEvents Is21 As System.Windows.Forms.Label
    Friend WithEvents Is22 As System.Windows.Forms.Label
    Friend WithEvents Is23 As System.Windows.Forms.Label
    Friend WithEvents Is24 As System.Windows.Forms.Label
    Friend WithEvents Is25 As System.Windows.Forms.Label
    Friend WithEvents Is26 As System.Windows.Forms.Label
    Friend WithEvents Is27 As System.Windows.Forms.Label
    Friend WithEvents Is28 As System.Windows.Forms.Label
    Friend WithEvents Is29 As System.Windows.Forms.Label
    Friend WithEvents Is3 As System.Windows.Forms.Label
    Friend WithEvents Is30 As System.Windows.Forms.Label
    Friend WithEvents Is31 As System.Windows.Forms.Label
    Friend WithEvents Is32 As System.Windows.Forms.Label
    Friend WithEvents Is33 As System.Windows.Forms.Label
    Friend WithEvents Is34 As System.Windows.Forms.Label
    Friend WithEvents Is35 As System.Windows.Forms.Label
    Friend WithEvents Is36 As System.Windows.Forms.Label
    Friend WithEvents Is37 As System.Windows.Forms.Label
    Friend WithEvents Is38 As System.Windows.Forms.Label
    Friend WithEvents Is39 As System.Windows.Forms.Label
    Friend WithEvents Is4 As System.Windows.Forms.Label
    Friend WithEvents Is40 As System.Windows.Forms.Label
    Friend WithEvents Is5 As System.Windows.Forms.Label
    Friend WithEvents Is6 As System.Windows.Forms.Label
    Friend WithEvents Is7 As System.Windows.Forms.Label
    Friend WithEvents Is8 As System.Windows.Forms.Label
    Friend WithEvents Is9 As System.Windows.Forms.Label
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
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Oef1 As System.Windows.Forms.Label
    Friend WithEvents Oef10 As System.Windows.Forms.Label
    Friend WithEvents Oef11 As System.Windows.Forms.Label
    Friend WithEvents Oef12 As System.Windows.Forms.Label
    Friend WithEvents Oef13 As System.Windows.Forms.Label
    Friend WithEvents Oef14 As System.Windows.Forms.Label
    Friend WithEvents Oef15 As System.Windows.Forms.Label
    Friend WithEvents Oef16 As System.Windows.Forms.Label
    Friend WithEvents Oef17 As System.Windows.Forms.Label
    Friend WithEvents Oef18 As System.Windows.Forms.Label
    Friend WithEvents Oef19 As System.Windows.Forms.Label
    Friend WithEvents Oef2 As System.Windows.Forms.Label
    Friend WithEvents Oef20 As System.Windows.Forms.Label
    Friend WithEvents Oef21 As System.Windows.Forms.Label
    Friend WithEvents Oef22 As System.Windows.Forms.Label
    Friend WithEvents Oef23 As System.Windows.Forms.Label
    Friend WithEvents Oef24 As System.Windows.Forms.Label
    Friend WithEvents Oef25 As System.Windows.Forms.Label
    Friend WithEvents Oef26 As System.Windows.Forms.Label
    Friend WithEvents Oef27 As System.Windows.Forms.Label
    Friend WithEvents Oef28 As System.Windows.Forms.Label
    Friend WithEvents Oef29 As System.Windows.Forms.Label
    Friend WithEvents Oef3 As System.Windows.Forms.Label
    Friend WithEvents Oef30 As System.Windows.Forms.Label
    Friend WithEvents Oef31 As System.Windows.Forms.Label
    Friend WithEvents Oef32 As System.Windows.Forms.Label
    Friend WithEvents Oef33 As System.Windows.Forms.Label
    Friend WithEvents Oef34 As System.Windows.Forms.Label
    Friend WithEvents Oef35 As System.Windows.Forms.Label
    Friend WithEvents Oef36 As System.Windows.Forms.Label
    Friend WithEvents Oef37 As System.Windows.Forms.Label
    Friend WithEvents Oef38 As System.Windows.Forms.Label
    Friend WithEvents Oef39 As System.Windows.Forms.Label
    Friend WithEvents Oef4 As System.Windows.Forms.Label
    Friend WithEvents Oef40 As System.Windows.Forms.Label
    Friend WithEvents Oef5 As System.Windows.Forms.Label
    Friend WithEvents Oef6 As System.Windows.Forms.Label
    Friend WithEvents Oef7 As System.Windows.Forms.Label
    Friend WithEvents Oef8 As System.Windows.Forms.Label
    Friend WithEvents Oef9 As System.Windows.Forms.Label
    Friend WithEvents Panel03 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents Panel1a1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    Friend WithEvents Panel1b1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1c As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel3a As System.Windows.Forms.Panel
    Friend WithEvents Panel3c1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3c2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3c3 As System.Windows.Forms.Panel
    Friend WithEvents Panel3c4 As System.Windows.Forms.Panel
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T1 As System.Windows.Forms.Label
    Friend WithEvents T2 As System.Windows.Forms.Label
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents dus As System.Windows.Forms.Label
    Friend WithEvents een10a As System.Windows.Forms.Label
    Friend WithEvents een10b As System.Windows.Forms.Label
    Friend WithEvents een1a As System.Windows.Forms.Label
    Friend WithEvents een1b As System.Windows.Forms.Label
    Friend WithEvents een2 As System.Windows.Forms.Label
    Friend WithEvents een2a As System.Windows.Forms.Label
    Friend WithEvents een2b As System.Windows.Forms.Label
    Friend WithEvents een3a As System.Windows.Forms.Label
    Friend WithEvents een3b As System.Windows.Forms.Label
    Friend WithEvents een4a As System.Windows.Forms.Label
    Friend WithEvents een4b As System.Windows.Forms.Label
    Friend WithEvents een5a As System.Windows.Forms.Label
    Friend WithEvents een5b As System.Windows.Forms.Label
    Friend WithEvents een6a As System.Windows.Forms.Label
    Friend WithEvents een6b As System.Windows.Forms.Label
    Friend WithEvents een7a As System.Windows.Forms.Label
    Friend WithEvents een7b As System.Windows.Forms.Label
    Friend WithEvents een8a As System.Windows.Forms.Label
    Friend WithEvents een8b As System.Windows.Forms.Label
    Friend WithEvents een9a As System.Windows.Forms.Label
    Friend WithEvents een9b As System.Windows.Forms.Label
    Friend WithEvents en1 As System.Windows.Forms.Label
    Friend WithEvents en2 As System.Windows.Forms.Label
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents gelijk1 As System.Windows.Forms.Label
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    Friend WithEvents goed3c As System.Windows.Forms.PictureBox
    Friend WithEvents hon As System.Windows.Forms.Label
    Friend WithEvents hulp1 As System.Windows.Forms.Label
    Friend WithEvents hulp2 As System.Windows.Forms.Label
    Friend WithEvents hulp3 As System.Windows.Forms.Label
    Friend WithEvents hulp4 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents is1 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a3 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a3 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a3 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a3 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a3 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a3 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a3 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a3 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a3 As System.Windows.Forms.Label
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents ook As System.Windows.Forms.Label
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents plus1 As System.Windows.Forms.Label
    Friend WithEvents plus2 As System.Windows.Forms.Label
    Friend WithEvents plus3 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad1a As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad2a As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad3a As System.Windows.Forms.Label
    Friend WithEvents raad4 As System.Windows.Forms.Label
    Friend WithEvents som1a As System.Windows.Forms.Label
    Friend WithEvents som1b As System.Windows.Forms.Label
    Friend WithEvents somE2 As System.Windows.Forms.Label
    Friend WithEvents somE3 As System.Windows.Forms.Label
    Friend WithEvents somT1 As System.Windows.Forms.Label
    Friend WithEvents stok1a As System.Windows.Forms.Label
    Friend WithEvents stok2a As System.Windows.Forms.Label
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents tien10a As System.Windows.Forms.Label
    Friend WithEvents tien10b As System.Windows.Forms.Label
    Friend WithEvents tien1a As System.Windows.Forms.Label
    Friend WithEvents tien1b As System.Windows.Forms.Label
    Friend WithEvents tien2a As System.Windows.Forms.Label
    Friend WithEvents tien2b As System.Windows.Forms.Label
    Friend WithEvents tien3a As System.Windows.Forms.Label
    Friend WithEvents tien3b As System.Windows.Forms.Label
    Friend WithEvents tien4a As System.Windows.Forms.Label
    Friend WithEvents tien4b As System.Windows.Forms.Label
    Friend WithEvents tien5a As System.Windows.Forms.Label
    Friend WithEvents tien5b As System.Windows.Forms.Label
    Friend WithEvents tien6a As System.Windows.Forms.Label
    Friend WithEvents tien6b As System.Windows.Forms.Label
    Friend WithEvents tien7a As System.Windows.Forms.Label
    Friend WithEvents tien7b As System.Windows.Forms.Label
    Friend WithEvents tien8a As System.Windows.Forms.Label
    Friend WithEvents tien8b As System.Windows.Forms.Label
    Friend WithEvents tien9a As System.Windows.Forms.Label
    Friend WithEvents tien9b As System.Windows.Forms.Label
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents titel1 As System.Windows.Forms.Label
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents weet As System.Windows.Forms.Label
End Class
