' Declares, as Friend WithEvents fields, the menu bar, panels, labels, picture boxes, text boxes,
' timers, button and media player control of a Windows Forms form, with no logic and no
' assignments. Because each field is WithEvents, a method of this class that names a field in a
' Handles clause is attached to that control's events whenever the field is assigned, and
' assigning another control to the field moves the handler to it. Friend access lets any code in
' the same assembly read or change these controls directly.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each ToolStripMenuItem raises Click when chosen, so the mn fields are the entry points for
    ''' menu-driven actions once handlers are bound to them.
    ''' </summary>
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers may change these
    ''' controls without Invoke. A timer that is not Enabled raises no Tick.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer2000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents auteur2 As System.Windows.Forms.Label
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents puz1y As System.Windows.Forms.Label
    Friend WithEvents puz9a As System.Windows.Forms.Label
    Friend WithEvents puz8a As System.Windows.Forms.Label
    Friend WithEvents puz7a As System.Windows.Forms.Label
    Friend WithEvents puz9 As System.Windows.Forms.Label
    Friend WithEvents puz8 As System.Windows.Forms.Label
    Friend WithEvents puz7 As System.Windows.Forms.Label
    Friend WithEvents puz6a As System.Windows.Forms.Label
    Friend WithEvents puz6 As System.Windows.Forms.Label
    Friend WithEvents puz5 As System.Windows.Forms.Label
    Friend WithEvents puz5a As System.Windows.Forms.Label
    Friend WithEvents puz1x As System.Windows.Forms.Label
    Friend WithEvents puz3a As System.Windows.Forms.Label
    Friend WithEvents puz4a As System.Windows.Forms.Label
    Friend WithEvents puz2 As System.Windows.Forms.Label
    Friend WithEvents puz3 As System.Windows.Forms.Label
    Friend WithEvents puz4 As System.Windows.Forms.Label
    Friend WithEvents puz1a As System.Windows.Forms.Label
    Friend WithEvents puz2a As System.Windows.Forms.Label
    Friend WithEvents puz1 As System.Windows.Forms.Label
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The woord1 to woord10 fields are TextBox controls and accept typed input. The nr1 to nr10
    ''' fields beside them are Labels and only show text.
    ''' </summary>
    Friend WithEvents woord10 As System.Windows.Forms.TextBox
    Friend WithEvents nr10 As System.Windows.Forms.Label
    Friend WithEvents woord9 As System.Windows.Forms.TextBox
    Friend WithEvents nr9 As System.Windows.Forms.Label
    Friend WithEvents woord8 As System.Windows.Forms.TextBox
    Friend WithEvents nr8 As System.Windows.Forms.Label
    Friend WithEvents woord7 As System.Windows.Forms.TextBox
    Friend WithEvents nr7 As System.Windows.Forms.Label
    Friend WithEvents woord6 As System.Windows.Forms.TextBox
    Friend WithEvents nr6 As System.Windows.Forms.Label
    Friend WithEvents woord5 As System.Windows.Forms.TextBox
    Friend WithEvents nr5 As System.Windows.Forms.Label
    Friend WithEvents woord4 As System.Windows.Forms.TextBox
    Friend WithEvents nr4 As System.Windows.Forms.Label
    Friend WithEvents woord3 As System.Windows.Forms.TextBox
    Friend WithEvents nr3 As System.Windows.Forms.Label
    Friend WithEvents woord2 As System.Windows.Forms.TextBox
    Friend WithEvents nr2 As System.Windows.Forms.Label
    Friend WithEvents woord1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This woord field is a Label, not one of the numbered woord text boxes, so it cannot take
    ''' typed input.
    ''' </summary>
    Friend WithEvents woord As System.Windows.Forms.Label
    Friend WithEvents nr1 As System.Windows.Forms.Label
    Friend WithEvents klikX As System.Windows.Forms.Label
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The mn4 to mn9 items are declared apart from mn0 to mn3 but share their type and their
    ''' WithEvents binding.
    ''' </summary>
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents puz10a As System.Windows.Forms.Label
    Friend WithEvents puz10 As System.Windows.Forms.Label
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' AxWindowsMediaPlayer is the interop wrapper for the Windows Media Player ActiveX control. It
    ''' needs that COM control registered on the machine and a form on an STA thread, or creating it
    ''' fails.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents woordx As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click from both the mouse and the keyboard, so a handler bound here covers
    ''' both ways of pressing it.
    ''' </summary>
    Friend WithEvents btWoord As System.Windows.Forms.Button
    Friend WithEvents mnAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1a As System.Windows.Forms.ToolStripMenuItem
End Class
