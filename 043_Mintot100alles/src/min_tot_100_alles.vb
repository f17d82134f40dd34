' Declares the designer-generated half of a Windows Forms window: one Friend WithEvents field for
' each control and component, plus the constructor and Dispose override that bracket their
' lifetime. The constructor fills every field through InitializeComponent before anything else can
' run, and Dispose releases the component container before handing off to the base Form. The
' fields cover menu items, labels, panels, picture boxes, buttons, text boxes, three timers, a
' media player control, a web browser and a Process. Because each is WithEvents, any Handles
' clause on this class is wired to whatever object the field currently holds.
Imports System.Data.SqlServerCe


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new object to one of these fields detaches handlers declared
    ''' with Handles from the old object and attaches them to the new one, so replacing a control at
    ''' runtime keeps its handlers but leaves the old control unhooked.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' The numbered label series here and below are plain fields; the order they are declared in
    ''' has no effect on layout or tab order, which come from the properties and the order controls
    ''' are added to their parents.
    ''' </summary>
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Menu items raise Click through their WithEvents fields like buttons do; the numeric suffixes
    ''' in these names are not in declaration order, for example mn10 comes after mn12.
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
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so Tick
    ''' handlers can touch controls directly but a long handler blocks the whole window until it
    ''' returns.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels act as containers, so hiding or disabling one also hides or disables every control
    ''' placed inside it.
    ''' </summary>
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
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents klik12 As System.Windows.Forms.Label
    Friend WithEvents klik11 As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents raadx As System.Windows.Forms.Label
    Friend WithEvents mn10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Process held WithEvents only raises Exited to its handler when its EnableRaisingEvents
    ''' property is True; Start and WaitForExit on it run outside the form's own lifetime, so the
    ''' started program is not closed when the form closes.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    ''' <summary>
    ''' Label fields such as lbTot, lbGoed and lbFout are only references; reading or writing their
    ''' Text from a non-UI thread would need Invoke, since Windows Forms controls belong to the
    ''' thread that created them.
    ''' </summary>
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel12 As System.Windows.Forms.Label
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
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    Friend WithEvents vb0 As System.Windows.Forms.Label
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents e0 As System.Windows.Forms.Label
    Friend WithEvents t0 As System.Windows.Forms.Label
    Friend WithEvents hulp As System.Windows.Forms.Panel
    Friend WithEvents vb4 As System.Windows.Forms.Label
    Friend WithEvents vb3 As System.Windows.Forms.Label
    Friend WithEvents vb2 As System.Windows.Forms.Label
    Friend WithEvents vb1 As System.Windows.Forms.Label
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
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
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' AxWindowsMediaPlayer is an interop wrapper around the Windows Media Player ActiveX control;
    ''' like any ActiveX host it needs the UI thread to be a single-threaded apartment, which a
    ''' Windows Forms application provides by default.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    ''' <summary>
    ''' Text boxes give their input as String through Text; any code that turns that text into a
    ''' number has to handle entries that do not parse.
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser also hosts an ActiveX control, so it shares the single-threaded apartment
    ''' requirement and loads pages asynchronously, raising DocumentCompleted when a navigation
    ''' finishes.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' The panels from here on group related controls, so showing one of them brings all of its
    ''' child labels, pictures and buttons along with it.
    ''' </summary>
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
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' tbNaam and tbFam are the two text entry fields declared on this form besides tbCyrono.
    ''' </summary>
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' A third timer alongside Timer100 and Timer1500; each timer runs independently, so several
    ''' can be enabled at once and their Tick handlers can interleave in any order allowed by their
    ''' intervals.
    ''' </summary>
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer

    ''' <summary>
    ''' InitializeComponent has to be the first call: until it runs every field above is Nothing,
    ''' and any code that touched a control earlier would throw a NullReferenceException.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when Dispose is called from code and False when called from a
        ' finalizer; the managed container is released only in the first case, because other
        ' managed objects may already have been finalized in the second. AndAlso stops the check
        ' before components is used when it was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component that was added to it, so components
            ' registered there, such as timers, stop along with the form.
            components.Dispose()
        End If
        ' The base call runs on both paths and after the container is released; it disposes the
        ' child controls in the form's Controls collection and destroys the window handle, so
        ' skipping it would leave those resources open.
        MyBase.Dispose(disposing)
    End Sub

End Class
