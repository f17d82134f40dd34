<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plus_min_10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1600 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents raad4 As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents lb11a As System.Windows.Forms.Label
    Friend WithEvents lb12a As System.Windows.Forms.Label
    Friend WithEvents lb13a As System.Windows.Forms.Label
    Friend WithEvents lb14a As System.Windows.Forms.Label
    Friend WithEvents lb15a As System.Windows.Forms.Label
    Friend WithEvents lb2x As System.Windows.Forms.Label
    Friend WithEvents lb3x As System.Windows.Forms.Label
    Friend WithEvents lb4x As System.Windows.Forms.Label
    Friend WithEvents lb5x As System.Windows.Forms.Label
    Friend WithEvents lb1x As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents klikX As System.Windows.Forms.Label
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents webpanel As System.Windows.Forms.Panel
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
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents klikY As System.Windows.Forms.Label
    Friend WithEvents hulp1 As System.Windows.Forms.Label
    Friend WithEvents spl25 As System.Windows.Forms.PictureBox
    Friend WithEvents spl52 As System.Windows.Forms.PictureBox
    Friend WithEvents spl35 As System.Windows.Forms.PictureBox
    Friend WithEvents spl53 As System.Windows.Forms.PictureBox
    Friend WithEvents spl27 As System.Windows.Forms.PictureBox
    Friend WithEvents spl72 As System.Windows.Forms.PictureBox
    Friend WithEvents wminx As System.Windows.Forms.PictureBox
    Friend WithEvents wmin As System.Windows.Forms.PictureBox
    Friend WithEvents wplus As System.Windows.Forms.PictureBox
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb50 As System.Windows.Forms.Label
    Friend WithEvents lb49 As System.Windows.Forms.Label
    Friend WithEvents lb48 As System.Windows.Forms.Label
    Friend WithEvents lb47 As System.Windows.Forms.Label
    Friend WithEvents lb46 As System.Windows.Forms.Label
    Friend WithEvents lb45 As System.Windows.Forms.Label
    Friend WithEvents lb44 As System.Windows.Forms.Label
    Friend WithEvents lb43 As System.Windows.Forms.Label
    Friend WithEvents lb42 As System.Windows.Forms.Label
    Friend WithEvents lb41 As System.Windows.Forms.Label
    Friend WithEvents lb8x As System.Windows.Forms.Label
    Friend WithEvents lb7x As System.Windows.Forms.Label
    Friend WithEvents lb6x As System.Windows.Forms.Label
    Friend WithEvents lb40 As System.Windows.Forms.Label
    Friend WithEvents lb30 As System.Windows.Forms.Label
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents lb39 As System.Windows.Forms.Label
    Friend WithEvents lb29 As System.Windows.Forms.Label
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb38 As System.Windows.Forms.Label
    Friend WithEvents lb28 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb37 As System.Windows.Forms.Label
    Friend WithEvents lb27 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb36 As System.Windows.Forms.Label
    Friend WithEvents lb26 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb35 As System.Windows.Forms.Label
    Friend WithEvents lb25 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb34 As System.Windows.Forms.Label
    Friend WithEvents lb24 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb33 As System.Windows.Forms.Label
    Friend WithEvents lb23 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb32 As System.Windows.Forms.Label
    Friend WithEvents lb22 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb31 As System.Windows.Forms.Label
    Friend WithEvents lb21 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents titel1b As System.Windows.Forms.Label
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    Friend WithEvents btOef1b As System.Windows.Forms.Button
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents hulp1b As System.Windows.Forms.Label
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    Friend WithEvents titel1a As System.Windows.Forms.Label
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents btOef1a As System.Windows.Forms.Button
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents hulp1a As System.Windows.Forms.Label
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
End Class
