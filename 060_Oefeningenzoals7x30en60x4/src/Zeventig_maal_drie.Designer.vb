<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zeventig_maal_drie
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
    Friend WithEvents btStop As Button
    Friend WithEvents goedx As PictureBox
    Friend WithEvents foutx As PictureBox
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As ToolStripMenuItem
    Friend WithEvents mnWebstek As ToolStripMenuItem
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As Label
    Friend WithEvents webstek As Label
    Friend WithEvents Klik As Panel
    Friend WithEvents KlikX As Label
    Friend WithEvents Klik0 As Label
    Friend WithEvents Klik9 As Label
    Friend WithEvents Klik8 As Label
    Friend WithEvents Klik7 As Label
    Friend WithEvents Klik6 As Label
    Friend WithEvents Klik5 As Label
    Friend WithEvents Klik4 As Label
    Friend WithEvents Klik3 As Label
    Friend WithEvents Klik2 As Label
    Friend WithEvents Klik1 As Label
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As Label
    Friend WithEvents aan As PictureBox
    Friend WithEvents btUit As Button
    Friend WithEvents btAan As Button
    Friend WithEvents Rapport As ToolStripMenuItem
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents e0 As Label
    Friend WithEvents t0 As Label
    Friend WithEvents h0 As Label
    Friend WithEvents d0 As Label
    Friend WithEvents fout1b As PictureBox
    Friend WithEvents goed3b As PictureBox
    Friend WithEvents goed2b As PictureBox
    Friend WithEvents goed1b As PictureBox
    Friend WithEvents lb10a2 As Label
    Friend WithEvents lb10a1 As Label
    Friend WithEvents lb9a2 As Label
    Friend WithEvents lb9a1 As Label
    Friend WithEvents lb8a2 As Label
    Friend WithEvents lb8a1 As Label
    Friend WithEvents lb7a2 As Label
    Friend WithEvents lb7a1 As Label
    Friend WithEvents lb6a2 As Label
    Friend WithEvents lb6a1 As Label
    Friend WithEvents lb5a2 As Label
    Friend WithEvents lb5a1 As Label
    Friend WithEvents lb4a2 As Label
    Friend WithEvents lb4a1 As Label
    Friend WithEvents lb3a2 As Label
    Friend WithEvents lb3a1 As Label
    Friend WithEvents lb2a2 As Label
    Friend WithEvents lb2a1 As Label
    Friend WithEvents lb1a2 As Label
    Friend WithEvents lb1a1 As Label
    Friend WithEvents lb4a As Label
    Friend WithEvents lb3a As Label
    Friend WithEvents lb6a As Label
    Friend WithEvents lb5a As Label
    Friend WithEvents lb10a As Label
    Friend WithEvents lb9a As Label
    Friend WithEvents lb8a As Label
    Friend WithEvents lb7a As Label
    Friend WithEvents lb2a As Label
    Friend WithEvents lb1a As Label
    Friend WithEvents lbKlik As Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents punten As Panel
    Friend WithEvents lbTel11 As Label
    Friend WithEvents lbTel10 As Label
    Friend WithEvents lbTel8 As Label
    Friend WithEvents lbTel9 As Label
    Friend WithEvents lbTel5 As Label
    Friend WithEvents lbTel6 As Label
    Friend WithEvents lbTel7 As Label
    Friend WithEvents lbTel4 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents lbOp As Label
    Friend WithEvents lbTel1 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents lbTel2 As Label
    Friend WithEvents lbTel3 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents lbTot As Label
    Friend WithEvents lbGoed As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents lbFout As Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents hulp As System.Windows.Forms.Panel
    Friend WithEvents vb4 As System.Windows.Forms.Label
    Friend WithEvents vb3 As System.Windows.Forms.Label
    Friend WithEvents vb2 As System.Windows.Forms.Label
    Friend WithEvents vb1 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents oef0 As System.Windows.Forms.Label
    Friend WithEvents gelijk3 As System.Windows.Forms.Label
    Friend WithEvents gelijk1 As System.Windows.Forms.Label
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents prod1e As System.Windows.Forms.Label
    Friend WithEvents prod1t As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents prod2e As System.Windows.Forms.Label
    Friend WithEvents prod2t As System.Windows.Forms.Label
    Friend WithEvents prod2h As System.Windows.Forms.Label
    Friend WithEvents prod2d As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents fac1 As System.Windows.Forms.Label
    Friend WithEvents fac2 As System.Windows.Forms.Label
    Friend WithEvents maal1 As System.Windows.Forms.Label
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents lbStap3 As System.Windows.Forms.Label
    Friend WithEvents lbStap1 As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label

End Class
