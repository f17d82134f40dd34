' Declares, as fields of a Windows Forms window, the controls and components the form uses: menu
' items, labels, picture boxes, panels, buttons, text boxes, timers, two Windows Media Player
' hosts and a Process. Every field is Friend and WithEvents, so any method in the class can attach
' a handler with a Handles clause and other code in the assembly can reach the controls directly.
' Assigning a new instance to one of these fields moves such handlers from the old object to the
' new one.
Imports System.Threading
Imports System.Data.SqlServerCe
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The menu items are plain ToolStripMenuItem fields; their Click events can be bound with
    ''' Handles because they are declared WithEvents.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' raad0 to raad3 share a numeric suffix, so code that picks one of them by number must keep
    ''' the suffixes matched to the controls.
    ''' </summary>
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
    ''' <summary>
    ''' These are System.Windows.Forms.Timer components, so Tick fires on the UI thread and its
    ''' handlers can change controls without Invoke; a Tick is not delivered while that thread is
    ''' busy.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer2000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents klikX As System.Windows.Forms.Label
    ''' <summary>
    ''' The puz labels come in base and "a" variants per number, plus puz1x and puz1y; code
    ''' addressing them by name depends on these exact suffixes.
    ''' </summary>
    Friend WithEvents puz1y As System.Windows.Forms.Label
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
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents btVerbeter As System.Windows.Forms.Button
    Friend WithEvents mnAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1a As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AxWindowsMediaPlayer is an ActiveX wrapper, so the form must run on an STA thread and the
    ''' Windows Media Player COM component must be registered on the machine.
    ''' </summary>
    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    ''' <summary>
    ''' A WithEvents Process raises Exited only after EnableRaisingEvents is set to True.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btUitleg As System.Windows.Forms.Button
    Friend WithEvents Timer80 As System.Windows.Forms.Timer
    Friend WithEvents btWissen As System.Windows.Forms.Button
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents tbx As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents btOef As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents woordx As System.Windows.Forms.Label
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    ''' <summary>
    ''' audio and audio1 are separate player instances, so each keeps its own media and playback
    ''' state.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents zeg As System.Windows.Forms.Label
    ''' <summary>
    ''' Each woordN text box is declared alongside an nrN label with the same number; code that
    ''' walks the entries by number relies on those names staying paired.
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
End Class
