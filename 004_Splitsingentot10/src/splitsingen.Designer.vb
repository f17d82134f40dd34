<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class splitsingen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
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
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents klik05 As System.Windows.Forms.Label
    Friend WithEvents Klik5r As System.Windows.Forms.Label
    Friend WithEvents klik010 As System.Windows.Forms.Label
    Friend WithEvents klik09 As System.Windows.Forms.Label
    Friend WithEvents Klik10r As System.Windows.Forms.Label
    Friend WithEvents klik08 As System.Windows.Forms.Label
    Friend WithEvents Klik9r As System.Windows.Forms.Label
    Friend WithEvents klik07 As System.Windows.Forms.Label
    Friend WithEvents Klik8r As System.Windows.Forms.Label
    Friend WithEvents klik06 As System.Windows.Forms.Label
    Friend WithEvents Klik7r As System.Windows.Forms.Label
    Friend WithEvents Klik6r As System.Windows.Forms.Label
    Friend WithEvents Klik4r As System.Windows.Forms.Label
    Friend WithEvents Klik3r As System.Windows.Forms.Label
    Friend WithEvents Klik2r As System.Windows.Forms.Label
    Friend WithEvents Klik1r As System.Windows.Forms.Label
    Friend WithEvents Klik0r As System.Windows.Forms.Label
    Friend WithEvents lbKlikR As System.Windows.Forms.Label
    Friend WithEvents lbKlikL As System.Windows.Forms.Label
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents Klik10l As System.Windows.Forms.Label
    Friend WithEvents Klik9l As System.Windows.Forms.Label
    Friend WithEvents Klik8l As System.Windows.Forms.Label
    Friend WithEvents Klik7l As System.Windows.Forms.Label
    Friend WithEvents Klik6l As System.Windows.Forms.Label
    Friend WithEvents Klik5l As System.Windows.Forms.Label
    Friend WithEvents Klik4l As System.Windows.Forms.Label
    Friend WithEvents Klik3l As System.Windows.Forms.Label
    Friend WithEvents Klik2l As System.Windows.Forms.Label
    Friend WithEvents Klik1l As System.Windows.Forms.Label
    Friend WithEvents Klik0l As System.Windows.Forms.Label
    Friend WithEvents lbTitel1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Paars10 As System.Windows.Forms.Label
    Friend WithEvents Paars9 As System.Windows.Forms.Label
    Friend WithEvents Paars8 As System.Windows.Forms.Label
    Friend WithEvents Paars7 As System.Windows.Forms.Label
    Friend WithEvents Paars6 As System.Windows.Forms.Label
    Friend WithEvents Paars5 As System.Windows.Forms.Label
    Friend WithEvents Paars4 As System.Windows.Forms.Label
    Friend WithEvents Paars3 As System.Windows.Forms.Label
    Friend WithEvents Paars2 As System.Windows.Forms.Label
    Friend WithEvents Paars1 As System.Windows.Forms.Label
    Friend WithEvents Blauw10 As System.Windows.Forms.Label
    Friend WithEvents Blauw9 As System.Windows.Forms.Label
    Friend WithEvents Blauw8 As System.Windows.Forms.Label
    Friend WithEvents Blauw7 As System.Windows.Forms.Label
    Friend WithEvents Blauw6 As System.Windows.Forms.Label
    Friend WithEvents Blauw5 As System.Windows.Forms.Label
    Friend WithEvents Blauw3 As System.Windows.Forms.Label
    Friend WithEvents Blauw2 As System.Windows.Forms.Label
    Friend WithEvents Blauw4 As System.Windows.Forms.Label
    Friend WithEvents As1 As System.Windows.Forms.Label
    Friend WithEvents As10 As System.Windows.Forms.Label
    Friend WithEvents As9 As System.Windows.Forms.Label
    Friend WithEvents As8 As System.Windows.Forms.Label
    Friend WithEvents As7 As System.Windows.Forms.Label
    Friend WithEvents As6 As System.Windows.Forms.Label
    Friend WithEvents As5 As System.Windows.Forms.Label
    Friend WithEvents Blauw1 As System.Windows.Forms.Label
    Friend WithEvents As4 As System.Windows.Forms.Label
    Friend WithEvents As3 As System.Windows.Forms.Label
    Friend WithEvents As2 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents stok3 As System.Windows.Forms.Label
    Friend WithEvents stok2 As System.Windows.Forms.Label
    Friend WithEvents stok4 As System.Windows.Forms.Label
    Friend WithEvents stok1 As System.Windows.Forms.Label
    Friend WithEvents fout2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents getal2 As System.Windows.Forms.Label
    Friend WithEvents getal1 As System.Windows.Forms.Label
    Friend WithEvents getal0 As System.Windows.Forms.Label
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents KlikB As System.Windows.Forms.Label
    Friend WithEvents KlikA As System.Windows.Forms.Label
    Friend WithEvents klik10 As System.Windows.Forms.Label
    Friend WithEvents klik9 As System.Windows.Forms.Label
    Friend WithEvents klik8 As System.Windows.Forms.Label
    Friend WithEvents klik7 As System.Windows.Forms.Label
    Friend WithEvents klik6 As System.Windows.Forms.Label
    Friend WithEvents klik5 As System.Windows.Forms.Label
    Friend WithEvents klik4 As System.Windows.Forms.Label
    Friend WithEvents klik3 As System.Windows.Forms.Label
    Friend WithEvents klik2 As System.Windows.Forms.Label
    Friend WithEvents klik1 As System.Windows.Forms.Label
    Friend WithEvents klik0 As System.Windows.Forms.Label

End Class
