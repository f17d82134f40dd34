' Declares the controls and components of the dictee_dwergmuts form as WithEvents fields: Labels,
' PictureBoxes, Buttons, TextBoxes, Panels, ToolStripMenuItems, two Windows Media Player ActiveX
' controls, a Process, a Timer and a WebBrowser. Because the class is Partial, the compiler merges
' these fields with the other parts of dictee_dwergmuts into one type, so a handler in any part
' can name them in a Handles clause. Each field holds Nothing until a control is assigned to it,
' and using it before then raises a NullReferenceException. The Imports statements apply only to
' this source file, not to the other parts of the class.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.Strings
Imports System.Math
Imports System.Threading
Imports System.IO.Ports


Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend exposes these controls to any code in the same assembly. WithEvents lets methods
    ''' handle their events with a Handles clause. Assigning another control to one of these fields
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents puz10a As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these fields sets neither the tab order nor the stacking order on the form;
    ''' those follow each control's TabIndex and the order in which controls are added to a Controls
    ''' collection.
    ''' </summary>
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
    ''' <summary>
    ''' A ToolStripMenuItem is not a Control, so these items belong to a ToolStrip's Items
    ''' collection rather than the form's Controls collection, and a search of the form's Controls
    ''' by name will not find them.
    ''' </summary>
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn9 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Panel is a container: controls placed in it belong to its own Controls collection, and
    ''' setting its Visible or Enabled to False applies to all of them at once.
    ''' </summary>
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    ''' <summary>
    ''' audio and audio1 are two separate player instances, so each keeps its own playback state and
    ''' raises its own events.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it, so assigning a different image changes
    ''' the picture without replacing the control.
    ''' </summary>
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents mnAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Button raises Click on a mouse click, on Space or Enter while it has focus, and when
    ''' PerformClick is called, so one handler covers all three.
    ''' </summary>
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This Process component raises Exited only when its EnableRaisingEvents property is True.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents btUitleg As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can change these controls
    ''' without Invoke.
    ''' </summary>
    Friend WithEvents Timer80 As System.Windows.Forms.Timer
    Friend WithEvents btStop As System.Windows.Forms.Button
    ''' <summary>
    ''' TextChanged fires on every change to Text, including assignments made in code, so a handler
    ''' on it also runs when the program clears or fills this box.
    ''' </summary>
    Friend WithEvents tbx As System.Windows.Forms.TextBox
    Friend WithEvents btWissen As System.Windows.Forms.Button
    Friend WithEvents btVerbeter As System.Windows.Forms.Button
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents btOef As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    ''' <summary>
    ''' The lbTel labels are separate fields with no array joining them, so code that goes through
    ''' them by number has to name each one or look it up by its name.
    ''' </summary>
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
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser loads pages asynchronously, so its Document is only ready once DocumentCompleted
    ''' has fired.
    ''' </summary>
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
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox caps its Text at MaxLength characters, 32767 by default, and keeps any leading or
    ''' trailing spaces the user types.
    ''' </summary>
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
End Class
