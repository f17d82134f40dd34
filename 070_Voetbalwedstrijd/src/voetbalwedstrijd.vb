' Declares the fields for the controls and components of a Windows Forms window, along with the
' code that creates and tears them down. The constructor runs InitializeComponent. Every field
' below stays Nothing until it is assigned, so that call must finish before any other member
' touches a control. The control fields are Friend WithEvents, so handlers in other parts of this
' partial class can bind to them with Handles clauses. Dispose first releases the shared
' components container, then passes control to the Form base class, which tears down the window
' and its child controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class voetbalwedstrijd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to come first. A handler or override that reads a control field
    ''' before it is set would throw a NullReferenceException, so any setup added to this
    ''' constructor belongs after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call. On the finalizer path it is False,
        ' and managed objects such as the container must be left alone because they may already be
        ' finalized. AndAlso short-circuits, so components is not read at all in that case, and
        ' the IsNot Nothing test covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container passes disposal on to the components it holds, as
            ' System.ComponentModel.Container does, so those components need no separate cleanup
            ' here.
            components.Dispose()
        End If
        ' This call sits outside the If, so the base class runs on both the explicit and the
        ' finalizer path. It frees the window handle and, when disposing is True, the child
        ' controls in the Controls collection.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field keeps its event wiring when it changes. Assigning a new instance detaches
    ''' the Handles-bound handlers from the old object and attaches them to the new one, and setting
    ''' the field to Nothing unhooks them.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Panels are containers: controls placed in a panel move and hide with it, and they are
    ''' disposed when the panel is disposed.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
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
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Its
    ''' handlers may therefore update controls directly without Invoke, but a slow handler freezes
    ''' the window and delays the other timers' ticks.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer2000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents deel1 As System.Windows.Forms.Label
    Friend WithEvents deel2 As System.Windows.Forms.Label
    Friend WithEvents Panel2c As System.Windows.Forms.Panel
    Friend WithEvents Panel2a As System.Windows.Forms.Panel
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lb2b As System.Windows.Forms.Label
    Friend WithEvents lb3b As System.Windows.Forms.Label
    Friend WithEvents lb4b As System.Windows.Forms.Label
    Friend WithEvents lb5b As System.Windows.Forms.Label
    Friend WithEvents lb6b As System.Windows.Forms.Label
    Friend WithEvents lb7b As System.Windows.Forms.Label
    Friend WithEvents lb8b As System.Windows.Forms.Label
    Friend WithEvents lb9b As System.Windows.Forms.Label
    Friend WithEvents lb10b As System.Windows.Forms.Label
    Friend WithEvents lb1b As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb11a As System.Windows.Forms.Label
    Friend WithEvents lb12a As System.Windows.Forms.Label
    Friend WithEvents pica As System.Windows.Forms.PictureBox
    Friend WithEvents voor14 As System.Windows.Forms.Label
    Friend WithEvents na15 As System.Windows.Forms.Label
    Friend WithEvents voor15 As System.Windows.Forms.Label
    Friend WithEvents na16 As System.Windows.Forms.Label
    Friend WithEvents voor16 As System.Windows.Forms.Label
    Friend WithEvents na12 As System.Windows.Forms.Label
    Friend WithEvents voor12 As System.Windows.Forms.Label
    Friend WithEvents na13 As System.Windows.Forms.Label
    Friend WithEvents voor13 As System.Windows.Forms.Label
    Friend WithEvents na14 As System.Windows.Forms.Label
    Friend WithEvents voor1 As System.Windows.Forms.Label
    Friend WithEvents na1 As System.Windows.Forms.Label
    Friend WithEvents voor2 As System.Windows.Forms.Label
    Friend WithEvents na2 As System.Windows.Forms.Label
    Friend WithEvents voor3 As System.Windows.Forms.Label
    Friend WithEvents na3 As System.Windows.Forms.Label
    Friend WithEvents voor4 As System.Windows.Forms.Label
    Friend WithEvents na4 As System.Windows.Forms.Label
    Friend WithEvents voor5 As System.Windows.Forms.Label
    Friend WithEvents na5 As System.Windows.Forms.Label
    Friend WithEvents voor6 As System.Windows.Forms.Label
    Friend WithEvents na6 As System.Windows.Forms.Label
    Friend WithEvents na7 As System.Windows.Forms.Label
    Friend WithEvents voor7 As System.Windows.Forms.Label
    Friend WithEvents na8 As System.Windows.Forms.Label
    Friend WithEvents voor8 As System.Windows.Forms.Label
    Friend WithEvents voor9 As System.Windows.Forms.Label
    Friend WithEvents na9 As System.Windows.Forms.Label
    Friend WithEvents voor10 As System.Windows.Forms.Label
    Friend WithEvents na10 As System.Windows.Forms.Label
    Friend WithEvents na11 As System.Windows.Forms.Label
    Friend WithEvents voor11 As System.Windows.Forms.Label
    Friend WithEvents pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents zon1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' AxWindowsMediaPlayer is the interop wrapper around the Windows Media Player ActiveX control.
    ''' The form must therefore be created on a single-threaded apartment thread, with the player
    ''' control registered on the machine; otherwise initializing the control fails.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents lbInfo As System.Windows.Forms.Label
    Friend WithEvents Panel2b As System.Windows.Forms.Panel
    Friend WithEvents mnAudio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1a As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a second, separate player instance, so its media and playback state can be handled
    ''' independently of audio.
    ''' </summary>
    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This Process is used as a component. Starting it launches a separate program whose lifetime
    ''' is not tied to this form, and disposing the Process object only frees its handle without
    ''' ending that program.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser hosts the Internet Explorer engine as an ActiveX control. Navigate returns before
    ''' the page has loaded, so work on the loaded document belongs in the DocumentCompleted handler
    ''' rather than directly after the Navigate call.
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
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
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
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents auteur2 As System.Windows.Forms.Label
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Timer4000 has its own Enabled and Interval settings and runs independently of Timer100 and
    ''' Timer2000. Because all three tick through the same message loop, their handlers never run at
    ''' the same time.
    ''' </summary>
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer

End Class
