' Declares, for a Windows Forms form, the controls it shows, three Forms timers, a Process object,
' a WebBrowser and two Windows Media Player ActiveX hosts. Every field except the IContainer is
' Friend WithEvents, so a method can bind to its events with a Handles clause, and any code in the
' same assembly can read or reassign it. The fields are the form's whole shared state. Event
' handlers reach a control only through these variables, so renaming one means renaming every
' reference to it. Declaration order has no effect on layout, tab order or behaviour.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class breuk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without WithEvents because IContainer has no events to handle; the interface only
    ''' adds, removes and lists components and disposes of them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning one of these WithEvents fields at run time moves its Handles-bound handlers to
    ''' the new object. The old object keeps existing but its events no longer reach those handlers.
    ''' Setting a field to Nothing unhooks its handlers the same way.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A Button raises Click both for the mouse and for Space or Enter while it has focus, so a
    ''' handler on it also runs from the keyboard.
    ''' </summary>
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each ToolStripMenuItem raises its own Click. One handler can list several of them after
    ''' Handles and tell them apart by comparing sender with these fields.
    ''' </summary>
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
    ''' Forms timers raise Tick on the UI thread through the message loop, so handlers may touch the
    ''' controls directly. A slow handler holds up repainting and input until it returns. Setting
    ''' Interval below 1 throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    ''' <summary>
    ''' This timer runs independently of the other two. Starting or stopping one has no effect on
    ''' the others, so code that needs them in a fixed order must enable and disable each
    ''' explicitly.
    ''' </summary>
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a container, so hiding it or moving it also hides or moves every control placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents Klikmaal As System.Windows.Forms.Label
    Friend WithEvents Klikdeel As System.Windows.Forms.Label
    Friend WithEvents Klikplus As System.Windows.Forms.Label
    Friend WithEvents Klikmin As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered Label fields are separate variables, not an array. A loop over them must name
    ''' each one or find them through a Controls collection by their Name strings.
    ''' </summary>
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents KlikX As System.Windows.Forms.Label
    ''' <summary>
    ''' AxWindowsMediaPlayer is an AxHost wrapper. The underlying ActiveX control must be registered
    ''' on the machine, and the form must run on an STA thread, or creating the control fails.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Exited event of a Process is raised only when EnableRaisingEvents is True. Without a
    ''' SynchronizingObject it arrives on a thread-pool thread, so a handler that touches controls
    ''' must marshal back with Invoke.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls placed on this Panel inherit its Visible state. Showing the panel shows them only
    ''' if their own Visible is also True.
    ''' </summary>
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
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The lb1a1 to lb10a3 labels follow a row-and-column naming pattern. Looking them up with
    ''' Controls.Find and a built name returns an empty array for a misspelled name instead of
    ''' failing at compile time, so check the result's length before indexing it.
    ''' </summary>
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a3 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a3 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a3 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a3 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a3 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a3 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a3 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a3 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a3 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a3 As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    Friend WithEvents streep1 As System.Windows.Forms.Label
    Friend WithEvents breuk1 As System.Windows.Forms.Label
    Friend WithEvents Panel4a As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents e0 As System.Windows.Forms.Label
    Friend WithEvents t0 As System.Windows.Forms.Label
    Friend WithEvents fout1d As System.Windows.Forms.PictureBox
    Friend WithEvents goed3d As System.Windows.Forms.PictureBox
    Friend WithEvents goed2d As System.Windows.Forms.PictureBox
    Friend WithEvents goed1d As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These ten labels share the numbering of the grid above but are independent fields. Changing
    ''' one group does not change the other.
    ''' </summary>
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents streep3 As System.Windows.Forms.Label
    Friend WithEvents van As System.Windows.Forms.Label
    Friend WithEvents noemer2a1 As System.Windows.Forms.Label
    Friend WithEvents teller2a1 As System.Windows.Forms.Label
    Friend WithEvents deeltal2a3 As System.Windows.Forms.Label
    Friend WithEvents deeltal2a2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents prod2a1 As System.Windows.Forms.Label
    Friend WithEvents hulp2 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents fac2a1 As System.Windows.Forms.Label
    Friend WithEvents fac2a2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents quot2a1 As System.Windows.Forms.Label
    Friend WithEvents keer As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents in1 As System.Windows.Forms.Label
    Friend WithEvents deeltal2a1 As System.Windows.Forms.Label
    Friend WithEvents deler2a1 As System.Windows.Forms.Label
    Friend WithEvents Panel1c As System.Windows.Forms.Panel
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The teller, noemer and streep labels for each row are separate controls. Any code that keeps
    ''' them aligned must update all three of a set together.
    ''' </summary>
    Friend WithEvents noemer3a2 As System.Windows.Forms.Label
    Friend WithEvents teller3a2 As System.Windows.Forms.Label
    Friend WithEvents streep3a2 As System.Windows.Forms.Label
    Friend WithEvents oef0 As System.Windows.Forms.Label
    Friend WithEvents streep3a1 As System.Windows.Forms.Label
    Friend WithEvents noemer3a1 As System.Windows.Forms.Label
    Friend WithEvents teller3a1 As System.Windows.Forms.Label
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents getal1f As System.Windows.Forms.Label
    Friend WithEvents getal1d As System.Windows.Forms.Label
    Friend WithEvents getal1c As System.Windows.Forms.Label
    Friend WithEvents getal1e As System.Windows.Forms.Label
    Friend WithEvents getal1a As System.Windows.Forms.Label
    Friend WithEvents getal1b As System.Windows.Forms.Label
    Friend WithEvents quot1b As System.Windows.Forms.Label
    Friend WithEvents quot1a As System.Windows.Forms.Label
    Friend WithEvents teller1c As System.Windows.Forms.Label
    Friend WithEvents noemer1c As System.Windows.Forms.Label
    Friend WithEvents streep1b As System.Windows.Forms.Label
    Friend WithEvents noemer1d As System.Windows.Forms.Label
    Friend WithEvents teller1d As System.Windows.Forms.Label
    Friend WithEvents vb1e As System.Windows.Forms.Label
    Friend WithEvents vb1d As System.Windows.Forms.Label
    Friend WithEvents vb1c As System.Windows.Forms.Label
    Friend WithEvents noemer1b As System.Windows.Forms.Label
    Friend WithEvents teller1b As System.Windows.Forms.Label
    Friend WithEvents vb1b As System.Windows.Forms.Label
    Friend WithEvents streep1a As System.Windows.Forms.Label
    Friend WithEvents noemer1a As System.Windows.Forms.Label
    Friend WithEvents teller1a As System.Windows.Forms.Label
    Friend WithEvents vb1a As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents goed3c As System.Windows.Forms.PictureBox
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The quot3a labels come in pairs, one pair per Panel declared just above them. Hiding a panel
    ''' hides both labels of its pair at once.
    ''' </summary>
    Friend WithEvents quot3a4 As System.Windows.Forms.Label
    Friend WithEvents quot3a3 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents quot3a2 As System.Windows.Forms.Label
    Friend WithEvents quot3a1 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents quot3a6 As System.Windows.Forms.Label
    Friend WithEvents quot3a5 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents fac3a1 As System.Windows.Forms.Label
    Friend WithEvents fac3a2 As System.Windows.Forms.Label
    Friend WithEvents maal3a1 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents deeltal3a2 As System.Windows.Forms.Label
    Friend WithEvents deeltal3a1 As System.Windows.Forms.Label
    Friend WithEvents deler3a1 As System.Windows.Forms.Label
    Friend WithEvents deel3a1 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents noemer1a1 As System.Windows.Forms.Label
    Friend WithEvents teller1a1 As System.Windows.Forms.Label
    Friend WithEvents prod1a2 As System.Windows.Forms.Label
    Friend WithEvents prod1a1 As System.Windows.Forms.Label
    Friend WithEvents hulp1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gelijk3 As System.Windows.Forms.Label
    Friend WithEvents gelijk1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox cannot take focus, so it raises Click only for the mouse and never through the
    ''' keyboard.
    ''' </summary>
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents quot1a1 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents quot1a2 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents deler1a1 As System.Windows.Forms.Label
    Friend WithEvents maal1 As System.Windows.Forms.Label
    Friend WithEvents deeltal1a1 As System.Windows.Forms.Label
    Friend WithEvents lbStap3 As System.Windows.Forms.Label
    Friend WithEvents lbStap1 As System.Windows.Forms.Label
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' A second media player instance with its own URL, position and play state. Stopping or muting
    ''' one player leaves the other playing.
    ''' </summary>
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text keeps leading and trailing spaces. A comparison against typed input should trim
    ''' it first, or " 12" will not equal "12".
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser.Navigate returns at once and loads in the background. DocumentCompleted can fire
    ''' more than once for a page with frames, so a handler that acts on the loaded page should
    ''' check which URL completed. The control also needs an STA thread.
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
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    ''' <summary>
    ''' Buttons on a panel that is hidden cannot be clicked, so showing or hiding that panel is
    ''' enough to turn the button's action on or off.
    ''' </summary>
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    ''' <summary>
    ''' The Naam0 to Naam5 labels are declared out of numeric order. Only the names link them, so
    ''' code that treats them as a sequence must list them itself.
    ''' </summary>
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like tbCyrono, this box yields an empty string rather than Nothing when the pupil leaves it
    ''' blank.
    ''' </summary>
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength defaults to 32767 characters. Input longer than what the code later stores or
    ''' shows is not cut off by the box unless MaxLength is set lower.
    ''' </summary>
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
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Enabled to True on a timer that is already running does not restart its countdown.
    ''' Calling Stop and then Start does, so a full interval passes before the next Tick.
    ''' </summary>
    Friend WithEvents Timer5000 As System.Windows.Forms.Timer

End Class
