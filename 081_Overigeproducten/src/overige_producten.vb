' Declares the controls of a Windows Forms window as Friend WithEvents fields: a menu strip and
' its items, labels, panels, picture boxes, buttons, two timers, a Windows Media Player ActiveX
' control and a Process component. Because every field is WithEvents, any method whose Handles
' clause names one of them receives that control's events, and assigning a new object to the field
' moves the subscription to it. None of the controls is created, sized or placed here, so each
' field is Nothing until something assigns it.
Partial Public Class overige_producten
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' Both Windows Forms timers raise Tick on the UI thread, so a Tick handler can change labels
    ''' and picture boxes directly, but a slow handler also blocks the window while it runs.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents klik10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents klik12 As System.Windows.Forms.Label
    Friend WithEvents klik11 As System.Windows.Forms.Label
    Friend WithEvents fac1d As System.Windows.Forms.Label
    Friend WithEvents fac2d As System.Windows.Forms.Label
    Friend WithEvents maal1c As System.Windows.Forms.Label
    Friend WithEvents fac3d As System.Windows.Forms.Label
    Friend WithEvents fac4d As System.Windows.Forms.Label
    Friend WithEvents maal2c As System.Windows.Forms.Label
    Friend WithEvents fac5d As System.Windows.Forms.Label
    Friend WithEvents fac6d As System.Windows.Forms.Label
    Friend WithEvents maal3c As System.Windows.Forms.Label
    Friend WithEvents fac7d As System.Windows.Forms.Label
    Friend WithEvents fac8d As System.Windows.Forms.Label
    Friend WithEvents maal4c As System.Windows.Forms.Label
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents prod1d2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents prod1d1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a COM ActiveX wrapper rather than a managed control, so Windows Media Player must be
    ''' registered on the machine for the wrapper to be created.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' As a WithEvents Process component, its Exited event reaches a handler only when
    ''' EnableRaisingEvents is set to True before or after Start; otherwise the handler never runs.
    ''' </summary>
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
End Class
