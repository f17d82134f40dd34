Partial Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    Friend WithEvents goed2a As PictureBox
    Friend WithEvents fout1a As PictureBox
    Friend WithEvents min1 As Label
    Friend WithEvents plus3 As Label
    Friend WithEvents spl3 As Label
    Friend WithEvents stok3c As Label
    Friend WithEvents stok2c As Label
    Friend WithEvents stok1c As Label
    Friend WithEvents spl1 As Label
    Friend WithEvents stok4b As Label
    Friend WithEvents stok2b As Label
    Friend WithEvents stok3b As Label
    Friend WithEvents stok1b As Label
    Friend WithEvents spl2 As Label
    Friend WithEvents is1 As Label
    Friend WithEvents plus2 As Label
    Friend WithEvents Panel1b3 As Panel
    Friend WithEvents som2b As Label
    Friend WithEvents som2a As Label
    Friend WithEvents Panel1b2 As Panel
    Friend WithEvents som1b As Label
    Friend WithEvents som1a As Label
    Friend WithEvents Panel1b1 As Panel
    Friend WithEvents som3b As Label
    Friend WithEvents som3a As Label
    Friend WithEvents Panel1a3 As Panel
    Friend WithEvents stap1b As Label
    Friend WithEvents stap1a As Label
    Friend WithEvents Panel1a2 As Panel
    Friend WithEvents e2 As Label
    Friend WithEvents t2 As Label
    Friend WithEvents Panel1a1 As Panel
    Friend WithEvents e1 As Label
    Friend WithEvents t1 As Label
    Friend WithEvents stok2a As Label
    Friend WithEvents stok1a As Label
    Friend WithEvents Panel1b As Panel
    Friend WithEvents tien1b As Label
    Friend WithEvents een10b As Label
    Friend WithEvents een2b As Label
    Friend WithEvents een8b As Label
    Friend WithEvents een4b As Label
    Friend WithEvents een6b As Label
    Friend WithEvents een5b As Label
    Friend WithEvents een7b As Label
    Friend WithEvents een3b As Label
    Friend WithEvents een9b As Label
    Friend WithEvents tien4b As Label
    Friend WithEvents tien3b As Label
    Friend WithEvents tien2b As Label
    Friend WithEvents tien5b As Label
    Friend WithEvents een1b As Label
    Friend WithEvents tien9b As Label
    Friend WithEvents tien8b As Label
    Friend WithEvents tien6b As Label
    Friend WithEvents tien7b As Label
    Friend WithEvents tien10b As Label
    Friend WithEvents Panel1a As Panel
    Friend WithEvents tien1a As Label
    Friend WithEvents een2a As Label
    Friend WithEvents een10a As Label
    Friend WithEvents een8a As Label
    Friend WithEvents een9a As Label
    Friend WithEvents een7a As Label
    Friend WithEvents een5a As Label
    Friend WithEvents een6a As Label
    Friend WithEvents een3a As Label
    Friend WithEvents een4a As Label
    Friend WithEvents tien2a As Label
    Friend WithEvents een1a As Label
    Friend WithEvents tien3a As Label
    Friend WithEvents tien9a As Label
    Friend WithEvents tien8a As Label
    Friend WithEvents tien6a As Label
    Friend WithEvents tien7a As Label
    Friend WithEvents tien5a As Label
    Friend WithEvents tien4a As Label
    Friend WithEvents tien10a As Label
    Friend WithEvents plus1 As Label
    Friend WithEvents raam2 As Label
    Friend WithEvents raam3 As Label
    Friend WithEvents raam1 As Label
    Friend WithEvents raam4 As Label
    Friend WithEvents raadx As Label
    Friend WithEvents titel As Label
    Friend WithEvents webpanel As Panel
    Friend WithEvents btCyronoStop As Button
    Friend WithEvents tbCyrono As TextBox
    Friend WithEvents Cyrono As WebBrowser
    Friend WithEvents auteurspanel As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents btSluiten As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents naampanel As Panel
    Friend WithEvents tijd As Label
    Friend WithEvents tempo As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Panelx As Panel
    Friend WithEvents btOK As Button
    Friend WithEvents btSluit As Button
    Friend WithEvents Raad As Label
    Friend WithEvents Naam1 As Label
    Friend WithEvents Naam4 As Label
    Friend WithEvents Naam0 As Label
    Friend WithEvents tbNaam As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Naam3 As Label
    Friend WithEvents tbFam As TextBox
    Friend WithEvents Naam5 As Label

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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TE_plus_TE_mb))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mn0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn7 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn8 = New System.Windows.Forms.ToolStripMenuItem
        Me.mn9 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnStop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnAuteur = New System.Windows.Forms.ToolStripMenuItem
        Me.Rapport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnWebstek = New System.Windows.Forms.ToolStripMenuItem
        Me.raad3 = New System.Windows.Forms.Label
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.raad0 = New System.Windows.Forms.Label
        Me.btStop = New System.Windows.Forms.Button
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1500 = New System.Windows.Forms.Timer(Me.components)
        Me.auteur1 = New System.Windows.Forms.Label
        Me.webstek = New System.Windows.Forms.Label
        Me.raad0b = New System.Windows.Forms.Label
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
        Me.btOef = New System.Windows.Forms.Button
        Me.Timer5000 = New System.Windows.Forms.Timer(Me.components)
        Me.audio = New AxWMPLib.AxWindowsMediaPlayer
        Me.uit = New System.Windows.Forms.Label
        Me.aan = New System.Windows.Forms.PictureBox
        Me.btUit = New System.Windows.Forms.Button
        Me.btAan = New System.Windows.Forms.Button
        Me.ProcessRapport = New System.Diagnostics.Process
        Me.punten = New System.Windows.Forms.Panel
        Me.lbTel8 = New System.Windows.Forms.Label
        Me.lbTel9 = New System.Windows.Forms.Label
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
        Me.raad3a = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.hulp4 = New System.Windows.Forms.Label
        Me.hulp3 = New System.Windows.Forms.Label
        Me.hulp2 = New System.Windows.Forms.Label
        Me.hulp1 = New System.Windows.Forms.Label
        Me.raad2d = New System.Windows.Forms.Label
        Me.raad1d = New System.Windows.Forms.Label
        Me.info1 = New System.Windows.Forms.Label
        Me.fout1d = New System.Windows.Forms.PictureBox
        Me.goed1d = New System.Windows.Forms.PictureBox
        Me.goed2d = New System.Windows.Forms.PictureBox
        Me.goed3d = New System.Windows.Forms.PictureBox
        Me.Panel3a = New System.Windows.Forms.Panel
        Me.een = New System.Windows.Forms.Label
        Me.tien = New System.Windows.Forms.Label
        Me.som1d = New System.Windows.Forms.Label
        Me.som1c = New System.Windows.Forms.Label
        Me.Panel02 = New System.Windows.Forms.Panel
        Me.Panel4a = New System.Windows.Forms.Panel
        Me.fout1 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.goed3 = New System.Windows.Forms.PictureBox
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.lb10 = New System.Windows.Forms.Label
        Me.lb5 = New System.Windows.Forms.Label
        Me.lb9 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lb8 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb7 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb6 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.vak4i = New System.Windows.Forms.Label
        Me.vak3i = New System.Windows.Forms.Label
        Me.vak2i = New System.Windows.Forms.Label
        Me.vak1i = New System.Windows.Forms.Label
        Me.vak4h = New System.Windows.Forms.Label
        Me.vak3h = New System.Windows.Forms.Label
        Me.vak2h = New System.Windows.Forms.Label
        Me.vak1h = New System.Windows.Forms.Label
        Me.vak4g = New System.Windows.Forms.Label
        Me.vak3g = New System.Windows.Forms.Label
        Me.vak2g = New System.Windows.Forms.Label
        Me.vak1g = New System.Windows.Forms.Label
        Me.vak4f = New System.Windows.Forms.Label
        Me.vak3f = New System.Windows.Forms.Label
        Me.vak2f = New System.Windows.Forms.Label
        Me.vak1f = New System.Windows.Forms.Label
        Me.vak4e = New System.Windows.Forms.Label
        Me.vak3e = New System.Windows.Forms.Label
        Me.vak2e = New System.Windows.Forms.Label
        Me.vak1e = New System.Windows.Forms.Label
        Me.vak4d = New System.Windows.Forms.Label
        Me.vak3d = New System.Windows.Forms.Label
        Me.vak2d = New System.Windows.Forms.Label
        Me.vak1d = New System.Windows.Forms.Label
        Me.vak4c = New System.Windows.Forms.Label
        Me.vak3c = New System.Windows.Forms.Label
        Me.vak2c = New System.Windows.Forms.Label
        Me.vak1c = New System.Windows.Forms.Label
        Me.vak4b = New System.Windows.Forms.Label
        Me.vak3b = New System.Windows.Forms.Label
        Me.vak2b = New System.Windows.Forms.Label
        Me.vak1b = New System.Windows.Forms.Label
        Me.vak4a = New System.Windows.Forms.Label
        Me.vak3a = New System.Windows.Forms.Label
        Me.vak2a = New System.Windows.Forms.Label
        Me.vak1a = New System.Windows.Forms.Label
        Me.lb9a = New System.Windows.Forms.Label
        Me.lb8a = New System.Windows.Forms.Label
        Me.lb6a = New System.Windows.Forms.Label
        Me.lb5a = New System.Windows.Forms.Label
        Me.lb7a = New System.Windows.Forms.Label
        Me.lb4a = New System.Windows.Forms.Label
        Me.lb3a = New System.Windows.Forms.Label
        Me.lb2a = New System.Windows.Forms.Label
        Me.lb1a = New System.Windows.Forms.Label
        Me.Panel01 = New System.Windows.Forms.Panel
        Me.Panel01a = New System.Windows.Forms.Panel
        Me.raadx = New System.Windows.Forms.Label
        Me.raam2 = New System.Windows.Forms.Label
        Me.raam3 = New System.Windows.Forms.Label
        Me.raam1 = New System.Windows.Forms.Label
        Me.raam4 = New System.Windows.Forms.Label
        Me.stok2a = New System.Windows.Forms.Label
        Me.stok1a = New System.Windows.Forms.Label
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
        Me.Panel1a = New System.Windows.Forms.Panel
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
        Me.streep2 = New System.Windows.Forms.Label
        Me.streep1 = New System.Windows.Forms.Label
        Me.en4 = New System.Windows.Forms.Label
        Me.en3 = New System.Windows.Forms.Label
        Me.plus1 = New System.Windows.Forms.Label
        Me.plus2 = New System.Windows.Forms.Label
        Me.min1 = New System.Windows.Forms.Label
        Me.plus3 = New System.Windows.Forms.Label
        Me.goed3a = New System.Windows.Forms.PictureBox
        Me.goed1a = New System.Windows.Forms.PictureBox
        Me.goed2a = New System.Windows.Forms.PictureBox
        Me.fout1a = New System.Windows.Forms.PictureBox
        Me.spl3 = New System.Windows.Forms.Label
        Me.stok3c = New System.Windows.Forms.Label
        Me.stok2c = New System.Windows.Forms.Label
        Me.stok1c = New System.Windows.Forms.Label
        Me.spl1 = New System.Windows.Forms.Label
        Me.stok4b = New System.Windows.Forms.Label
        Me.stok2b = New System.Windows.Forms.Label
        Me.stok3b = New System.Windows.Forms.Label
        Me.stok1b = New System.Windows.Forms.Label
        Me.spl2 = New System.Windows.Forms.Label
        Me.is1 = New System.Windows.Forms.Label
        Me.Panel1b3 = New System.Windows.Forms.Panel
        Me.som2b = New System.Windows.Forms.Label
        Me.som2a = New System.Windows.Forms.Label
        Me.Panel1b2 = New System.Windows.Forms.Panel
        Me.som1b = New System.Windows.Forms.Label
        Me.som1a = New System.Windows.Forms.Label
        Me.Panel1b1 = New System.Windows.Forms.Panel
        Me.som3b = New System.Windows.Forms.Label
        Me.som3a = New System.Windows.Forms.Label
        Me.Panel1a3 = New System.Windows.Forms.Panel
        Me.stap1b = New System.Windows.Forms.Label
        Me.stap1a = New System.Windows.Forms.Label
        Me.Panel1a2 = New System.Windows.Forms.Panel
        Me.e2 = New System.Windows.Forms.Label
        Me.t2 = New System.Windows.Forms.Label
        Me.Panel1a1 = New System.Windows.Forms.Panel
        Me.e1 = New System.Windows.Forms.Label
        Me.t1 = New System.Windows.Forms.Label
        Me.Panel01b = New System.Windows.Forms.Panel
        Me.goed3b = New System.Windows.Forms.PictureBox
        Me.goed1b = New System.Windows.Forms.PictureBox
        Me.goed2b = New System.Windows.Forms.PictureBox
        Me.fout1b = New System.Windows.Forms.PictureBox
        Me.is1d = New System.Windows.Forms.Label
        Me.is1c = New System.Windows.Forms.Label
        Me.is1b = New System.Windows.Forms.Label
        Me.is1a = New System.Windows.Forms.Label
        Me.stap3 = New System.Windows.Forms.Label
        Me.dus = New System.Windows.Forms.Label
        Me.stap2 = New System.Windows.Forms.Label
        Me.stap1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.e3d = New System.Windows.Forms.Label
        Me.t3d = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.e1d = New System.Windows.Forms.Label
        Me.t1d = New System.Windows.Forms.Label
        Me.plus1d = New System.Windows.Forms.Label
        Me.e2d = New System.Windows.Forms.Label
        Me.t2d = New System.Windows.Forms.Label
        Me.Panel2a6 = New System.Windows.Forms.Panel
        Me.e3c = New System.Windows.Forms.Label
        Me.t3c = New System.Windows.Forms.Label
        Me.Panel2a5 = New System.Windows.Forms.Panel
        Me.e3b = New System.Windows.Forms.Label
        Me.t3b = New System.Windows.Forms.Label
        Me.Panel2a4 = New System.Windows.Forms.Panel
        Me.e3a = New System.Windows.Forms.Label
        Me.t3a = New System.Windows.Forms.Label
        Me.Panel2a3 = New System.Windows.Forms.Panel
        Me.e1c = New System.Windows.Forms.Label
        Me.t1c = New System.Windows.Forms.Label
        Me.plus1c = New System.Windows.Forms.Label
        Me.e2c = New System.Windows.Forms.Label
        Me.t2c = New System.Windows.Forms.Label
        Me.Panel2a2 = New System.Windows.Forms.Panel
        Me.plus1b = New System.Windows.Forms.Label
        Me.e1b = New System.Windows.Forms.Label
        Me.t1b = New System.Windows.Forms.Label
        Me.e2b = New System.Windows.Forms.Label
        Me.t2b = New System.Windows.Forms.Label
        Me.Panel2a1 = New System.Windows.Forms.Panel
        Me.e1a = New System.Windows.Forms.Label
        Me.e2a = New System.Windows.Forms.Label
        Me.t1a = New System.Windows.Forms.Label
        Me.plus1a = New System.Windows.Forms.Label
        Me.t2a = New System.Windows.Forms.Label
        Me.Panel01c = New System.Windows.Forms.Panel
        Me.goed3c = New System.Windows.Forms.PictureBox
        Me.goed1c = New System.Windows.Forms.PictureBox
        Me.goed2c = New System.Windows.Forms.PictureBox
        Me.fout1c = New System.Windows.Forms.PictureBox
        Me.Panel3a3 = New System.Windows.Forms.Panel
        Me.fase2c = New System.Windows.Forms.Label
        Me.fase1c = New System.Windows.Forms.Label
        Me.Panel3a2 = New System.Windows.Forms.Panel
        Me.fase2b = New System.Windows.Forms.Label
        Me.fase1b = New System.Windows.Forms.Label
        Me.Panel3a1 = New System.Windows.Forms.Panel
        Me.fase2a = New System.Windows.Forms.Label
        Me.fase1a = New System.Windows.Forms.Label
        Me.raad3b = New System.Windows.Forms.Label
        Me.raad1c = New System.Windows.Forms.Label
        Me.raad1b = New System.Windows.Forms.Label
        Me.raad2c = New System.Windows.Forms.Label
        Me.raad2b = New System.Windows.Forms.Label
        Me.raad2a = New System.Windows.Forms.Label
        Me.raad1a = New System.Windows.Forms.Label
        Me.vb = New System.Windows.Forms.Panel
        Me.raad3x = New System.Windows.Forms.Label
        Me.raad4x = New System.Windows.Forms.Label
        Me.raad1x = New System.Windows.Forms.Label
        Me.raad2x = New System.Windows.Forms.Label
        Me.titel = New System.Windows.Forms.Label
        Me.oef = New System.Windows.Forms.Label
        Me.evaluatiepanel = New System.Windows.Forms.Panel
        Me.picBlij = New System.Windows.Forms.PictureBox
        Me.picFier = New System.Windows.Forms.PictureBox
        Me.picSip = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.lbEv1 = New System.Windows.Forms.Label
        Me.lbEv2 = New System.Windows.Forms.Label
        Me.lbEv3 = New System.Windows.Forms.Label
        Me.webpanel = New System.Windows.Forms.Panel
        Me.btCyronoStop = New System.Windows.Forms.Button
        Me.tbCyrono = New System.Windows.Forms.TextBox
        Me.Cyrono = New System.Windows.Forms.WebBrowser
        Me.naampanel = New System.Windows.Forms.Panel
        Me.tijd = New System.Windows.Forms.Label
        Me.tempo = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panelx = New System.Windows.Forms.Panel
        Me.btOK = New System.Windows.Forms.Button
        Me.btSluit = New System.Windows.Forms.Button
        Me.Raad = New System.Windows.Forms.Label
        Me.Naam1 = New System.Windows.Forms.Label
        Me.Naam4 = New System.Windows.Forms.Label
        Me.Naam0 = New System.Windows.Forms.Label
        Me.tbNaam = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Naam3 = New System.Windows.Forms.Label
        Me.tbFam = New System.Windows.Forms.TextBox
        Me.Naam5 = New System.Windows.Forms.Label
        Me.Naam2 = New System.Windows.Forms.Label
        Me.Panely = New System.Windows.Forms.Panel
        Me.pic = New System.Windows.Forms.PictureBox
        Me.voldoende = New System.Windows.Forms.Label
        Me.auteurspanel = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.btSluiten = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Klik.SuspendLayout()
        CType(Me.audio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.punten.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel3c4.SuspendLayout()
        Me.Panel3c3.SuspendLayout()
        Me.Panel3c2.SuspendLayout()
        Me.Panel3c1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.fout1d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3d, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a.SuspendLayout()
        Me.Panel02.SuspendLayout()
        Me.Panel4a.SuspendLayout()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel01.SuspendLayout()
        Me.Panel01a.SuspendLayout()
        Me.Panel1b.SuspendLayout()
        Me.Panel1a.SuspendLayout()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1b3.SuspendLayout()
        Me.Panel1b2.SuspendLayout()
        Me.Panel1b1.SuspendLayout()
        Me.Panel1a3.SuspendLayout()
        Me.Panel1a2.SuspendLayout()
        Me.Panel1a1.SuspendLayout()
        Me.Panel01b.SuspendLayout()
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2a6.SuspendLayout()
        Me.Panel2a5.SuspendLayout()
        Me.Panel2a4.SuspendLayout()
        Me.Panel2a3.SuspendLayout()
        Me.Panel2a2.SuspendLayout()
        Me.Panel2a1.SuspendLayout()
        Me.Panel01c.SuspendLayout()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3a3.SuspendLayout()
        Me.Panel3a2.SuspendLayout()
        Me.Panel3a1.SuspendLayout()
        Me.vb.SuspendLayout()
        Me.evaluatiepanel.SuspendLayout()
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.webpanel.SuspendLayout()
        Me.naampanel.SuspendLayout()
        Me.Panelx.SuspendLayout()
        Me.Panely.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.auteurspanel.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn0, Me.mnInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.mn0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn1, Me.mn2, Me.mn3, Me.mn4, Me.mn5, Me.mn6, Me.mn7, Me.mn8, Me.mn9, Me.mnStop})
        Me.mn0.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn0.Name = "mn0"
        Me.mn0.Size = New System.Drawing.Size(59, 23)
        Me.mn0.Text = "Menu"
        Me.mn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn1.Name = "mn1"
        Me.mn1.Size = New System.Drawing.Size(762, 22)
        Me.mn1.Text = "1.  Optellingen zoals  67 + 28  in    d r i e    stappen oplossen  met grafisch" & _
            "e voorstelling."
        Me.mn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn2.Name = "mn2"
        Me.mn2.Size = New System.Drawing.Size(762, 22)
        Me.mn2.Text = "2.  Optellingen zoals  34 + 28  in    t w e e    stappen oplossen  met gra" & _
            "fische voorstelling."
        Me.mn3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn3.Name = "mn3"
        Me.mn3.Size = New System.Drawing.Size(762, 22)
        Me.mn3.Text = "3.  Optellingen zoals  24 + 58  in    d r i e    stappen oplossen  met  tuss" & _
            "enbewerkingen  zonder grafische voorstelling."
        Me.mn4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn4.Name = "mn4"
        Me.mn4.Size = New System.Drawing.Size(762, 22)
        Me.mn4.Text = "4.  Optellingen zoals  45 + 39  in    t w e e    stappen oplossen  met  tuss" & _
            "enbewerkingen  zonder grafische voorstelling."
        Me.mn5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn5.Name = "mn5"
        Me.mn5.Size = New System.Drawing.Size(762, 22)
        Me.mn5.Text = "5.  Optellingen zoals  67 + 28  in    d r i e    stappen oplossen  met  tuss" & _
            "enuitkomsten  zonder grafische voorstelling."
        Me.mn6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn6.Name = "mn6"
        Me.mn6.Size = New System.Drawing.Size(762, 22)
        Me.mn6.Text = "6.  Optellingen zoals  55 + 29  in    t w e e    stappen oplossen  met  tuss" & _
            "enuitkomsten  zonder grafische voorstelling."
        Me.mn7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn7.Name = "mn7"
        Me.mn7.Size = New System.Drawing.Size(762, 22)
        Me.mn7.Text = "7.  Optellingen zoals  54 + 28   koppelen  aan  de  groep  +20   +6    +2"
        Me.mn8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn8.Name = "mn8"
        Me.mn8.Size = New System.Drawing.Size(762, 22)
        Me.mn8.Text = "8.  Optellingen zoals  54 + 28   koppelen  aan  de  groep   +30     -2"
        Me.mn9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mn9.Name = "mn9"
        Me.mn9.Size = New System.Drawing.Size(762, 22)
        Me.mn9.Text = "9.  Optellingen zoals  67 + 28  invullen in een reeks van 40 oefeningen. "
        Me.mnStop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnStop.Name = "mnStop"
        Me.mnStop.Size = New System.Drawing.Size(762, 22)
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
        Me.raad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Cursor = System.Windows.Forms.Cursors.No
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.Black
        Me.raad3.Location = New System.Drawing.Point(10, 522)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 45)
        Me.raad3.TabIndex = 4304
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        Me.raad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Cursor = System.Windows.Forms.Cursors.No
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Blue
        Me.raad2.Location = New System.Drawing.Point(10, 522)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 45)
        Me.raad2.TabIndex = 4303
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        Me.raad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Cursor = System.Windows.Forms.Cursors.No
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Purple
        Me.raad1.Location = New System.Drawing.Point(10, 522)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 45)
        Me.raad1.TabIndex = 4302
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        Me.raad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0.ForeColor = System.Drawing.Color.Red
        Me.raad0.Location = New System.Drawing.Point(10, 522)
        Me.raad0.Name = "raad0"
        Me.raad0.Size = New System.Drawing.Size(980, 45)
        Me.raad0.TabIndex = 4301
        Me.raad0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btStop.BackColor = System.Drawing.Color.SandyBrown
        Me.btStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btStop.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStop.Location = New System.Drawing.Point(890, 630)
        Me.btStop.Name = "btStop"
        Me.btStop.Size = New System.Drawing.Size(100, 42)
        Me.btStop.TabIndex = 4313
        Me.btStop.Text = "Stoppen"
        Me.goedx.BackColor = System.Drawing.SystemColors.Control
        Me.goedx.Image = CType(resources.GetObject("goedx.Image"), System.Drawing.Image)
        Me.goedx.Location = New System.Drawing.Point(912, 639)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goedx.TabIndex = 4312
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        Me.foutx.BackColor = System.Drawing.SystemColors.Control
        Me.foutx.Image = CType(resources.GetObject("foutx.Image"), System.Drawing.Image)
        Me.foutx.Location = New System.Drawing.Point(942, 639)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foutx.TabIndex = 4311
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
        Me.Timer100.Enabled = True
        Me.Timer1500.Interval = 1500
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
        Me.raad0b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad0b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad0b.Cursor = System.Windows.Forms.Cursors.No
        Me.raad0b.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad0b.ForeColor = System.Drawing.Color.Blue
        Me.raad0b.Location = New System.Drawing.Point(10, 567)
        Me.raad0b.Name = "raad0b"
        Me.raad0b.Size = New System.Drawing.Size(980, 45)
        Me.raad0b.TabIndex = 4323
        Me.raad0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Klik.Location = New System.Drawing.Point(912, 115)
        Me.Klik.Name = "Klik"
        Me.Klik.Size = New System.Drawing.Size(65, 404)
        Me.Klik.TabIndex = 4355
        Me.KlikX.BackColor = System.Drawing.SystemColors.Highlight
        Me.KlikX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KlikX.Cursor = System.Windows.Forms.Cursors.No
        Me.KlikX.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlikX.ForeColor = System.Drawing.Color.White
        Me.KlikX.Location = New System.Drawing.Point(2, 2)
        Me.KlikX.Name = "KlikX"
        Me.KlikX.Size = New System.Drawing.Size(61, 400)
        Me.KlikX.TabIndex = 4370
        Me.KlikX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KlikX.Visible = False
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(2, 322)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 40)
        Me.Klik9.TabIndex = 914
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(2, 282)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 40)
        Me.Klik8.TabIndex = 913
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(2, 242)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 40)
        Me.Klik7.TabIndex = 912
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik6.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik6.ForeColor = System.Drawing.Color.White
        Me.Klik6.Location = New System.Drawing.Point(2, 202)
        Me.Klik6.Name = "Klik6"
        Me.Klik6.Size = New System.Drawing.Size(61, 40)
        Me.Klik6.TabIndex = 911
        Me.Klik6.Text = "6"
        Me.Klik6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik5.ForeColor = System.Drawing.Color.White
        Me.Klik5.Location = New System.Drawing.Point(2, 162)
        Me.Klik5.Name = "Klik5"
        Me.Klik5.Size = New System.Drawing.Size(61, 40)
        Me.Klik5.TabIndex = 910
        Me.Klik5.Text = "5"
        Me.Klik5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik4.ForeColor = System.Drawing.Color.White
        Me.Klik4.Location = New System.Drawing.Point(2, 122)
        Me.Klik4.Name = "Klik4"
        Me.Klik4.Size = New System.Drawing.Size(61, 40)
        Me.Klik4.TabIndex = 909
        Me.Klik4.Text = "4"
        Me.Klik4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik3.ForeColor = System.Drawing.Color.White
        Me.Klik3.Location = New System.Drawing.Point(2, 82)
        Me.Klik3.Name = "Klik3"
        Me.Klik3.Size = New System.Drawing.Size(61, 40)
        Me.Klik3.TabIndex = 908
        Me.Klik3.Text = "3"
        Me.Klik3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(2, 42)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 40)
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
        Me.Klik1.Size = New System.Drawing.Size(61, 40)
        Me.Klik1.TabIndex = 906
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Klik0.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik0.ForeColor = System.Drawing.Color.White
        Me.Klik0.Location = New System.Drawing.Point(2, 362)
        Me.Klik0.Name = "Klik0"
        Me.Klik0.Size = New System.Drawing.Size(61, 40)
        Me.Klik0.TabIndex = 905
        Me.Klik0.Text = "0"
        Me.Klik0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbKlik.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbKlik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbKlik.Cursor = System.Windows.Forms.Cursors.No
        Me.lbKlik.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbKlik.ForeColor = System.Drawing.Color.Red
        Me.lbKlik.Location = New System.Drawing.Point(894, 32)
        Me.lbKlik.Name = "lbKlik"
        Me.lbKlik.Size = New System.Drawing.Size(100, 80)
        Me.lbKlik.TabIndex = 4354
        Me.lbKlik.Text = "Klik op het juiste cijfer."
        Me.lbKlik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btOef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btOef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btOef.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOef.Location = New System.Drawing.Point(890, 613)
        Me.btOef.Name = "btOef"
        Me.btOef.Size = New System.Drawing.Size(100, 58)
        Me.btOef.TabIndex = 4356
        Me.btOef.Text = "Volgende oefening"
        Me.btOef.Visible = False
        Me.Timer5000.Interval = 5000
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
        Me.punten.Size = New System.Drawing.Size(848, 41)
        Me.punten.TabIndex = 5126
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
        Me.lbTel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbTel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTel9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTel9.Location = New System.Drawing.Point(710, 9)
        Me.lbTel9.Name = "lbTel9"
        Me.lbTel9.Size = New System.Drawing.Size(15, 16)
        Me.lbTel9.TabIndex = 4361
        Me.lbTel9.Text = "0"
        Me.lbTel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbTel9.Visible = False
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
        Me.Label54.Location = New System.Drawing.Point(257, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 34)
        Me.Label54.TabIndex = 3689
        Me.Label54.Text = "F o u t :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label52.Location = New System.Drawing.Point(729, 2)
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
        Me.lbTot.Location = New System.Drawing.Point(662, 2)
        Me.lbTot.Name = "lbTot"
        Me.lbTot.Size = New System.Drawing.Size(67, 34)
        Me.lbTot.TabIndex = 3692
        Me.lbTot.Text = "100"
        Me.lbTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Panel03)
        Me.Panel3.Location = New System.Drawing.Point(13, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(870, 590)
        Me.Panel3.TabIndex = 5172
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
        Me.Panel03.Controls.Add(Me.raad3a)
        Me.Panel03.Controls.Add(Me.Panel10)
        Me.Panel03.Controls.Add(Me.raad2d)
        Me.Panel03.Controls.Add(Me.raad1d)
        Me.Panel03.Controls.Add(Me.info1)
        Me.Panel03.Controls.Add(Me.fout1d)
        Me.Panel03.Controls.Add(Me.goed1d)
        Me.Panel03.Controls.Add(Me.goed2d)
        Me.Panel03.Controls.Add(Me.goed3d)
        Me.Panel03.Controls.Add(Me.Panel3a)
        Me.Panel03.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel03.Location = New System.Drawing.Point(3, 3)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(864, 584)
        Me.Panel03.TabIndex = 5171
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
        Me.Panel3c4.Location = New System.Drawing.Point(638, 73)
        Me.Panel3c4.Name = "Panel3c4"
        Me.Panel3c4.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c4.TabIndex = 4636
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
        Me.Panel3c3.Location = New System.Drawing.Point(466, 72)
        Me.Panel3c3.Name = "Panel3c3"
        Me.Panel3c3.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c3.TabIndex = 4635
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
        Me.Panel3c2.Location = New System.Drawing.Point(300, 73)
        Me.Panel3c2.Name = "Panel3c2"
        Me.Panel3c2.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c2.TabIndex = 4634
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
        Me.Panel3c1.Location = New System.Drawing.Point(129, 73)
        Me.Panel3c1.Name = "Panel3c1"
        Me.Panel3c1.Size = New System.Drawing.Size(42, 371)
        Me.Panel3c1.TabIndex = 4633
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
        Me.Oef40.Location = New System.Drawing.Point(517, 410)
        Me.Oef40.Name = "Oef40"
        Me.Oef40.Size = New System.Drawing.Size(120, 30)
        Me.Oef40.TabIndex = 4632
        Me.Oef40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef39.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef39.ForeColor = System.Drawing.Color.Black
        Me.Oef39.Location = New System.Drawing.Point(517, 375)
        Me.Oef39.Name = "Oef39"
        Me.Oef39.Size = New System.Drawing.Size(120, 30)
        Me.Oef39.TabIndex = 4631
        Me.Oef39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef38.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef38.ForeColor = System.Drawing.Color.Black
        Me.Oef38.Location = New System.Drawing.Point(517, 340)
        Me.Oef38.Name = "Oef38"
        Me.Oef38.Size = New System.Drawing.Size(120, 30)
        Me.Oef38.TabIndex = 4630
        Me.Oef38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef37.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef37.ForeColor = System.Drawing.Color.Black
        Me.Oef37.Location = New System.Drawing.Point(518, 305)
        Me.Oef37.Name = "Oef37"
        Me.Oef37.Size = New System.Drawing.Size(120, 30)
        Me.Oef37.TabIndex = 4629
        Me.Oef37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef30.ForeColor = System.Drawing.Color.Black
        Me.Oef30.Location = New System.Drawing.Point(350, 410)
        Me.Oef30.Name = "Oef30"
        Me.Oef30.Size = New System.Drawing.Size(120, 30)
        Me.Oef30.TabIndex = 4628
        Me.Oef30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef29.ForeColor = System.Drawing.Color.Black
        Me.Oef29.Location = New System.Drawing.Point(350, 375)
        Me.Oef29.Name = "Oef29"
        Me.Oef29.Size = New System.Drawing.Size(120, 30)
        Me.Oef29.TabIndex = 4627
        Me.Oef29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef28.ForeColor = System.Drawing.Color.Black
        Me.Oef28.Location = New System.Drawing.Point(350, 340)
        Me.Oef28.Name = "Oef28"
        Me.Oef28.Size = New System.Drawing.Size(120, 30)
        Me.Oef28.TabIndex = 4626
        Me.Oef28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef27.ForeColor = System.Drawing.Color.Black
        Me.Oef27.Location = New System.Drawing.Point(348, 305)
        Me.Oef27.Name = "Oef27"
        Me.Oef27.Size = New System.Drawing.Size(120, 30)
        Me.Oef27.TabIndex = 4625
        Me.Oef27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef20.ForeColor = System.Drawing.Color.Black
        Me.Oef20.Location = New System.Drawing.Point(179, 410)
        Me.Oef20.Name = "Oef20"
        Me.Oef20.Size = New System.Drawing.Size(120, 30)
        Me.Oef20.TabIndex = 4624
        Me.Oef20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef19.ForeColor = System.Drawing.Color.Black
        Me.Oef19.Location = New System.Drawing.Point(179, 375)
        Me.Oef19.Name = "Oef19"
        Me.Oef19.Size = New System.Drawing.Size(120, 30)
        Me.Oef19.TabIndex = 4623
        Me.Oef19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef18.ForeColor = System.Drawing.Color.Black
        Me.Oef18.Location = New System.Drawing.Point(179, 340)
        Me.Oef18.Name = "Oef18"
        Me.Oef18.Size = New System.Drawing.Size(120, 30)
        Me.Oef18.TabIndex = 4622
        Me.Oef18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef17.ForeColor = System.Drawing.Color.Black
        Me.Oef17.Location = New System.Drawing.Point(179, 305)
        Me.Oef17.Name = "Oef17"
        Me.Oef17.Size = New System.Drawing.Size(120, 30)
        Me.Oef17.TabIndex = 4621
        Me.Oef17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef10.ForeColor = System.Drawing.Color.Black
        Me.Oef10.Location = New System.Drawing.Point(8, 410)
        Me.Oef10.Name = "Oef10"
        Me.Oef10.Size = New System.Drawing.Size(120, 30)
        Me.Oef10.TabIndex = 4620
        Me.Oef10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef9.ForeColor = System.Drawing.Color.Black
        Me.Oef9.Location = New System.Drawing.Point(8, 375)
        Me.Oef9.Name = "Oef9"
        Me.Oef9.Size = New System.Drawing.Size(120, 30)
        Me.Oef9.TabIndex = 4619
        Me.Oef9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef8.ForeColor = System.Drawing.Color.Black
        Me.Oef8.Location = New System.Drawing.Point(8, 340)
        Me.Oef8.Name = "Oef8"
        Me.Oef8.Size = New System.Drawing.Size(120, 30)
        Me.Oef8.TabIndex = 4618
        Me.Oef8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef7.ForeColor = System.Drawing.Color.Black
        Me.Oef7.Location = New System.Drawing.Point(8, 305)
        Me.Oef7.Name = "Oef7"
        Me.Oef7.Size = New System.Drawing.Size(120, 30)
        Me.Oef7.TabIndex = 4617
        Me.Oef7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef36.ForeColor = System.Drawing.Color.Black
        Me.Oef36.Location = New System.Drawing.Point(517, 270)
        Me.Oef36.Name = "Oef36"
        Me.Oef36.Size = New System.Drawing.Size(120, 30)
        Me.Oef36.TabIndex = 4616
        Me.Oef36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef35.ForeColor = System.Drawing.Color.Black
        Me.Oef35.Location = New System.Drawing.Point(519, 215)
        Me.Oef35.Name = "Oef35"
        Me.Oef35.Size = New System.Drawing.Size(120, 30)
        Me.Oef35.TabIndex = 4615
        Me.Oef35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef34.ForeColor = System.Drawing.Color.Black
        Me.Oef34.Location = New System.Drawing.Point(520, 180)
        Me.Oef34.Name = "Oef34"
        Me.Oef34.Size = New System.Drawing.Size(120, 30)
        Me.Oef34.TabIndex = 4614
        Me.Oef34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef33.ForeColor = System.Drawing.Color.Black
        Me.Oef33.Location = New System.Drawing.Point(519, 145)
        Me.Oef33.Name = "Oef33"
        Me.Oef33.Size = New System.Drawing.Size(120, 30)
        Me.Oef33.TabIndex = 4613
        Me.Oef33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef32.ForeColor = System.Drawing.Color.Black
        Me.Oef32.Location = New System.Drawing.Point(519, 110)
        Me.Oef32.Name = "Oef32"
        Me.Oef32.Size = New System.Drawing.Size(120, 30)
        Me.Oef32.TabIndex = 4612
        Me.Oef32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef26.ForeColor = System.Drawing.Color.Black
        Me.Oef26.Location = New System.Drawing.Point(348, 270)
        Me.Oef26.Name = "Oef26"
        Me.Oef26.Size = New System.Drawing.Size(120, 30)
        Me.Oef26.TabIndex = 4611
        Me.Oef26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef25.ForeColor = System.Drawing.Color.Black
        Me.Oef25.Location = New System.Drawing.Point(349, 215)
        Me.Oef25.Name = "Oef25"
        Me.Oef25.Size = New System.Drawing.Size(120, 30)
        Me.Oef25.TabIndex = 4610
        Me.Oef25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef24.ForeColor = System.Drawing.Color.Black
        Me.Oef24.Location = New System.Drawing.Point(349, 180)
        Me.Oef24.Name = "Oef24"
        Me.Oef24.Size = New System.Drawing.Size(120, 30)
        Me.Oef24.TabIndex = 4609
        Me.Oef24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef23.ForeColor = System.Drawing.Color.Black
        Me.Oef23.Location = New System.Drawing.Point(349, 145)
        Me.Oef23.Name = "Oef23"
        Me.Oef23.Size = New System.Drawing.Size(120, 30)
        Me.Oef23.TabIndex = 4608
        Me.Oef23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef22.ForeColor = System.Drawing.Color.Black
        Me.Oef22.Location = New System.Drawing.Point(349, 110)
        Me.Oef22.Name = "Oef22"
        Me.Oef22.Size = New System.Drawing.Size(120, 30)
        Me.Oef22.TabIndex = 4607
        Me.Oef22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef16.ForeColor = System.Drawing.Color.Black
        Me.Oef16.Location = New System.Drawing.Point(179, 270)
        Me.Oef16.Name = "Oef16"
        Me.Oef16.Size = New System.Drawing.Size(120, 30)
        Me.Oef16.TabIndex = 4606
        Me.Oef16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef15.ForeColor = System.Drawing.Color.Black
        Me.Oef15.Location = New System.Drawing.Point(180, 215)
        Me.Oef15.Name = "Oef15"
        Me.Oef15.Size = New System.Drawing.Size(120, 30)
        Me.Oef15.TabIndex = 4605
        Me.Oef15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef14.ForeColor = System.Drawing.Color.Black
        Me.Oef14.Location = New System.Drawing.Point(180, 180)
        Me.Oef14.Name = "Oef14"
        Me.Oef14.Size = New System.Drawing.Size(120, 30)
        Me.Oef14.TabIndex = 4604
        Me.Oef14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef13.ForeColor = System.Drawing.Color.Black
        Me.Oef13.Location = New System.Drawing.Point(180, 145)
        Me.Oef13.Name = "Oef13"
        Me.Oef13.Size = New System.Drawing.Size(120, 30)
        Me.Oef13.TabIndex = 4603
        Me.Oef13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef12.ForeColor = System.Drawing.Color.Black
        Me.Oef12.Location = New System.Drawing.Point(180, 110)
        Me.Oef12.Name = "Oef12"
        Me.Oef12.Size = New System.Drawing.Size(120, 30)
        Me.Oef12.TabIndex = 4602
        Me.Oef12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef6.ForeColor = System.Drawing.Color.Black
        Me.Oef6.Location = New System.Drawing.Point(8, 270)
        Me.Oef6.Name = "Oef6"
        Me.Oef6.Size = New System.Drawing.Size(120, 30)
        Me.Oef6.TabIndex = 4601
        Me.Oef6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef5.ForeColor = System.Drawing.Color.Black
        Me.Oef5.Location = New System.Drawing.Point(8, 215)
        Me.Oef5.Name = "Oef5"
        Me.Oef5.Size = New System.Drawing.Size(120, 30)
        Me.Oef5.TabIndex = 4600
        Me.Oef5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef4.ForeColor = System.Drawing.Color.Black
        Me.Oef4.Location = New System.Drawing.Point(8, 180)
        Me.Oef4.Name = "Oef4"
        Me.Oef4.Size = New System.Drawing.Size(120, 30)
        Me.Oef4.TabIndex = 4599
        Me.Oef4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef3.ForeColor = System.Drawing.Color.Black
        Me.Oef3.Location = New System.Drawing.Point(8, 145)
        Me.Oef3.Name = "Oef3"
        Me.Oef3.Size = New System.Drawing.Size(120, 30)
        Me.Oef3.TabIndex = 4598
        Me.Oef3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef2.ForeColor = System.Drawing.Color.Black
        Me.Oef2.Location = New System.Drawing.Point(8, 110)
        Me.Oef2.Name = "Oef2"
        Me.Oef2.Size = New System.Drawing.Size(120, 30)
        Me.Oef2.TabIndex = 4597
        Me.Oef2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef31.ForeColor = System.Drawing.Color.Black
        Me.Oef31.Location = New System.Drawing.Point(519, 75)
        Me.Oef31.Name = "Oef31"
        Me.Oef31.Size = New System.Drawing.Size(120, 30)
        Me.Oef31.TabIndex = 4596
        Me.Oef31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef21.ForeColor = System.Drawing.Color.Black
        Me.Oef21.Location = New System.Drawing.Point(349, 75)
        Me.Oef21.Name = "Oef21"
        Me.Oef21.Size = New System.Drawing.Size(120, 30)
        Me.Oef21.TabIndex = 4595
        Me.Oef21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef11.ForeColor = System.Drawing.Color.Black
        Me.Oef11.Location = New System.Drawing.Point(180, 75)
        Me.Oef11.Name = "Oef11"
        Me.Oef11.Size = New System.Drawing.Size(120, 30)
        Me.Oef11.TabIndex = 4594
        Me.Oef11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Oef1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Oef1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Oef1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oef1.ForeColor = System.Drawing.Color.Black
        Me.Oef1.Location = New System.Drawing.Point(8, 75)
        Me.Oef1.Name = "Oef1"
        Me.Oef1.Size = New System.Drawing.Size(120, 30)
        Me.Oef1.TabIndex = 4593
        Me.Oef1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad3a.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3a.ForeColor = System.Drawing.Color.Black
        Me.raad3a.Location = New System.Drawing.Point(367, 462)
        Me.raad3a.Name = "raad3a"
        Me.raad3a.Size = New System.Drawing.Size(494, 115)
        Me.raad3a.TabIndex = 4553
        Me.raad3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3a.Visible = False
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.hulp4)
        Me.Panel10.Controls.Add(Me.hulp3)
        Me.Panel10.Controls.Add(Me.hulp2)
        Me.Panel10.Controls.Add(Me.hulp1)
        Me.Panel10.Location = New System.Drawing.Point(8, 462)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(353, 117)
        Me.Panel10.TabIndex = 4552
        Me.hulp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp4.ForeColor = System.Drawing.Color.Blue
        Me.hulp4.Location = New System.Drawing.Point(1, 1)
        Me.hulp4.Name = "hulp4"
        Me.hulp4.Size = New System.Drawing.Size(115, 114)
        Me.hulp4.TabIndex = 2107
        Me.hulp4.Text = "VOOR-  BEELD  67 + 28"
        Me.hulp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp3.ForeColor = System.Drawing.Color.Magenta
        Me.hulp3.Location = New System.Drawing.Point(117, 77)
        Me.hulp3.Name = "hulp3"
        Me.hulp3.Size = New System.Drawing.Size(234, 38)
        Me.hulp3.TabIndex = 2106
        Me.hulp3.Text = "  90 +   5    =    95"
        Me.hulp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp2.ForeColor = System.Drawing.Color.Magenta
        Me.hulp2.Location = New System.Drawing.Point(117, 39)
        Me.hulp2.Name = "hulp2"
        Me.hulp2.Size = New System.Drawing.Size(234, 38)
        Me.hulp2.TabIndex = 2105
        Me.hulp2.Text = "  87 +   3    =    90"
        Me.hulp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.hulp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.hulp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hulp1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hulp1.ForeColor = System.Drawing.Color.Red
        Me.hulp1.Location = New System.Drawing.Point(117, 1)
        Me.hulp1.Name = "hulp1"
        Me.hulp1.Size = New System.Drawing.Size(234, 38)
        Me.hulp1.TabIndex = 2104
        Me.hulp1.Text = "  67 + 20    =    87"
        Me.hulp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raad2d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2d.ForeColor = System.Drawing.Color.Blue
        Me.raad2d.Location = New System.Drawing.Point(366, 507)
        Me.raad2d.Name = "raad2d"
        Me.raad2d.Size = New System.Drawing.Size(494, 70)
        Me.raad2d.TabIndex = 4551
        Me.raad2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2d.Visible = False
        Me.raad1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1d.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1d.ForeColor = System.Drawing.Color.Red
        Me.raad1d.Location = New System.Drawing.Point(366, 507)
        Me.raad1d.Name = "raad1d"
        Me.raad1d.Size = New System.Drawing.Size(494, 70)
        Me.raad1d.TabIndex = 4550
        Me.raad1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1d.Visible = False
        Me.info1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.info1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info1.ForeColor = System.Drawing.Color.Red
        Me.info1.Location = New System.Drawing.Point(366, 463)
        Me.info1.Name = "info1"
        Me.info1.Size = New System.Drawing.Size(494, 115)
        Me.info1.TabIndex = 4549
        Me.info1.Text = "Vul in bij het vraagteken."
        Me.info1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fout1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1d.Image = CType(resources.GetObject("fout1d.Image"), System.Drawing.Image)
        Me.fout1d.Location = New System.Drawing.Point(751, 134)
        Me.fout1d.Name = "fout1d"
        Me.fout1d.Size = New System.Drawing.Size(42, 42)
        Me.fout1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1d.TabIndex = 4379
        Me.fout1d.TabStop = False
        Me.fout1d.Visible = False
        Me.goed1d.Image = CType(resources.GetObject("goed1d.Image"), System.Drawing.Image)
        Me.goed1d.Location = New System.Drawing.Point(738, 123)
        Me.goed1d.Name = "goed1d"
        Me.goed1d.Size = New System.Drawing.Size(64, 64)
        Me.goed1d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1d.TabIndex = 2129
        Me.goed1d.TabStop = False
        Me.goed1d.Visible = False
        Me.goed2d.Image = CType(resources.GetObject("goed2d.Image"), System.Drawing.Image)
        Me.goed2d.Location = New System.Drawing.Point(737, 123)
        Me.goed2d.Name = "goed2d"
        Me.goed2d.Size = New System.Drawing.Size(64, 64)
        Me.goed2d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2d.TabIndex = 2128
        Me.goed2d.TabStop = False
        Me.goed2d.Visible = False
        Me.goed3d.Image = CType(resources.GetObject("goed3d.Image"), System.Drawing.Image)
        Me.goed3d.Location = New System.Drawing.Point(696, 88)
        Me.goed3d.Name = "goed3d"
        Me.goed3d.Size = New System.Drawing.Size(140, 140)
        Me.goed3d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3d.TabIndex = 2127
        Me.goed3d.TabStop = False
        Me.goed3d.Visible = False
        Me.Panel3a.Controls.Add(Me.een)
        Me.Panel3a.Controls.Add(Me.tien)
        Me.Panel3a.Controls.Add(Me.som1d)
        Me.Panel3a.Controls.Add(Me.som1c)
        Me.Panel3a.Location = New System.Drawing.Point(686, 287)
        Me.Panel3a.Name = "Panel3a"
        Me.Panel3a.Size = New System.Drawing.Size(159, 149)
        Me.Panel3a.TabIndex = 2126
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
        Me.som1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1d.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1d.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1d.ForeColor = System.Drawing.Color.Red
        Me.som1d.Location = New System.Drawing.Point(11, 54)
        Me.som1d.Name = "som1d"
        Me.som1d.Size = New System.Drawing.Size(136, 40)
        Me.som1d.TabIndex = 4547
        Me.som1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1d.Visible = False
        Me.som1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.som1c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.som1c.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1c.ForeColor = System.Drawing.Color.Blue
        Me.som1c.Location = New System.Drawing.Point(11, 4)
        Me.som1c.Name = "som1c"
        Me.som1c.Size = New System.Drawing.Size(136, 40)
        Me.som1c.TabIndex = 4546
        Me.som1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel02.BackColor = System.Drawing.Color.Black
        Me.Panel02.Controls.Add(Me.Panel4a)
        Me.Panel02.Controls.Add(Me.lb10)
        Me.Panel02.Controls.Add(Me.lb5)
        Me.Panel02.Controls.Add(Me.lb9)
        Me.Panel02.Controls.Add(Me.lb4)
        Me.Panel02.Controls.Add(Me.lb8)
        Me.Panel02.Controls.Add(Me.lb3)
        Me.Panel02.Controls.Add(Me.lb7)
        Me.Panel02.Controls.Add(Me.lb2)
        Me.Panel02.Controls.Add(Me.lb6)
        Me.Panel02.Controls.Add(Me.lb1)
        Me.Panel02.Controls.Add(Me.vak4i)
        Me.Panel02.Controls.Add(Me.vak3i)
        Me.Panel02.Controls.Add(Me.vak2i)
        Me.Panel02.Controls.Add(Me.vak1i)
        Me.Panel02.Controls.Add(Me.vak4h)
        Me.Panel02.Controls.Add(Me.vak3h)
        Me.Panel02.Controls.Add(Me.vak2h)
        Me.Panel02.Controls.Add(Me.vak1h)
        Me.Panel02.Controls.Add(Me.vak4g)
        Me.Panel02.Controls.Add(Me.vak3g)
        Me.Panel02.Controls.Add(Me.vak2g)
        Me.Panel02.Controls.Add(Me.vak1g)
        Me.Panel02.Controls.Add(Me.vak4f)
        Me.Panel02.Controls.Add(Me.vak3f)
        Me.Panel02.Controls.Add(Me.vak2f)
        Me.Panel02.Controls.Add(Me.vak1f)
        Me.Panel02.Controls.Add(Me.vak4e)
        Me.Panel02.Controls.Add(Me.vak3e)
        Me.Panel02.Controls.Add(Me.vak2e)
        Me.Panel02.Controls.Add(Me.vak1e)
        Me.Panel02.Controls.Add(Me.vak4d)
        Me.Panel02.Controls.Add(Me.vak3d)
        Me.Panel02.Controls.Add(Me.vak2d)
        Me.Panel02.Controls.Add(Me.vak1d)
        Me.Panel02.Controls.Add(Me.vak4c)
        Me.Panel02.Controls.Add(Me.vak3c)
        Me.Panel02.Controls.Add(Me.vak2c)
        Me.Panel02.Controls.Add(Me.vak1c)
        Me.Panel02.Controls.Add(Me.vak4b)
        Me.Panel02.Controls.Add(Me.vak3b)
        Me.Panel02.Controls.Add(Me.vak2b)
        Me.Panel02.Controls.Add(Me.vak1b)
        Me.Panel02.Controls.Add(Me.vak4a)
        Me.Panel02.Controls.Add(Me.vak3a)
        Me.Panel02.Controls.Add(Me.vak2a)
        Me.Panel02.Controls.Add(Me.vak1a)
        Me.Panel02.Controls.Add(Me.lb9a)
        Me.Panel02.Controls.Add(Me.lb8a)
        Me.Panel02.Controls.Add(Me.lb6a)
        Me.Panel02.Controls.Add(Me.lb5a)
        Me.Panel02.Controls.Add(Me.lb7a)
        Me.Panel02.Controls.Add(Me.lb4a)
        Me.Panel02.Controls.Add(Me.lb3a)
        Me.Panel02.Controls.Add(Me.lb2a)
        Me.Panel02.Controls.Add(Me.lb1a)
        Me.Panel02.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel02.Location = New System.Drawing.Point(13, 32)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(980, 480)
        Me.Panel02.TabIndex = 5173
        Me.Panel02.Visible = False
        Me.Panel4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4a.Controls.Add(Me.fout1)
        Me.Panel4a.Controls.Add(Me.goed2)
        Me.Panel4a.Controls.Add(Me.goed3)
        Me.Panel4a.Controls.Add(Me.goed1)
        Me.Panel4a.Location = New System.Drawing.Point(547, 3)
        Me.Panel4a.Name = "Panel4a"
        Me.Panel4a.Size = New System.Drawing.Size(111, 474)
        Me.Panel4a.TabIndex = 2481
        Me.fout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1.Image = CType(resources.GetObject("fout1.Image"), System.Drawing.Image)
        Me.fout1.Location = New System.Drawing.Point(31, 153)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(38, 38)
        Me.fout1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1.TabIndex = 4377
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        Me.goed2.Image = CType(resources.GetObject("goed2.Image"), System.Drawing.Image)
        Me.goed2.Location = New System.Drawing.Point(19, 269)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(64, 64)
        Me.goed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2.TabIndex = 4376
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        Me.goed3.Image = CType(resources.GetObject("goed3.Image"), System.Drawing.Image)
        Me.goed3.Location = New System.Drawing.Point(14, 141)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(72, 62)
        Me.goed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3.TabIndex = 4375
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        Me.goed1.Image = CType(resources.GetObject("goed1.Image"), System.Drawing.Image)
        Me.goed1.Location = New System.Drawing.Point(21, 39)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(56, 56)
        Me.goed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1.TabIndex = 4374
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        Me.lb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(818, 382)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(160, 96)
        Me.lb10.TabIndex = 2480
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(659, 382)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(160, 96)
        Me.lb5.TabIndex = 2479
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(818, 287)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(160, 96)
        Me.lb9.TabIndex = 2478
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(659, 287)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(160, 96)
        Me.lb4.TabIndex = 2477
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(818, 192)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(160, 96)
        Me.lb8.TabIndex = 2476
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(659, 192)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(160, 96)
        Me.lb3.TabIndex = 2475
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(818, 97)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(160, 96)
        Me.lb7.TabIndex = 2474
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(659, 97)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(160, 96)
        Me.lb2.TabIndex = 2473
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(818, 2)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(160, 96)
        Me.lb6.TabIndex = 2472
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(659, 2)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(160, 96)
        Me.lb1.TabIndex = 2471
        Me.lb1.Text = "+30          -3"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4i.ForeColor = System.Drawing.Color.Red
        Me.vak4i.Location = New System.Drawing.Point(365, 437)
        Me.vak4i.Name = "vak4i"
        Me.vak4i.Size = New System.Drawing.Size(180, 40)
        Me.vak4i.TabIndex = 2470
        Me.vak4i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4i.Visible = False
        Me.vak3i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3i.ForeColor = System.Drawing.Color.Black
        Me.vak3i.Location = New System.Drawing.Point(365, 398)
        Me.vak3i.Name = "vak3i"
        Me.vak3i.Size = New System.Drawing.Size(180, 39)
        Me.vak3i.TabIndex = 2469
        Me.vak3i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3i.Visible = False
        Me.vak2i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2i.ForeColor = System.Drawing.Color.Black
        Me.vak2i.Location = New System.Drawing.Point(365, 359)
        Me.vak2i.Name = "vak2i"
        Me.vak2i.Size = New System.Drawing.Size(180, 39)
        Me.vak2i.TabIndex = 2468
        Me.vak2i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2i.Visible = False
        Me.vak1i.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1i.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1i.ForeColor = System.Drawing.Color.Black
        Me.vak1i.Location = New System.Drawing.Point(365, 320)
        Me.vak1i.Name = "vak1i"
        Me.vak1i.Size = New System.Drawing.Size(180, 39)
        Me.vak1i.TabIndex = 2467
        Me.vak1i.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1i.Visible = False
        Me.vak4h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4h.ForeColor = System.Drawing.Color.Red
        Me.vak4h.Location = New System.Drawing.Point(184, 436)
        Me.vak4h.Name = "vak4h"
        Me.vak4h.Size = New System.Drawing.Size(180, 40)
        Me.vak4h.TabIndex = 2466
        Me.vak4h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4h.Visible = False
        Me.vak3h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3h.ForeColor = System.Drawing.Color.Black
        Me.vak3h.Location = New System.Drawing.Point(184, 397)
        Me.vak3h.Name = "vak3h"
        Me.vak3h.Size = New System.Drawing.Size(180, 39)
        Me.vak3h.TabIndex = 2465
        Me.vak3h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3h.Visible = False
        Me.vak2h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2h.ForeColor = System.Drawing.Color.Black
        Me.vak2h.Location = New System.Drawing.Point(184, 358)
        Me.vak2h.Name = "vak2h"
        Me.vak2h.Size = New System.Drawing.Size(180, 39)
        Me.vak2h.TabIndex = 2464
        Me.vak2h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2h.Visible = False
        Me.vak1h.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1h.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1h.ForeColor = System.Drawing.Color.Black
        Me.vak1h.Location = New System.Drawing.Point(184, 319)
        Me.vak1h.Name = "vak1h"
        Me.vak1h.Size = New System.Drawing.Size(180, 39)
        Me.vak1h.TabIndex = 2463
        Me.vak1h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1h.Visible = False
        Me.vak4g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4g.ForeColor = System.Drawing.Color.Red
        Me.vak4g.Location = New System.Drawing.Point(3, 436)
        Me.vak4g.Name = "vak4g"
        Me.vak4g.Size = New System.Drawing.Size(180, 40)
        Me.vak4g.TabIndex = 2462
        Me.vak4g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4g.Visible = False
        Me.vak3g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3g.ForeColor = System.Drawing.Color.Black
        Me.vak3g.Location = New System.Drawing.Point(3, 397)
        Me.vak3g.Name = "vak3g"
        Me.vak3g.Size = New System.Drawing.Size(180, 39)
        Me.vak3g.TabIndex = 2461
        Me.vak3g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3g.Visible = False
        Me.vak2g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2g.ForeColor = System.Drawing.Color.Black
        Me.vak2g.Location = New System.Drawing.Point(3, 358)
        Me.vak2g.Name = "vak2g"
        Me.vak2g.Size = New System.Drawing.Size(180, 39)
        Me.vak2g.TabIndex = 2460
        Me.vak2g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2g.Visible = False
        Me.vak1g.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1g.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1g.ForeColor = System.Drawing.Color.Black
        Me.vak1g.Location = New System.Drawing.Point(3, 319)
        Me.vak1g.Name = "vak1g"
        Me.vak1g.Size = New System.Drawing.Size(180, 39)
        Me.vak1g.TabIndex = 2459
        Me.vak1g.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1g.Visible = False
        Me.vak4f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4f.ForeColor = System.Drawing.Color.Red
        Me.vak4f.Location = New System.Drawing.Point(365, 279)
        Me.vak4f.Name = "vak4f"
        Me.vak4f.Size = New System.Drawing.Size(180, 40)
        Me.vak4f.TabIndex = 2458
        Me.vak4f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4f.Visible = False
        Me.vak3f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3f.ForeColor = System.Drawing.Color.Black
        Me.vak3f.Location = New System.Drawing.Point(365, 240)
        Me.vak3f.Name = "vak3f"
        Me.vak3f.Size = New System.Drawing.Size(180, 39)
        Me.vak3f.TabIndex = 2457
        Me.vak3f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3f.Visible = False
        Me.vak2f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2f.ForeColor = System.Drawing.Color.Black
        Me.vak2f.Location = New System.Drawing.Point(365, 201)
        Me.vak2f.Name = "vak2f"
        Me.vak2f.Size = New System.Drawing.Size(180, 39)
        Me.vak2f.TabIndex = 2456
        Me.vak2f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2f.Visible = False
        Me.vak1f.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1f.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1f.ForeColor = System.Drawing.Color.Black
        Me.vak1f.Location = New System.Drawing.Point(365, 162)
        Me.vak1f.Name = "vak1f"
        Me.vak1f.Size = New System.Drawing.Size(180, 39)
        Me.vak1f.TabIndex = 2455
        Me.vak1f.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1f.Visible = False
        Me.vak4e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4e.ForeColor = System.Drawing.Color.Red
        Me.vak4e.Location = New System.Drawing.Point(184, 279)
        Me.vak4e.Name = "vak4e"
        Me.vak4e.Size = New System.Drawing.Size(180, 39)
        Me.vak4e.TabIndex = 2454
        Me.vak4e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4e.Visible = False
        Me.vak3e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3e.ForeColor = System.Drawing.Color.Black
        Me.vak3e.Location = New System.Drawing.Point(184, 240)
        Me.vak3e.Name = "vak3e"
        Me.vak3e.Size = New System.Drawing.Size(180, 39)
        Me.vak3e.TabIndex = 2453
        Me.vak3e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3e.Visible = False
        Me.vak2e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2e.ForeColor = System.Drawing.Color.Black
        Me.vak2e.Location = New System.Drawing.Point(184, 201)
        Me.vak2e.Name = "vak2e"
        Me.vak2e.Size = New System.Drawing.Size(180, 39)
        Me.vak2e.TabIndex = 2452
        Me.vak2e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2e.Visible = False
        Me.vak1e.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1e.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1e.ForeColor = System.Drawing.Color.Black
        Me.vak1e.Location = New System.Drawing.Point(184, 161)
        Me.vak1e.Name = "vak1e"
        Me.vak1e.Size = New System.Drawing.Size(180, 40)
        Me.vak1e.TabIndex = 2451
        Me.vak1e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1e.Visible = False
        Me.vak4d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4d.ForeColor = System.Drawing.Color.Red
        Me.vak4d.Location = New System.Drawing.Point(3, 279)
        Me.vak4d.Name = "vak4d"
        Me.vak4d.Size = New System.Drawing.Size(180, 39)
        Me.vak4d.TabIndex = 2450
        Me.vak4d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4d.Visible = False
        Me.vak3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3d.ForeColor = System.Drawing.Color.Black
        Me.vak3d.Location = New System.Drawing.Point(3, 240)
        Me.vak3d.Name = "vak3d"
        Me.vak3d.Size = New System.Drawing.Size(180, 39)
        Me.vak3d.TabIndex = 2449
        Me.vak3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3d.Visible = False
        Me.vak2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2d.ForeColor = System.Drawing.Color.Black
        Me.vak2d.Location = New System.Drawing.Point(3, 201)
        Me.vak2d.Name = "vak2d"
        Me.vak2d.Size = New System.Drawing.Size(180, 39)
        Me.vak2d.TabIndex = 2448
        Me.vak2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2d.Visible = False
        Me.vak1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1d.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1d.ForeColor = System.Drawing.Color.Black
        Me.vak1d.Location = New System.Drawing.Point(3, 161)
        Me.vak1d.Name = "vak1d"
        Me.vak1d.Size = New System.Drawing.Size(180, 40)
        Me.vak1d.TabIndex = 2447
        Me.vak1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1d.Visible = False
        Me.vak4c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4c.ForeColor = System.Drawing.Color.Red
        Me.vak4c.Location = New System.Drawing.Point(365, 121)
        Me.vak4c.Name = "vak4c"
        Me.vak4c.Size = New System.Drawing.Size(180, 40)
        Me.vak4c.TabIndex = 2446
        Me.vak4c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4c.Visible = False
        Me.vak3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3c.ForeColor = System.Drawing.Color.Black
        Me.vak3c.Location = New System.Drawing.Point(365, 82)
        Me.vak3c.Name = "vak3c"
        Me.vak3c.Size = New System.Drawing.Size(180, 39)
        Me.vak3c.TabIndex = 2445
        Me.vak3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3c.Visible = False
        Me.vak2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2c.ForeColor = System.Drawing.Color.Black
        Me.vak2c.Location = New System.Drawing.Point(365, 43)
        Me.vak2c.Name = "vak2c"
        Me.vak2c.Size = New System.Drawing.Size(180, 39)
        Me.vak2c.TabIndex = 2444
        Me.vak2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2c.Visible = False
        Me.vak1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1c.ForeColor = System.Drawing.Color.Black
        Me.vak1c.Location = New System.Drawing.Point(365, 3)
        Me.vak1c.Name = "vak1c"
        Me.vak1c.Size = New System.Drawing.Size(180, 40)
        Me.vak1c.TabIndex = 2443
        Me.vak1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1c.Visible = False
        Me.vak4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4b.ForeColor = System.Drawing.Color.Red
        Me.vak4b.Location = New System.Drawing.Point(184, 121)
        Me.vak4b.Name = "vak4b"
        Me.vak4b.Size = New System.Drawing.Size(180, 39)
        Me.vak4b.TabIndex = 2442
        Me.vak4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4b.Visible = False
        Me.vak3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3b.ForeColor = System.Drawing.Color.Black
        Me.vak3b.Location = New System.Drawing.Point(184, 82)
        Me.vak3b.Name = "vak3b"
        Me.vak3b.Size = New System.Drawing.Size(180, 39)
        Me.vak3b.TabIndex = 2441
        Me.vak3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3b.Visible = False
        Me.vak2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2b.ForeColor = System.Drawing.Color.Black
        Me.vak2b.Location = New System.Drawing.Point(184, 43)
        Me.vak2b.Name = "vak2b"
        Me.vak2b.Size = New System.Drawing.Size(180, 39)
        Me.vak2b.TabIndex = 2440
        Me.vak2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2b.Visible = False
        Me.vak1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1b.ForeColor = System.Drawing.Color.Black
        Me.vak1b.Location = New System.Drawing.Point(184, 3)
        Me.vak1b.Name = "vak1b"
        Me.vak1b.Size = New System.Drawing.Size(180, 40)
        Me.vak1b.TabIndex = 2439
        Me.vak1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1b.Visible = False
        Me.vak4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak4a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak4a.ForeColor = System.Drawing.Color.Red
        Me.vak4a.Location = New System.Drawing.Point(3, 121)
        Me.vak4a.Name = "vak4a"
        Me.vak4a.Size = New System.Drawing.Size(180, 39)
        Me.vak4a.TabIndex = 2438
        Me.vak4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak4a.Visible = False
        Me.vak3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak3a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak3a.ForeColor = System.Drawing.Color.Black
        Me.vak3a.Location = New System.Drawing.Point(3, 82)
        Me.vak3a.Name = "vak3a"
        Me.vak3a.Size = New System.Drawing.Size(180, 39)
        Me.vak3a.TabIndex = 2437
        Me.vak3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak3a.Visible = False
        Me.vak2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak2a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak2a.ForeColor = System.Drawing.Color.Black
        Me.vak2a.Location = New System.Drawing.Point(3, 43)
        Me.vak2a.Name = "vak2a"
        Me.vak2a.Size = New System.Drawing.Size(180, 39)
        Me.vak2a.TabIndex = 2436
        Me.vak2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak2a.Visible = False
        Me.vak1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vak1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vak1a.ForeColor = System.Drawing.Color.Black
        Me.vak1a.Location = New System.Drawing.Point(3, 3)
        Me.vak1a.Name = "vak1a"
        Me.vak1a.Size = New System.Drawing.Size(180, 40)
        Me.vak1a.TabIndex = 2435
        Me.vak1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vak1a.Visible = False
        Me.lb9a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(365, 320)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(180, 157)
        Me.lb9a.TabIndex = 1622
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(184, 319)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(180, 158)
        Me.lb8a.TabIndex = 1621
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(365, 162)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(180, 157)
        Me.lb6a.TabIndex = 1620
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(184, 161)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(180, 157)
        Me.lb5a.TabIndex = 1619
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(3, 319)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(180, 158)
        Me.lb7a.TabIndex = 1618
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(3, 161)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(180, 157)
        Me.lb4a.TabIndex = 1617
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(365, 3)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(180, 158)
        Me.lb3a.TabIndex = 1616
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(184, 3)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(180, 157)
        Me.lb2a.TabIndex = 1615
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(3, 3)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(180, 157)
        Me.lb1a.TabIndex = 1614
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel01.BackColor = System.Drawing.Color.Black
        Me.Panel01.Controls.Add(Me.Panel01a)
        Me.Panel01.Controls.Add(Me.Panel01b)
        Me.Panel01.Controls.Add(Me.Panel01c)
        Me.Panel01.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01.Location = New System.Drawing.Point(13, 32)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(870, 480)
        Me.Panel01.TabIndex = 5182
        Me.Panel01.Visible = False
        Me.Panel01a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01a.Controls.Add(Me.raadx)
        Me.Panel01a.Controls.Add(Me.raam2)
        Me.Panel01a.Controls.Add(Me.raam3)
        Me.Panel01a.Controls.Add(Me.raam1)
        Me.Panel01a.Controls.Add(Me.raam4)
        Me.Panel01a.Controls.Add(Me.stok2a)
        Me.Panel01a.Controls.Add(Me.stok1a)
        Me.Panel01a.Controls.Add(Me.Panel1b)
        Me.Panel01a.Controls.Add(Me.Panel1a)
        Me.Panel01a.Controls.Add(Me.streep2)
        Me.Panel01a.Controls.Add(Me.streep1)
        Me.Panel01a.Controls.Add(Me.en4)
        Me.Panel01a.Controls.Add(Me.en3)
        Me.Panel01a.Controls.Add(Me.plus1)
        Me.Panel01a.Controls.Add(Me.plus2)
        Me.Panel01a.Controls.Add(Me.min1)
        Me.Panel01a.Controls.Add(Me.plus3)
        Me.Panel01a.Controls.Add(Me.goed3a)
        Me.Panel01a.Controls.Add(Me.goed1a)
        Me.Panel01a.Controls.Add(Me.goed2a)
        Me.Panel01a.Controls.Add(Me.fout1a)
        Me.Panel01a.Controls.Add(Me.spl3)
        Me.Panel01a.Controls.Add(Me.stok3c)
        Me.Panel01a.Controls.Add(Me.stok2c)
        Me.Panel01a.Controls.Add(Me.stok1c)
        Me.Panel01a.Controls.Add(Me.spl1)
        Me.Panel01a.Controls.Add(Me.stok4b)
        Me.Panel01a.Controls.Add(Me.stok2b)
        Me.Panel01a.Controls.Add(Me.stok3b)
        Me.Panel01a.Controls.Add(Me.stok1b)
        Me.Panel01a.Controls.Add(Me.spl2)
        Me.Panel01a.Controls.Add(Me.is1)
        Me.Panel01a.Controls.Add(Me.Panel1b3)
        Me.Panel01a.Controls.Add(Me.Panel1b2)
        Me.Panel01a.Controls.Add(Me.Panel1b1)
        Me.Panel01a.Controls.Add(Me.Panel1a3)
        Me.Panel01a.Controls.Add(Me.Panel1a2)
        Me.Panel01a.Controls.Add(Me.Panel1a1)
        Me.Panel01a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01a.Location = New System.Drawing.Point(3, 3)
        Me.Panel01a.Name = "Panel01a"
        Me.Panel01a.Size = New System.Drawing.Size(864, 474)
        Me.Panel01a.TabIndex = 4362
        Me.raadx.BackColor = System.Drawing.SystemColors.HotTrack
        Me.raadx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raadx.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raadx.ForeColor = System.Drawing.Color.White
        Me.raadx.Location = New System.Drawing.Point(579, 292)
        Me.raadx.Name = "raadx"
        Me.raadx.Size = New System.Drawing.Size(182, 178)
        Me.raadx.TabIndex = 4410
        Me.raadx.Text = "Zie  je  dat   1 tiental omgewisseld is voor 10 eenheden ?"
        Me.raadx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raadx.Visible = False
        Me.raam2.BackColor = System.Drawing.Color.Red
        Me.raam2.ForeColor = System.Drawing.Color.Black
        Me.raam2.Location = New System.Drawing.Point(64, 223)
        Me.raam2.Name = "raam2"
        Me.raam2.Size = New System.Drawing.Size(700, 4)
        Me.raam2.TabIndex = 4409
        Me.raam2.Visible = False
        Me.raam3.BackColor = System.Drawing.Color.Red
        Me.raam3.Location = New System.Drawing.Point(760, 223)
        Me.raam3.Name = "raam3"
        Me.raam3.Size = New System.Drawing.Size(4, 64)
        Me.raam3.TabIndex = 4408
        Me.raam3.Visible = False
        Me.raam1.BackColor = System.Drawing.Color.Red
        Me.raam1.Location = New System.Drawing.Point(64, 223)
        Me.raam1.Name = "raam1"
        Me.raam1.Size = New System.Drawing.Size(4, 62)
        Me.raam1.TabIndex = 4407
        Me.raam1.Visible = False
        Me.raam4.BackColor = System.Drawing.Color.Red
        Me.raam4.ForeColor = System.Drawing.Color.Black
        Me.raam4.Location = New System.Drawing.Point(64, 283)
        Me.raam4.Name = "raam4"
        Me.raam4.Size = New System.Drawing.Size(700, 4)
        Me.raam4.TabIndex = 4406
        Me.raam4.Visible = False
        Me.stok2a.BackColor = System.Drawing.Color.Black
        Me.stok2a.Location = New System.Drawing.Point(322, 207)
        Me.stok2a.Name = "stok2a"
        Me.stok2a.Size = New System.Drawing.Size(3, 28)
        Me.stok2a.TabIndex = 4405
        Me.stok2a.Visible = False
        Me.stok1a.BackColor = System.Drawing.Color.Black
        Me.stok1a.Location = New System.Drawing.Point(115, 207)
        Me.stok1a.Name = "stok1a"
        Me.stok1a.Size = New System.Drawing.Size(3, 28)
        Me.stok1a.TabIndex = 4404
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
        Me.Panel1b.Location = New System.Drawing.Point(249, 8)
        Me.Panel1b.Name = "Panel1b"
        Me.Panel1b.Size = New System.Drawing.Size(160, 200)
        Me.Panel1b.TabIndex = 4403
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
        Me.Panel1a.AutoScroll = True
        Me.Panel1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1a.Controls.Add(Me.tien1a)
        Me.Panel1a.Controls.Add(Me.een2a)
        Me.Panel1a.Controls.Add(Me.een10a)
        Me.Panel1a.Controls.Add(Me.een8a)
        Me.Panel1a.Controls.Add(Me.een9a)
        Me.Panel1a.Controls.Add(Me.een7a)
        Me.Panel1a.Controls.Add(Me.een5a)
        Me.Panel1a.Controls.Add(Me.een6a)
        Me.Panel1a.Controls.Add(Me.een3a)
        Me.Panel1a.Controls.Add(Me.een4a)
        Me.Panel1a.Controls.Add(Me.tien2a)
        Me.Panel1a.Controls.Add(Me.een1a)
        Me.Panel1a.Controls.Add(Me.tien3a)
        Me.Panel1a.Controls.Add(Me.tien9a)
        Me.Panel1a.Controls.Add(Me.tien8a)
        Me.Panel1a.Controls.Add(Me.tien6a)
        Me.Panel1a.Controls.Add(Me.tien7a)
        Me.Panel1a.Controls.Add(Me.tien5a)
        Me.Panel1a.Controls.Add(Me.tien4a)
        Me.Panel1a.Controls.Add(Me.tien10a)
        Me.Panel1a.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel1a.Location = New System.Drawing.Point(38, 8)
        Me.Panel1a.Name = "Panel1a"
        Me.Panel1a.Size = New System.Drawing.Size(160, 200)
        Me.Panel1a.TabIndex = 4402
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
        Me.streep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep2.Location = New System.Drawing.Point(84, 423)
        Me.streep2.Name = "streep2"
        Me.streep2.Size = New System.Drawing.Size(58, 3)
        Me.streep2.TabIndex = 4372
        Me.streep2.Visible = False
        Me.streep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.streep1.Location = New System.Drawing.Point(61, 332)
        Me.streep1.Name = "streep1"
        Me.streep1.Size = New System.Drawing.Size(80, 3)
        Me.streep1.TabIndex = 4371
        Me.streep1.Visible = False
        Me.en4.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en4.ForeColor = System.Drawing.Color.Blue
        Me.en4.Location = New System.Drawing.Point(89, 381)
        Me.en4.Name = "en4"
        Me.en4.Size = New System.Drawing.Size(21, 40)
        Me.en4.TabIndex = 4370
        Me.en4.Text = "+"
        Me.en4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.en4.Visible = False
        Me.en3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en3.ForeColor = System.Drawing.Color.Blue
        Me.en3.Location = New System.Drawing.Point(63, 288)
        Me.en3.Name = "en3"
        Me.en3.Size = New System.Drawing.Size(26, 44)
        Me.en3.TabIndex = 4369
        Me.en3.Text = "+"
        Me.en3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.en3.Visible = False
        Me.plus1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1.ForeColor = System.Drawing.Color.Blue
        Me.plus1.Location = New System.Drawing.Point(223, 423)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(48, 48)
        Me.plus1.TabIndex = 2465
        Me.plus1.Text = "+"
        Me.plus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1.Visible = False
        Me.plus2.BackColor = System.Drawing.Color.Blue
        Me.plus2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus2.ForeColor = System.Drawing.Color.Black
        Me.plus2.Location = New System.Drawing.Point(223, 255)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(16, 3)
        Me.plus2.TabIndex = 2464
        Me.plus2.Visible = False
        Me.min1.BackColor = System.Drawing.Color.Blue
        Me.min1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min1.ForeColor = System.Drawing.Color.Black
        Me.min1.Location = New System.Drawing.Point(223, 105)
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(16, 3)
        Me.min1.TabIndex = 2463
        Me.min1.Visible = False
        Me.plus3.BackColor = System.Drawing.Color.Blue
        Me.plus3.ForeColor = System.Drawing.Color.Black
        Me.plus3.Location = New System.Drawing.Point(236, 445)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(16, 3)
        Me.plus3.TabIndex = 2462
        Me.plus3.Visible = False
        Me.goed3a.Image = CType(resources.GetObject("goed3a.Image"), System.Drawing.Image)
        Me.goed3a.Location = New System.Drawing.Point(658, 35)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(96, 92)
        Me.goed3a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3a.TabIndex = 1511
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        Me.goed1a.Image = CType(resources.GetObject("goed1a.Image"), System.Drawing.Image)
        Me.goed1a.Location = New System.Drawing.Point(673, 50)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(64, 64)
        Me.goed1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1a.TabIndex = 1510
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        Me.goed2a.Image = CType(resources.GetObject("goed2a.Image"), System.Drawing.Image)
        Me.goed2a.Location = New System.Drawing.Point(673, 50)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(64, 64)
        Me.goed2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2a.TabIndex = 1509
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        Me.fout1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1a.Image = CType(resources.GetObject("fout1a.Image"), System.Drawing.Image)
        Me.fout1a.Location = New System.Drawing.Point(680, 60)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(38, 38)
        Me.fout1a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1a.TabIndex = 1508
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        Me.spl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spl3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl3.ForeColor = System.Drawing.Color.Blue
        Me.spl3.Location = New System.Drawing.Point(361, 429)
        Me.spl3.Name = "spl3"
        Me.spl3.Size = New System.Drawing.Size(36, 40)
        Me.spl3.TabIndex = 1504
        Me.spl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.spl3.Visible = False
        Me.stok3c.BackColor = System.Drawing.Color.Black
        Me.stok3c.Location = New System.Drawing.Point(377, 329)
        Me.stok3c.Name = "stok3c"
        Me.stok3c.Size = New System.Drawing.Size(3, 100)
        Me.stok3c.TabIndex = 1503
        Me.stok3c.Visible = False
        Me.stok2c.BackColor = System.Drawing.Color.Black
        Me.stok2c.Location = New System.Drawing.Point(143, 400)
        Me.stok2c.Name = "stok2c"
        Me.stok2c.Size = New System.Drawing.Size(223, 3)
        Me.stok2c.TabIndex = 1502
        Me.stok2c.Visible = False
        Me.stok1c.BackColor = System.Drawing.Color.Black
        Me.stok1c.Location = New System.Drawing.Point(363, 329)
        Me.stok1c.Name = "stok1c"
        Me.stok1c.Size = New System.Drawing.Size(3, 73)
        Me.stok1c.TabIndex = 1501
        Me.stok1c.Visible = False
        Me.spl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spl1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl1.ForeColor = System.Drawing.Color.Blue
        Me.spl1.Location = New System.Drawing.Point(361, 290)
        Me.spl1.Name = "spl1"
        Me.spl1.Size = New System.Drawing.Size(36, 40)
        Me.spl1.TabIndex = 1500
        Me.spl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.spl1.Visible = False
        Me.stok4b.BackColor = System.Drawing.Color.Black
        Me.stok4b.Location = New System.Drawing.Point(342, 311)
        Me.stok4b.Name = "stok4b"
        Me.stok4b.Size = New System.Drawing.Size(18, 3)
        Me.stok4b.TabIndex = 1499
        Me.stok4b.Visible = False
        Me.stok2b.BackColor = System.Drawing.Color.Black
        Me.stok2b.Location = New System.Drawing.Point(142, 311)
        Me.stok2b.Name = "stok2b"
        Me.stok2b.Size = New System.Drawing.Size(150, 3)
        Me.stok2b.TabIndex = 1498
        Me.stok2b.Visible = False
        Me.stok3b.BackColor = System.Drawing.Color.Black
        Me.stok3b.Location = New System.Drawing.Point(341, 278)
        Me.stok3b.Name = "stok3b"
        Me.stok3b.Size = New System.Drawing.Size(3, 36)
        Me.stok3b.TabIndex = 1497
        Me.stok3b.Visible = False
        Me.stok1b.BackColor = System.Drawing.Color.Black
        Me.stok1b.Location = New System.Drawing.Point(290, 278)
        Me.stok1b.Name = "stok1b"
        Me.stok1b.Size = New System.Drawing.Size(3, 36)
        Me.stok1b.TabIndex = 1496
        Me.stok1b.Visible = False
        Me.spl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spl2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spl2.ForeColor = System.Drawing.Color.Blue
        Me.spl2.Location = New System.Drawing.Point(111, 381)
        Me.spl2.Name = "spl2"
        Me.spl2.Size = New System.Drawing.Size(32, 40)
        Me.spl2.TabIndex = 1459
        Me.spl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.spl2.Visible = False
        Me.is1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1.ForeColor = System.Drawing.Color.Blue
        Me.is1.Location = New System.Drawing.Point(490, 236)
        Me.is1.Name = "is1"
        Me.is1.Size = New System.Drawing.Size(48, 48)
        Me.is1.TabIndex = 1386
        Me.is1.Text = "="
        Me.is1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1.Visible = False
        Me.Panel1b3.BackColor = System.Drawing.Color.Blue
        Me.Panel1b3.Controls.Add(Me.som2b)
        Me.Panel1b3.Controls.Add(Me.som2a)
        Me.Panel1b3.Location = New System.Drawing.Point(89, 429)
        Me.Panel1b3.Name = "Panel1b3"
        Me.Panel1b3.Size = New System.Drawing.Size(54, 40)
        Me.Panel1b3.TabIndex = 7
        Me.som2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2b.ForeColor = System.Drawing.Color.Blue
        Me.som2b.Location = New System.Drawing.Point(26, 2)
        Me.som2b.Name = "som2b"
        Me.som2b.Size = New System.Drawing.Size(26, 36)
        Me.som2b.TabIndex = 1450
        Me.som2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som2a.ForeColor = System.Drawing.Color.Red
        Me.som2a.Location = New System.Drawing.Point(2, 2)
        Me.som2a.Name = "som2a"
        Me.som2a.Size = New System.Drawing.Size(36, 36)
        Me.som2a.TabIndex = 1449
        Me.som2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1b2.BackColor = System.Drawing.Color.Blue
        Me.Panel1b2.Controls.Add(Me.som1b)
        Me.Panel1b2.Controls.Add(Me.som1a)
        Me.Panel1b2.Location = New System.Drawing.Point(89, 338)
        Me.Panel1b2.Name = "Panel1b2"
        Me.Panel1b2.Size = New System.Drawing.Size(54, 40)
        Me.Panel1b2.TabIndex = 6
        Me.som1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1b.ForeColor = System.Drawing.Color.Blue
        Me.som1b.Location = New System.Drawing.Point(26, 2)
        Me.som1b.Name = "som1b"
        Me.som1b.Size = New System.Drawing.Size(26, 36)
        Me.som1b.TabIndex = 1438
        Me.som1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som1a.ForeColor = System.Drawing.Color.Red
        Me.som1a.Location = New System.Drawing.Point(2, 2)
        Me.som1a.Name = "som1a"
        Me.som1a.Size = New System.Drawing.Size(36, 36)
        Me.som1a.TabIndex = 1437
        Me.som1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1b1.BackColor = System.Drawing.Color.Blue
        Me.Panel1b1.Controls.Add(Me.som3b)
        Me.Panel1b1.Controls.Add(Me.som3a)
        Me.Panel1b1.Location = New System.Drawing.Point(684, 233)
        Me.Panel1b1.Name = "Panel1b1"
        Me.Panel1b1.Size = New System.Drawing.Size(54, 48)
        Me.Panel1b1.TabIndex = 5
        Me.som3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som3b.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som3b.ForeColor = System.Drawing.Color.Blue
        Me.som3b.Location = New System.Drawing.Point(26, 2)
        Me.som3b.Name = "som3b"
        Me.som3b.Size = New System.Drawing.Size(26, 44)
        Me.som3b.TabIndex = 1432
        Me.som3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.som3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.som3a.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.som3a.ForeColor = System.Drawing.Color.Red
        Me.som3a.Location = New System.Drawing.Point(2, 2)
        Me.som3a.Name = "som3a"
        Me.som3a.Size = New System.Drawing.Size(36, 44)
        Me.som3a.TabIndex = 1431
        Me.som3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1a3.BackColor = System.Drawing.Color.Black
        Me.Panel1a3.Controls.Add(Me.stap1b)
        Me.Panel1a3.Controls.Add(Me.stap1a)
        Me.Panel1a3.Location = New System.Drawing.Point(89, 290)
        Me.Panel1a3.Name = "Panel1a3"
        Me.Panel1a3.Size = New System.Drawing.Size(53, 38)
        Me.Panel1a3.TabIndex = 4
        Me.stap1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1b.ForeColor = System.Drawing.Color.Blue
        Me.stap1b.Location = New System.Drawing.Point(26, 1)
        Me.stap1b.Name = "stap1b"
        Me.stap1b.Size = New System.Drawing.Size(26, 36)
        Me.stap1b.TabIndex = 1405
        Me.stap1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.stap1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.stap1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1a.ForeColor = System.Drawing.Color.Red
        Me.stap1a.Location = New System.Drawing.Point(1, 1)
        Me.stap1a.Name = "stap1a"
        Me.stap1a.Size = New System.Drawing.Size(36, 36)
        Me.stap1a.TabIndex = 1404
        Me.stap1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1a2.BackColor = System.Drawing.Color.Black
        Me.Panel1a2.Controls.Add(Me.e2)
        Me.Panel1a2.Controls.Add(Me.t2)
        Me.Panel1a2.Location = New System.Drawing.Point(291, 233)
        Me.Panel1a2.Name = "Panel1a2"
        Me.Panel1a2.Size = New System.Drawing.Size(53, 46)
        Me.Panel1a2.TabIndex = 3
        Me.e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2.ForeColor = System.Drawing.Color.Blue
        Me.e2.Location = New System.Drawing.Point(26, 1)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(26, 44)
        Me.e2.TabIndex = 1426
        Me.e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2.ForeColor = System.Drawing.Color.Red
        Me.t2.Location = New System.Drawing.Point(1, 1)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(36, 44)
        Me.t2.TabIndex = 1425
        Me.t2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel1a1.BackColor = System.Drawing.Color.Black
        Me.Panel1a1.Controls.Add(Me.e1)
        Me.Panel1a1.Controls.Add(Me.t1)
        Me.Panel1a1.Location = New System.Drawing.Point(89, 233)
        Me.Panel1a1.Name = "Panel1a1"
        Me.Panel1a1.Size = New System.Drawing.Size(53, 46)
        Me.Panel1a1.TabIndex = 2
        Me.e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1.ForeColor = System.Drawing.Color.Blue
        Me.e1.Location = New System.Drawing.Point(26, 1)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(26, 44)
        Me.e1.TabIndex = 1384
        Me.e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1.ForeColor = System.Drawing.Color.Red
        Me.t1.Location = New System.Drawing.Point(1, 1)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(36, 44)
        Me.t1.TabIndex = 1382
        Me.t1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel01b.BackColor = System.Drawing.Color.LightGreen
        Me.Panel01b.Controls.Add(Me.goed3b)
        Me.Panel01b.Controls.Add(Me.goed1b)
        Me.Panel01b.Controls.Add(Me.goed2b)
        Me.Panel01b.Controls.Add(Me.fout1b)
        Me.Panel01b.Controls.Add(Me.is1d)
        Me.Panel01b.Controls.Add(Me.is1c)
        Me.Panel01b.Controls.Add(Me.is1b)
        Me.Panel01b.Controls.Add(Me.is1a)
        Me.Panel01b.Controls.Add(Me.stap3)
        Me.Panel01b.Controls.Add(Me.dus)
        Me.Panel01b.Controls.Add(Me.stap2)
        Me.Panel01b.Controls.Add(Me.stap1)
        Me.Panel01b.Controls.Add(Me.Panel5)
        Me.Panel01b.Controls.Add(Me.Panel6)
        Me.Panel01b.Controls.Add(Me.Panel2a6)
        Me.Panel01b.Controls.Add(Me.Panel2a5)
        Me.Panel01b.Controls.Add(Me.Panel2a4)
        Me.Panel01b.Controls.Add(Me.Panel2a3)
        Me.Panel01b.Controls.Add(Me.Panel2a2)
        Me.Panel01b.Controls.Add(Me.Panel2a1)
        Me.Panel01b.Location = New System.Drawing.Point(3, 3)
        Me.Panel01b.Name = "Panel01b"
        Me.Panel01b.Size = New System.Drawing.Size(864, 474)
        Me.Panel01b.TabIndex = 4361
        Me.goed3b.Image = CType(resources.GetObject("goed3b.Image"), System.Drawing.Image)
        Me.goed3b.Location = New System.Drawing.Point(722, 15)
        Me.goed3b.Name = "goed3b"
        Me.goed3b.Size = New System.Drawing.Size(96, 92)
        Me.goed3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3b.TabIndex = 1948
        Me.goed3b.TabStop = False
        Me.goed3b.Visible = False
        Me.goed1b.Image = CType(resources.GetObject("goed1b.Image"), System.Drawing.Image)
        Me.goed1b.Location = New System.Drawing.Point(735, 30)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(64, 64)
        Me.goed1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1b.TabIndex = 1947
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        Me.goed2b.Image = CType(resources.GetObject("goed2b.Image"), System.Drawing.Image)
        Me.goed2b.Location = New System.Drawing.Point(735, 30)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(64, 64)
        Me.goed2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2b.TabIndex = 1946
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        Me.fout1b.BackColor = System.Drawing.Color.LightGreen
        Me.fout1b.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1b.Image = CType(resources.GetObject("fout1b.Image"), System.Drawing.Image)
        Me.fout1b.Location = New System.Drawing.Point(758, 39)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(38, 38)
        Me.fout1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1b.TabIndex = 1945
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        Me.is1d.BackColor = System.Drawing.Color.Transparent
        Me.is1d.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1d.ForeColor = System.Drawing.Color.Magenta
        Me.is1d.Location = New System.Drawing.Point(560, 417)
        Me.is1d.Name = "is1d"
        Me.is1d.Size = New System.Drawing.Size(48, 48)
        Me.is1d.TabIndex = 1944
        Me.is1d.Text = "="
        Me.is1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1c.BackColor = System.Drawing.Color.Transparent
        Me.is1c.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1c.ForeColor = System.Drawing.Color.Magenta
        Me.is1c.Location = New System.Drawing.Point(560, 317)
        Me.is1c.Name = "is1c"
        Me.is1c.Size = New System.Drawing.Size(48, 48)
        Me.is1c.TabIndex = 1943
        Me.is1c.Text = "="
        Me.is1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1b.BackColor = System.Drawing.Color.Transparent
        Me.is1b.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1b.ForeColor = System.Drawing.Color.Magenta
        Me.is1b.Location = New System.Drawing.Point(560, 217)
        Me.is1b.Name = "is1b"
        Me.is1b.Size = New System.Drawing.Size(48, 48)
        Me.is1b.TabIndex = 1942
        Me.is1b.Text = "="
        Me.is1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.is1a.BackColor = System.Drawing.Color.Transparent
        Me.is1a.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.is1a.ForeColor = System.Drawing.Color.Magenta
        Me.is1a.Location = New System.Drawing.Point(560, 117)
        Me.is1a.Name = "is1a"
        Me.is1a.Size = New System.Drawing.Size(48, 48)
        Me.is1a.TabIndex = 1941
        Me.is1a.Text = "="
        Me.is1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.stap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap3.ForeColor = System.Drawing.Color.Blue
        Me.stap3.Location = New System.Drawing.Point(40, 320)
        Me.stap3.Name = "stap3"
        Me.stap3.Size = New System.Drawing.Size(180, 45)
        Me.stap3.TabIndex = 1940
        Me.stap3.Text = "Derde   stap :"
        Me.stap3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dus.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dus.ForeColor = System.Drawing.Color.Blue
        Me.dus.Location = New System.Drawing.Point(40, 420)
        Me.dus.Name = "dus"
        Me.dus.Size = New System.Drawing.Size(180, 45)
        Me.dus.TabIndex = 1939
        Me.dus.Text = "D      u      s   :"
        Me.dus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.stap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap2.ForeColor = System.Drawing.Color.Blue
        Me.stap2.Location = New System.Drawing.Point(40, 220)
        Me.stap2.Name = "stap2"
        Me.stap2.Size = New System.Drawing.Size(180, 45)
        Me.stap2.TabIndex = 1938
        Me.stap2.Text = "Tweede stap :"
        Me.stap2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.stap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.stap1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stap1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stap1.ForeColor = System.Drawing.Color.Blue
        Me.stap1.Location = New System.Drawing.Point(40, 120)
        Me.stap1.Name = "stap1"
        Me.stap1.Size = New System.Drawing.Size(180, 45)
        Me.stap1.TabIndex = 1937
        Me.stap1.Text = "Eerste  stap :"
        Me.stap1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.e3d)
        Me.Panel5.Controls.Add(Me.t3d)
        Me.Panel5.Location = New System.Drawing.Point(750, 420)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(55, 44)
        Me.Panel5.TabIndex = 1936
        Me.e3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3d.ForeColor = System.Drawing.Color.Blue
        Me.e3d.Location = New System.Drawing.Point(27, 2)
        Me.e3d.Name = "e3d"
        Me.e3d.Size = New System.Drawing.Size(26, 40)
        Me.e3d.TabIndex = 1555
        Me.e3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t3d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3d.ForeColor = System.Drawing.Color.Red
        Me.t3d.Location = New System.Drawing.Point(2, 2)
        Me.t3d.Name = "t3d"
        Me.t3d.Size = New System.Drawing.Size(36, 40)
        Me.t3d.TabIndex = 1554
        Me.t3d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.e1d)
        Me.Panel6.Controls.Add(Me.t1d)
        Me.Panel6.Controls.Add(Me.plus1d)
        Me.Panel6.Controls.Add(Me.e2d)
        Me.Panel6.Controls.Add(Me.t2d)
        Me.Panel6.Location = New System.Drawing.Point(265, 420)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(146, 44)
        Me.Panel6.TabIndex = 1935
        Me.e1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1d.ForeColor = System.Drawing.Color.Blue
        Me.e1d.Location = New System.Drawing.Point(27, 2)
        Me.e1d.Name = "e1d"
        Me.e1d.Size = New System.Drawing.Size(28, 40)
        Me.e1d.TabIndex = 1570
        Me.e1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1d.ForeColor = System.Drawing.Color.Red
        Me.t1d.Location = New System.Drawing.Point(2, 2)
        Me.t1d.Name = "t1d"
        Me.t1d.Size = New System.Drawing.Size(36, 40)
        Me.t1d.TabIndex = 1568
        Me.t1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1d.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1d.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1d.ForeColor = System.Drawing.Color.Magenta
        Me.plus1d.Location = New System.Drawing.Point(55, 2)
        Me.plus1d.Name = "plus1d"
        Me.plus1d.Size = New System.Drawing.Size(36, 40)
        Me.plus1d.TabIndex = 1569
        Me.plus1d.Text = "+"
        Me.plus1d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2d.ForeColor = System.Drawing.Color.Blue
        Me.e2d.Location = New System.Drawing.Point(116, 2)
        Me.e2d.Name = "e2d"
        Me.e2d.Size = New System.Drawing.Size(28, 40)
        Me.e2d.TabIndex = 1567
        Me.e2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t2d.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2d.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2d.ForeColor = System.Drawing.Color.Red
        Me.t2d.Location = New System.Drawing.Point(91, 2)
        Me.t2d.Name = "t2d"
        Me.t2d.Size = New System.Drawing.Size(36, 40)
        Me.t2d.TabIndex = 1566
        Me.t2d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a6.BackColor = System.Drawing.Color.Black
        Me.Panel2a6.Controls.Add(Me.e3c)
        Me.Panel2a6.Controls.Add(Me.t3c)
        Me.Panel2a6.Location = New System.Drawing.Point(750, 320)
        Me.Panel2a6.Name = "Panel2a6"
        Me.Panel2a6.Size = New System.Drawing.Size(55, 44)
        Me.Panel2a6.TabIndex = 1934
        Me.e3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3c.ForeColor = System.Drawing.Color.Blue
        Me.e3c.Location = New System.Drawing.Point(27, 2)
        Me.e3c.Name = "e3c"
        Me.e3c.Size = New System.Drawing.Size(26, 40)
        Me.e3c.TabIndex = 1539
        Me.e3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t3c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3c.ForeColor = System.Drawing.Color.Red
        Me.t3c.Location = New System.Drawing.Point(2, 2)
        Me.t3c.Name = "t3c"
        Me.t3c.Size = New System.Drawing.Size(36, 40)
        Me.t3c.TabIndex = 1538
        Me.t3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a5.BackColor = System.Drawing.Color.Black
        Me.Panel2a5.Controls.Add(Me.e3b)
        Me.Panel2a5.Controls.Add(Me.t3b)
        Me.Panel2a5.Location = New System.Drawing.Point(750, 220)
        Me.Panel2a5.Name = "Panel2a5"
        Me.Panel2a5.Size = New System.Drawing.Size(55, 44)
        Me.Panel2a5.TabIndex = 1933
        Me.e3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3b.ForeColor = System.Drawing.Color.Blue
        Me.e3b.Location = New System.Drawing.Point(27, 2)
        Me.e3b.Name = "e3b"
        Me.e3b.Size = New System.Drawing.Size(26, 40)
        Me.e3b.TabIndex = 1523
        Me.e3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3b.ForeColor = System.Drawing.Color.Red
        Me.t3b.Location = New System.Drawing.Point(2, 2)
        Me.t3b.Name = "t3b"
        Me.t3b.Size = New System.Drawing.Size(36, 40)
        Me.t3b.TabIndex = 1522
        Me.t3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a4.BackColor = System.Drawing.Color.Black
        Me.Panel2a4.Controls.Add(Me.e3a)
        Me.Panel2a4.Controls.Add(Me.t3a)
        Me.Panel2a4.Location = New System.Drawing.Point(750, 120)
        Me.Panel2a4.Name = "Panel2a4"
        Me.Panel2a4.Size = New System.Drawing.Size(55, 44)
        Me.Panel2a4.TabIndex = 1932
        Me.e3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.e3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e3a.ForeColor = System.Drawing.Color.Blue
        Me.e3a.Location = New System.Drawing.Point(27, 2)
        Me.e3a.Name = "e3a"
        Me.e3a.Size = New System.Drawing.Size(26, 40)
        Me.e3a.TabIndex = 1507
        Me.e3a.Text = "8"
        Me.e3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t3a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.t3a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t3a.ForeColor = System.Drawing.Color.Red
        Me.t3a.Location = New System.Drawing.Point(2, 2)
        Me.t3a.Name = "t3a"
        Me.t3a.Size = New System.Drawing.Size(36, 40)
        Me.t3a.TabIndex = 1506
        Me.t3a.Text = "8"
        Me.t3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a3.BackColor = System.Drawing.Color.Black
        Me.Panel2a3.Controls.Add(Me.e1c)
        Me.Panel2a3.Controls.Add(Me.t1c)
        Me.Panel2a3.Controls.Add(Me.plus1c)
        Me.Panel2a3.Controls.Add(Me.e2c)
        Me.Panel2a3.Controls.Add(Me.t2c)
        Me.Panel2a3.Location = New System.Drawing.Point(265, 320)
        Me.Panel2a3.Name = "Panel2a3"
        Me.Panel2a3.Size = New System.Drawing.Size(146, 44)
        Me.Panel2a3.TabIndex = 1931
        Me.e1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1c.ForeColor = System.Drawing.Color.Blue
        Me.e1c.Location = New System.Drawing.Point(27, 2)
        Me.e1c.Name = "e1c"
        Me.e1c.Size = New System.Drawing.Size(28, 40)
        Me.e1c.TabIndex = 1554
        Me.e1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1c.ForeColor = System.Drawing.Color.Red
        Me.t1c.Location = New System.Drawing.Point(2, 2)
        Me.t1c.Name = "t1c"
        Me.t1c.Size = New System.Drawing.Size(36, 40)
        Me.t1c.TabIndex = 1552
        Me.t1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1c.ForeColor = System.Drawing.Color.Magenta
        Me.plus1c.Location = New System.Drawing.Point(55, 2)
        Me.plus1c.Name = "plus1c"
        Me.plus1c.Size = New System.Drawing.Size(36, 40)
        Me.plus1c.TabIndex = 1553
        Me.plus1c.Text = "+"
        Me.plus1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2c.ForeColor = System.Drawing.Color.Blue
        Me.e2c.Location = New System.Drawing.Point(116, 2)
        Me.e2c.Name = "e2c"
        Me.e2c.Size = New System.Drawing.Size(28, 40)
        Me.e2c.TabIndex = 1551
        Me.e2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2c.ForeColor = System.Drawing.Color.Red
        Me.t2c.Location = New System.Drawing.Point(91, 2)
        Me.t2c.Name = "t2c"
        Me.t2c.Size = New System.Drawing.Size(36, 40)
        Me.t2c.TabIndex = 1550
        Me.t2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a2.BackColor = System.Drawing.Color.Black
        Me.Panel2a2.Controls.Add(Me.plus1b)
        Me.Panel2a2.Controls.Add(Me.e1b)
        Me.Panel2a2.Controls.Add(Me.t1b)
        Me.Panel2a2.Controls.Add(Me.e2b)
        Me.Panel2a2.Controls.Add(Me.t2b)
        Me.Panel2a2.Location = New System.Drawing.Point(265, 220)
        Me.Panel2a2.Name = "Panel2a2"
        Me.Panel2a2.Size = New System.Drawing.Size(146, 44)
        Me.Panel2a2.TabIndex = 1930
        Me.plus1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1b.ForeColor = System.Drawing.Color.Magenta
        Me.plus1b.Location = New System.Drawing.Point(55, 2)
        Me.plus1b.Name = "plus1b"
        Me.plus1b.Size = New System.Drawing.Size(36, 40)
        Me.plus1b.TabIndex = 1577
        Me.plus1b.Text = "+"
        Me.plus1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1b.ForeColor = System.Drawing.Color.Blue
        Me.e1b.Location = New System.Drawing.Point(27, 2)
        Me.e1b.Name = "e1b"
        Me.e1b.Size = New System.Drawing.Size(28, 40)
        Me.e1b.TabIndex = 1575
        Me.e1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1b.ForeColor = System.Drawing.Color.Red
        Me.t1b.Location = New System.Drawing.Point(2, 2)
        Me.t1b.Name = "t1b"
        Me.t1b.Size = New System.Drawing.Size(36, 40)
        Me.t1b.TabIndex = 1574
        Me.t1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2b.ForeColor = System.Drawing.Color.Blue
        Me.e2b.Location = New System.Drawing.Point(116, 2)
        Me.e2b.Name = "e2b"
        Me.e2b.Size = New System.Drawing.Size(28, 40)
        Me.e2b.TabIndex = 1573
        Me.e2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2b.ForeColor = System.Drawing.Color.Red
        Me.t2b.Location = New System.Drawing.Point(91, 2)
        Me.t2b.Name = "t2b"
        Me.t2b.Size = New System.Drawing.Size(36, 40)
        Me.t2b.TabIndex = 1572
        Me.t2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel2a1.BackColor = System.Drawing.Color.Black
        Me.Panel2a1.Controls.Add(Me.e1a)
        Me.Panel2a1.Controls.Add(Me.e2a)
        Me.Panel2a1.Controls.Add(Me.t1a)
        Me.Panel2a1.Controls.Add(Me.plus1a)
        Me.Panel2a1.Controls.Add(Me.t2a)
        Me.Panel2a1.Location = New System.Drawing.Point(265, 120)
        Me.Panel2a1.Name = "Panel2a1"
        Me.Panel2a1.Size = New System.Drawing.Size(146, 44)
        Me.Panel2a1.TabIndex = 1929
        Me.e1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e1a.ForeColor = System.Drawing.Color.Blue
        Me.e1a.Location = New System.Drawing.Point(27, 2)
        Me.e1a.Name = "e1a"
        Me.e1a.Size = New System.Drawing.Size(28, 40)
        Me.e1a.TabIndex = 1524
        Me.e1a.Text = "88"
        Me.e1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.e2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.e2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.e2a.ForeColor = System.Drawing.Color.Blue
        Me.e2a.Location = New System.Drawing.Point(116, 2)
        Me.e2a.Name = "e2a"
        Me.e2a.Size = New System.Drawing.Size(28, 40)
        Me.e2a.TabIndex = 1523
        Me.e2a.Text = "88"
        Me.e2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t1a.ForeColor = System.Drawing.Color.Red
        Me.t1a.Location = New System.Drawing.Point(2, 2)
        Me.t1a.Name = "t1a"
        Me.t1a.Size = New System.Drawing.Size(36, 40)
        Me.t1a.TabIndex = 1520
        Me.t1a.Text = "88"
        Me.t1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.plus1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.plus1a.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus1a.ForeColor = System.Drawing.Color.Magenta
        Me.plus1a.Location = New System.Drawing.Point(55, 2)
        Me.plus1a.Name = "plus1a"
        Me.plus1a.Size = New System.Drawing.Size(36, 40)
        Me.plus1a.TabIndex = 1521
        Me.plus1a.Text = "+"
        Me.plus1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.t2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t2a.ForeColor = System.Drawing.Color.Red
        Me.t2a.Location = New System.Drawing.Point(91, 2)
        Me.t2a.Name = "t2a"
        Me.t2a.Size = New System.Drawing.Size(36, 40)
        Me.t2a.TabIndex = 1518
        Me.t2a.Text = "88"
        Me.t2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel01c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel01c.Controls.Add(Me.goed3c)
        Me.Panel01c.Controls.Add(Me.goed1c)
        Me.Panel01c.Controls.Add(Me.goed2c)
        Me.Panel01c.Controls.Add(Me.fout1c)
        Me.Panel01c.Controls.Add(Me.Panel3a3)
        Me.Panel01c.Controls.Add(Me.Panel3a2)
        Me.Panel01c.Controls.Add(Me.Panel3a1)
        Me.Panel01c.Controls.Add(Me.raad3b)
        Me.Panel01c.Controls.Add(Me.raad1c)
        Me.Panel01c.Controls.Add(Me.raad1b)
        Me.Panel01c.Controls.Add(Me.raad2c)
        Me.Panel01c.Controls.Add(Me.raad2b)
        Me.Panel01c.Controls.Add(Me.raad2a)
        Me.Panel01c.Controls.Add(Me.raad1a)
        Me.Panel01c.Cursor = System.Windows.Forms.Cursors.No
        Me.Panel01c.Location = New System.Drawing.Point(3, 3)
        Me.Panel01c.Name = "Panel01c"
        Me.Panel01c.Size = New System.Drawing.Size(864, 474)
        Me.Panel01c.TabIndex = 4360
        Me.Panel01c.Visible = False
        Me.goed3c.Image = CType(resources.GetObject("goed3c.Image"), System.Drawing.Image)
        Me.goed3c.Location = New System.Drawing.Point(732, 65)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(96, 92)
        Me.goed3c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed3c.TabIndex = 1611
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        Me.goed1c.Image = CType(resources.GetObject("goed1c.Image"), System.Drawing.Image)
        Me.goed1c.Location = New System.Drawing.Point(747, 80)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(64, 64)
        Me.goed1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed1c.TabIndex = 1610
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        Me.goed2c.Image = CType(resources.GetObject("goed2c.Image"), System.Drawing.Image)
        Me.goed2c.Location = New System.Drawing.Point(747, 80)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(64, 64)
        Me.goed2c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goed2c.TabIndex = 1609
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        Me.fout1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fout1c.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fout1c.Image = CType(resources.GetObject("fout1c.Image"), System.Drawing.Image)
        Me.fout1c.Location = New System.Drawing.Point(768, 93)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(38, 38)
        Me.fout1c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fout1c.TabIndex = 1608
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        Me.Panel3a3.BackColor = System.Drawing.Color.Black
        Me.Panel3a3.Controls.Add(Me.fase2c)
        Me.Panel3a3.Controls.Add(Me.fase1c)
        Me.Panel3a3.Location = New System.Drawing.Point(660, 331)
        Me.Panel3a3.Name = "Panel3a3"
        Me.Panel3a3.Size = New System.Drawing.Size(54, 52)
        Me.Panel3a3.TabIndex = 1607
        Me.fase2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase2c.ForeColor = System.Drawing.Color.Blue
        Me.fase2c.Location = New System.Drawing.Point(26, 2)
        Me.fase2c.Name = "fase2c"
        Me.fase2c.Size = New System.Drawing.Size(26, 48)
        Me.fase2c.TabIndex = 1595
        Me.fase2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fase1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase1c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase1c.ForeColor = System.Drawing.Color.Red
        Me.fase1c.Location = New System.Drawing.Point(2, 2)
        Me.fase1c.Name = "fase1c"
        Me.fase1c.Size = New System.Drawing.Size(36, 48)
        Me.fase1c.TabIndex = 1594
        Me.fase1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3a2.BackColor = System.Drawing.Color.Black
        Me.Panel3a2.Controls.Add(Me.fase2b)
        Me.Panel3a2.Controls.Add(Me.fase1b)
        Me.Panel3a2.Location = New System.Drawing.Point(390, 331)
        Me.Panel3a2.Name = "Panel3a2"
        Me.Panel3a2.Size = New System.Drawing.Size(54, 52)
        Me.Panel3a2.TabIndex = 1606
        Me.fase2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase2b.ForeColor = System.Drawing.Color.Blue
        Me.fase2b.Location = New System.Drawing.Point(26, 2)
        Me.fase2b.Name = "fase2b"
        Me.fase2b.Size = New System.Drawing.Size(26, 48)
        Me.fase2b.TabIndex = 1589
        Me.fase2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fase1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase1b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase1b.ForeColor = System.Drawing.Color.Red
        Me.fase1b.Location = New System.Drawing.Point(2, 2)
        Me.fase1b.Name = "fase1b"
        Me.fase1b.Size = New System.Drawing.Size(36, 48)
        Me.fase1b.TabIndex = 1588
        Me.fase1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel3a1.BackColor = System.Drawing.Color.Black
        Me.Panel3a1.Controls.Add(Me.fase2a)
        Me.Panel3a1.Controls.Add(Me.fase1a)
        Me.Panel3a1.Location = New System.Drawing.Point(120, 331)
        Me.Panel3a1.Name = "Panel3a1"
        Me.Panel3a1.Size = New System.Drawing.Size(54, 52)
        Me.Panel3a1.TabIndex = 1605
        Me.fase2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase2a.ForeColor = System.Drawing.Color.Blue
        Me.fase2a.Location = New System.Drawing.Point(26, 2)
        Me.fase2a.Name = "fase2a"
        Me.fase2a.Size = New System.Drawing.Size(26, 48)
        Me.fase2a.TabIndex = 1583
        Me.fase2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.fase1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.fase1a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fase1a.ForeColor = System.Drawing.Color.Red
        Me.fase1a.Location = New System.Drawing.Point(2, 2)
        Me.fase1a.Name = "fase1a"
        Me.fase1a.Size = New System.Drawing.Size(36, 48)
        Me.fase1a.TabIndex = 1582
        Me.fase1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.raad3b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad3b.Location = New System.Drawing.Point(289, 138)
        Me.raad3b.Name = "raad3b"
        Me.raad3b.Size = New System.Drawing.Size(276, 32)
        Me.raad3b.TabIndex = 1604
        Me.raad3b.Text = "24 + 58"
        Me.raad3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1c.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1c.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1c.Location = New System.Drawing.Point(566, 170)
        Me.raad1c.Name = "raad1c"
        Me.raad1c.Size = New System.Drawing.Size(272, 44)
        Me.raad1c.TabIndex = 1603
        Me.raad1c.Text = "Ik denk: 80 + 2  =  82."
        Me.raad1c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1b.Location = New System.Drawing.Point(289, 170)
        Me.raad1b.Name = "raad1b"
        Me.raad1b.Size = New System.Drawing.Size(276, 44)
        Me.raad1b.TabIndex = 1602
        Me.raad1b.Text = "Ik denk: 74 + 6  =  80."
        Me.raad1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2c.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2c.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2c.ForeColor = System.Drawing.Color.White
        Me.raad2c.Location = New System.Drawing.Point(566, 214)
        Me.raad2c.Name = "raad2c"
        Me.raad2c.Size = New System.Drawing.Size(272, 44)
        Me.raad2c.TabIndex = 1601
        Me.raad2c.Text = "En ik vul in: 82."
        Me.raad2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2b.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2b.ForeColor = System.Drawing.Color.White
        Me.raad2b.Location = New System.Drawing.Point(289, 214)
        Me.raad2b.Name = "raad2b"
        Me.raad2b.Size = New System.Drawing.Size(276, 44)
        Me.raad2b.TabIndex = 1600
        Me.raad2b.Text = "En ik vul in:  80."
        Me.raad2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad2a.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2a.ForeColor = System.Drawing.Color.White
        Me.raad2a.Location = New System.Drawing.Point(13, 214)
        Me.raad2a.Name = "raad2a"
        Me.raad2a.Size = New System.Drawing.Size(276, 44)
        Me.raad2a.TabIndex = 1599
        Me.raad2a.Text = "En ik vul in:  74."
        Me.raad2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.raad1a.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1a.Location = New System.Drawing.Point(13, 170)
        Me.raad1a.Name = "raad1a"
        Me.raad1a.Size = New System.Drawing.Size(276, 44)
        Me.raad1a.TabIndex = 1598
        Me.raad1a.Text = "Ik denk: 24 + 50  =  74."
        Me.raad1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vb.BackColor = System.Drawing.Color.Fuchsia
        Me.vb.Controls.Add(Me.raad3x)
        Me.vb.Controls.Add(Me.raad4x)
        Me.vb.Controls.Add(Me.raad1x)
        Me.vb.Controls.Add(Me.raad2x)
        Me.vb.Location = New System.Drawing.Point(481, 329)
        Me.vb.Name = "vb"
        Me.vb.Size = New System.Drawing.Size(198, 173)
        Me.vb.TabIndex = 5187
        Me.vb.Visible = False
        Me.raad3x.BackColor = System.Drawing.Color.Navy
        Me.raad3x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3x.ForeColor = System.Drawing.Color.White
        Me.raad3x.Location = New System.Drawing.Point(3, 103)
        Me.raad3x.Name = "raad3x"
        Me.raad3x.Size = New System.Drawing.Size(192, 34)
        Me.raad3x.TabIndex = 3
        Me.raad3x.Text = "56 -   6    =    50"
        Me.raad3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad4x.BackColor = System.Drawing.Color.Navy
        Me.raad4x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad4x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad4x.ForeColor = System.Drawing.Color.White
        Me.raad4x.Location = New System.Drawing.Point(3, 137)
        Me.raad4x.Name = "raad4x"
        Me.raad4x.Size = New System.Drawing.Size(192, 34)
        Me.raad4x.TabIndex = 2
        Me.raad4x.Text = "53 +  5     =    58"
        Me.raad4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1x.BackColor = System.Drawing.Color.Navy
        Me.raad1x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1x.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.raad1x.Location = New System.Drawing.Point(3, 3)
        Me.raad1x.Name = "raad1x"
        Me.raad1x.Size = New System.Drawing.Size(192, 65)
        Me.raad1x.TabIndex = 1
        Me.raad1x.Text = "VOORBEELD : 86 - 39    =    47"
        Me.raad1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2x.BackColor = System.Drawing.Color.Navy
        Me.raad2x.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2x.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2x.ForeColor = System.Drawing.Color.White
        Me.raad2x.Location = New System.Drawing.Point(3, 69)
        Me.raad2x.Name = "raad2x"
        Me.raad2x.Size = New System.Drawing.Size(192, 34)
        Me.raad2x.TabIndex = 0
        Me.raad2x.Text = "86 - 30    =    56"
        Me.raad2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.titel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.titel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titel.Cursor = System.Windows.Forms.Cursors.No
        Me.titel.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titel.ForeColor = System.Drawing.Color.White
        Me.titel.Location = New System.Drawing.Point(243, 47)
        Me.titel.Name = "titel"
        Me.titel.Size = New System.Drawing.Size(419, 45)
        Me.titel.TabIndex = 5188
        Me.titel.Text = "Ik doe bij in  2  of  3  stappen."
        Me.titel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.oef.BackColor = System.Drawing.SystemColors.HotTrack
        Me.oef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oef.Cursor = System.Windows.Forms.Cursors.No
        Me.oef.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oef.ForeColor = System.Drawing.Color.White
        Me.oef.Location = New System.Drawing.Point(373, 101)
        Me.oef.Name = "oef"
        Me.oef.Size = New System.Drawing.Size(150, 46)
        Me.oef.TabIndex = 5189
        Me.oef.Text = "24 + 58"
        Me.oef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.evaluatiepanel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.evaluatiepanel.Controls.Add(Me.picBlij)
        Me.evaluatiepanel.Controls.Add(Me.picFier)
        Me.evaluatiepanel.Controls.Add(Me.picSip)
        Me.evaluatiepanel.Controls.Add(Me.PictureBox5)
        Me.evaluatiepanel.Controls.Add(Me.lbEv1)
        Me.evaluatiepanel.Controls.Add(Me.lbEv2)
        Me.evaluatiepanel.Controls.Add(Me.lbEv3)
        Me.evaluatiepanel.Location = New System.Drawing.Point(-950, 450)
        Me.evaluatiepanel.Name = "evaluatiepanel"
        Me.evaluatiepanel.Size = New System.Drawing.Size(980, 600)
        Me.evaluatiepanel.TabIndex = 5190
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
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox5.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(532, 596)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 3655
        Me.PictureBox5.TabStop = False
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
        Me.webpanel.Controls.Add(Me.btCyronoStop)
        Me.webpanel.Controls.Add(Me.tbCyrono)
        Me.webpanel.Controls.Add(Me.Cyrono)
        Me.webpanel.Location = New System.Drawing.Point(-930, 500)
        Me.webpanel.Name = "webpanel"
        Me.webpanel.Size = New System.Drawing.Size(1000, 708)
        Me.webpanel.TabIndex = 5191
        Me.webpanel.Visible = False
        Me.btCyronoStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btCyronoStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btCyronoStop.Location = New System.Drawing.Point(409, 1)
        Me.btCyronoStop.Name = "btCyronoStop"
        Me.btCyronoStop.Size = New System.Drawing.Size(75, 23)
        Me.btCyronoStop.TabIndex = 3037
        Me.btCyronoStop.Text = "Sluiten"
        Me.tbCyrono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCyrono.Location = New System.Drawing.Point(1, 1)
        Me.tbCyrono.Name = "tbCyrono"
        Me.tbCyrono.Size = New System.Drawing.Size(408, 22)
        Me.tbCyrono.TabIndex = 3036
        Me.tbCyrono.Text = "http://www.rekensite.example/"
        Me.Cyrono.Location = New System.Drawing.Point(0, 24)
        Me.Cyrono.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Cyrono.Name = "Cyrono"
        Me.Cyrono.Size = New System.Drawing.Size(984, 708)
        Me.Cyrono.TabIndex = 3035
        Me.naampanel.Controls.Add(Me.tijd)
        Me.naampanel.Controls.Add(Me.tempo)
        Me.naampanel.Controls.Add(Me.Label13)
        Me.naampanel.Controls.Add(Me.Panelx)
        Me.naampanel.Controls.Add(Me.Panely)
        Me.naampanel.Controls.Add(Me.voldoende)
        Me.naampanel.Location = New System.Drawing.Point(-890, 550)
        Me.naampanel.Name = "naampanel"
        Me.naampanel.Size = New System.Drawing.Size(1000, 712)
        Me.naampanel.TabIndex = 5192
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
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(38, 676)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 5126
        Me.Label13.Text = "+"
        Me.Label13.Visible = False
        Me.Panelx.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panelx.Controls.Add(Me.btOK)
        Me.Panelx.Controls.Add(Me.btSluit)
        Me.Panelx.Controls.Add(Me.Raad)
        Me.Panelx.Controls.Add(Me.Naam1)
        Me.Panelx.Controls.Add(Me.Naam4)
        Me.Panelx.Controls.Add(Me.Naam0)
        Me.Panelx.Controls.Add(Me.tbNaam)
        Me.Panelx.Controls.Add(Me.Label14)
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
        Me.Naam1.Text = "In   het   vakje   onder   r o e p n a a m knippert   de   cursor.   Typ    daarin " & _
            " je roepnaam."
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
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(183, 532)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(179, 40)
        Me.Label14.TabIndex = 3718
        Me.Label14.Text = "familienaam :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.auteurspanel.Controls.Add(Me.Panel14)
        Me.auteurspanel.Location = New System.Drawing.Point(-860, 600)
        Me.auteurspanel.Name = "auteurspanel"
        Me.auteurspanel.Size = New System.Drawing.Size(1000, 674)
        Me.auteurspanel.TabIndex = 5193
        Me.auteurspanel.Visible = False
        Me.Panel14.BackColor = System.Drawing.Color.Blue
        Me.Panel14.Controls.Add(Me.btSluiten)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Label16)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Controls.Add(Me.Label18)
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
        Me.btSluiten.Visible = False
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(3, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(597, 149)
        Me.Label15.TabIndex = 3693
        Me.Label15.Text = "Deze  wiskundesoftware  werd  door Karel  Vermeer ontworpen  met    V i s u a l    B a s i c   2005    en   geconverteerd  naar  V i s u a l   B a s i c  2010 van Microsoft."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(3, 263)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(597, 141)
        Me.Label16.TabIndex = 3695
        Me.Label16.Text = "Meld   tekorten,   fouten,   suggesties, ...    via karel.vermeer@mail.example"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(3, 152)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(597, 113)
        Me.Label17.TabIndex = 3692
        Me.Label17.Text = "Deze  wiskundesofware  mag  vrij  gebruikt worden."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(3, 404)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(597, 96)
        Me.Label18.TabIndex = 3694
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1000, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.auteurspanel)
        Me.Controls.Add(Me.naampanel)
        Me.Controls.Add(Me.webpanel)
        Me.Controls.Add(Me.evaluatiepanel)
        Me.Controls.Add(Me.oef)
        Me.Controls.Add(Me.titel)
        Me.Controls.Add(Me.vb)
        Me.Controls.Add(Me.Panel01)
        Me.Controls.Add(Me.Panel02)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.punten)
        Me.Controls.Add(Me.uit)
        Me.Controls.Add(Me.aan)
        Me.Controls.Add(Me.btUit)
        Me.Controls.Add(Me.btAan)
        Me.Controls.Add(Me.audio)
        Me.Controls.Add(Me.btOef)
        Me.Controls.Add(Me.Klik)
        Me.Controls.Add(Me.lbKlik)
        Me.Controls.Add(Me.raad0b)
        Me.Controls.Add(Me.auteur1)
        Me.Controls.Add(Me.webstek)
        Me.Controls.Add(Me.btStop)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.raad0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TE_plus_TE_mb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Optellingen zoals  67 + 28  in 3 of 2 stappen :  67 + 20 = 87  87 + 3 = 90  " & _
            "90 + 5 = 95  ---- 67 + 30 = 97  97 - 2 = 95  "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Klik.ResumeLayout(False)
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
        Me.Panel10.ResumeLayout(False)
        CType(Me.fout1d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3d, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3a.ResumeLayout(False)
        Me.Panel02.ResumeLayout(False)
        Me.Panel4a.ResumeLayout(False)
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel01.ResumeLayout(False)
        Me.Panel01a.ResumeLayout(False)
        Me.Panel1b.ResumeLayout(False)
        Me.Panel1a.ResumeLayout(False)
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1b3.ResumeLayout(False)
        Me.Panel1b2.ResumeLayout(False)
        Me.Panel1b1.ResumeLayout(False)
        Me.Panel1a3.ResumeLayout(False)
        Me.Panel1a2.ResumeLayout(False)
        Me.Panel1a1.ResumeLayout(False)
        Me.Panel01b.ResumeLayout(False)
        CType(Me.goed3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel2a6.ResumeLayout(False)
        Me.Panel2a5.ResumeLayout(False)
        Me.Panel2a4.ResumeLayout(False)
        Me.Panel2a3.ResumeLayout(False)
        Me.Panel2a2.ResumeLayout(False)
        Me.Panel2a1.ResumeLayout(False)
        Me.Panel01c.ResumeLayout(False)
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3a3.ResumeLayout(False)
        Me.Panel3a2.ResumeLayout(False)
        Me.Panel3a1.ResumeLayout(False)
        Me.vb.ResumeLayout(False)
        Me.evaluatiepanel.ResumeLayout(False)
        CType(Me.picBlij, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.webpanel.ResumeLayout(False)
        Me.webpanel.PerformLayout()
        Me.naampanel.ResumeLayout(False)
        Me.naampanel.PerformLayout()
        Me.Panelx.ResumeLayout(False)
        Me.Panelx.PerformLayout()
        Me.Panely.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.auteurspanel.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
