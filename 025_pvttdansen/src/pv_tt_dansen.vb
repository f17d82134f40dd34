' Declares the controls and components of a Windows Forms window as Friend WithEvents fields: menu
' items, labels, text boxes, picture boxes, panels, buttons, three Windows Forms timers, a media
' player control, a web browser and a process object. The constructor runs InitializeComponent,
' which builds and lays out these objects. Dispose releases the component container before handing
' off to the base form. Because the fields are WithEvents, handlers bound with Handles clauses
' attach whenever a field is assigned. That makes the fields the shared state through which the
' form's event code reaches its controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class pv_tt_dansen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field below stays Nothing until InitializeComponent returns, so any statement added to
    ''' this constructor that touches a control must come after that call, or it throws a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call (disposing True) releases the container, because when
        ' called from a finalizer the managed objects it holds may already be collected and must
        ' not be touched; the Nothing test covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, and last, so the form's own window
        ' handle and child controls are torn down after the container's components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a Handles clause attach a handler to whatever object is in the field;
    ''' assigning a new object moves the handler to it, and setting the field to Nothing detaches
    ''' it. Friend makes each field reachable from any code in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents raad4b As System.Windows.Forms.Label
    Friend WithEvents raad4a As System.Windows.Forms.Label
    Friend WithEvents raad4 As System.Windows.Forms.Label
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
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so a
    ''' Tick handler may change controls directly, but a long-running handler freezes the window and
    ''' delays further ticks.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The three timers run independently; when more than one is enabled their Tick handlers
    ''' interleave on the same thread but never run at the same moment, so they can share form state
    ''' without locking.
    ''' </summary>
    Friend WithEvents Timer2000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AxWindowsMediaPlayer is the ActiveX wrapper from the AxWMPLib interop assembly; it needs the
    ''' Windows Media Player COM control registered on the machine, otherwise creating the form
    ''' fails.
    ''' </summary>
    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
    ''' <summary>
    ''' A panel owns the controls placed inside it, so hiding, showing or moving the panel hides,
    ''' shows or moves all of them at once.
    ''' </summary>
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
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
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents Timer80 As System.Windows.Forms.Timer
    Friend WithEvents fout0 As System.Windows.Forms.PictureBox
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolStripMenuItem raises Click whether it is chosen with the mouse or the keyboard, so one
    ''' handler covers both.
    ''' </summary>
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Process held as a field can be configured once and started later; a program it starts runs
    ''' as a separate process and is not closed when the form closes or is disposed.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btUitleg As System.Windows.Forms.Button
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents btWissen As System.Windows.Forms.Button
    Friend WithEvents btVerbeter As System.Windows.Forms.Button
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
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
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents uitgang2x As System.Windows.Forms.Label
    Friend WithEvents uitgang1x As System.Windows.Forms.Label
    Friend WithEvents stam2x As System.Windows.Forms.Label
    ''' <summary>
    ''' Reading Text on these boxes returns exactly what was typed, including spaces and letter
    ''' case, because the control does no trimming or normalizing of its own.
    ''' </summary>
    Friend WithEvents pv1a As System.Windows.Forms.TextBox
    Friend WithEvents uitgang2a As System.Windows.Forms.TextBox
    Friend WithEvents stam2a As System.Windows.Forms.TextBox
    Friend WithEvents uitgang1a As System.Windows.Forms.TextBox
    Friend WithEvents stam1a As System.Windows.Forms.TextBox
    Friend WithEvents dus As System.Windows.Forms.Label
    Friend WithEvents uitgang As System.Windows.Forms.Label
    Friend WithEvents stam As System.Windows.Forms.Label
    Friend WithEvents zin As System.Windows.Forms.Label
    Friend WithEvents plus As System.Windows.Forms.Label
    Friend WithEvents infini As System.Windows.Forms.Label
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents vorm3d As System.Windows.Forms.Label
    Friend WithEvents vorm2d As System.Windows.Forms.Label
    Friend WithEvents vorm1d As System.Windows.Forms.Label
    Friend WithEvents vorm3c As System.Windows.Forms.Label
    Friend WithEvents vorm2c As System.Windows.Forms.Label
    Friend WithEvents vorm1c As System.Windows.Forms.Label
    Friend WithEvents vorm2b As System.Windows.Forms.Label
    Friend WithEvents vorm3b As System.Windows.Forms.Label
    Friend WithEvents vorm1b As System.Windows.Forms.Label
    Friend WithEvents vorm3a As System.Windows.Forms.Label
    Friend WithEvents vorm2a As System.Windows.Forms.Label
    Friend WithEvents vorm1a As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents uitleg As System.Windows.Forms.Panel
    Friend WithEvents btgesloten As System.Windows.Forms.Button
    Friend WithEvents uit8 As System.Windows.Forms.Label
    Friend WithEvents uit7 As System.Windows.Forms.Label
    Friend WithEvents uit6 As System.Windows.Forms.Label
    Friend WithEvents uit4 As System.Windows.Forms.Label
    Friend WithEvents uit2 As System.Windows.Forms.Label
    Friend WithEvents uit3 As System.Windows.Forms.Label
    Friend WithEvents uit1 As System.Windows.Forms.Label
    Friend WithEvents uit5 As System.Windows.Forms.Label
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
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
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser hosts the Internet Explorer engine inside the form; navigation is asynchronous,
    ''' so page content is ready only once DocumentCompleted fires, not when Navigate returns.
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
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel3a As System.Windows.Forms.Panel
    Friend WithEvents pv3 As System.Windows.Forms.Label
    Friend WithEvents infinitief As System.Windows.Forms.Label
    Friend WithEvents pv2 As System.Windows.Forms.Label
    Friend WithEvents pv1 As System.Windows.Forms.Label
    Friend WithEvents tb10 As System.Windows.Forms.TextBox
    Friend WithEvents tb9 As System.Windows.Forms.TextBox
    Friend WithEvents tb8 As System.Windows.Forms.TextBox
    Friend WithEvents tb7 As System.Windows.Forms.TextBox
    Friend WithEvents tb6 As System.Windows.Forms.TextBox
    Friend WithEvents tb5 As System.Windows.Forms.TextBox
    Friend WithEvents tb4 As System.Windows.Forms.TextBox
    Friend WithEvents tb3 As System.Windows.Forms.TextBox
    Friend WithEvents tb2 As System.Windows.Forms.TextBox
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents lb10b As System.Windows.Forms.Label
    Friend WithEvents lb9b As System.Windows.Forms.Label
    Friend WithEvents lb8b As System.Windows.Forms.Label
    Friend WithEvents lb7b As System.Windows.Forms.Label
    Friend WithEvents lb6b As System.Windows.Forms.Label
    Friend WithEvents lb5b As System.Windows.Forms.Label
    Friend WithEvents lb4b As System.Windows.Forms.Label
    Friend WithEvents lb3b As System.Windows.Forms.Label
    Friend WithEvents lb1b As System.Windows.Forms.Label
    Friend WithEvents lb00 As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels from here on follow the same WithEvents rule: a field's name is what every
    ''' Handles clause and every reference elsewhere in the assembly use to reach it, so renaming
    ''' one means updating all of them.
    ''' </summary>
    Friend WithEvents lb2b As System.Windows.Forms.Label

End Class
