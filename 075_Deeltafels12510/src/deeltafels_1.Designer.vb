<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class deeltafels_1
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
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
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
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2400 As System.Windows.Forms.Timer
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tb0 As System.Windows.Forms.TextBox
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel11 As System.Windows.Forms.Label
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel9 As System.Windows.Forms.Label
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lb20b As System.Windows.Forms.Label
    Friend WithEvents lb17b As System.Windows.Forms.Label
    Friend WithEvents lb18b As System.Windows.Forms.Label
    Friend WithEvents lb19b As System.Windows.Forms.Label
    Friend WithEvents info2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents vb As System.Windows.Forms.Label
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents lb16b As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents lb7b As System.Windows.Forms.Label
    Friend WithEvents lb14b As System.Windows.Forms.Label
End Class
