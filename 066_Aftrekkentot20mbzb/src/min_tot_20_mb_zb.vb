' Declares the controls of a Windows Forms window and manages their lifetime. The declared
' controls are a menu strip with its items, several panels, labels, text boxes, picture boxes,
' buttons, a web browser and four timers. The constructor runs InitializeComponent before anything
' else. Dispose releases the components container and then hands off to the base Form. Every
' control field is declared WithEvents, so event handlers elsewhere in the class can attach to
' them through Handles clauses. The form's state is shared across its methods through these
' fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The fields below hold Nothing until something assigns them, so InitializeComponent is called
    ''' first in the constructor. Any code added here that touches a control must come after that
    ''' call, or it will raise a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True when Dispose is called directly and False when the call comes
        ' from the finalizer. Managed objects such as the components container must only be
        ' disposed in the first case. The Nothing check covers a form on which the container was
        ' never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so that Form can release its window handle and child
        ' controls. Skipping it, or placing it inside the If block, would leave those resources
        ' alive whenever disposing is False or components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a field WithEvents lets methods use Handles clauses to bind to it. If a field is
    ''' later assigned a new control, those handlers move from the old object to the new one.
    ''' Setting a field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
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
    ''' These are System.Windows.Forms timers, which raise Tick on the UI thread. Their handlers can
    ''' therefore read and change labels, panels and text boxes directly, without Invoke. A timer
    ''' ticks only while Enabled is True, so the order in which code starts and stops them decides
    ''' which handler runs next.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1200 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2a3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents vb As System.Windows.Forms.Label
    Friend WithEvents is2 As System.Windows.Forms.Label
    Friend WithEvents plus2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes accept free user text, so any code that reads them as numbers has to cope with
    ''' empty or non-numeric input.
    ''' </summary>
    Friend WithEvents tb2a3 As System.Windows.Forms.TextBox
    Friend WithEvents tb2a2 As System.Windows.Forms.TextBox
    Friend WithEvents tb2a1 As System.Windows.Forms.TextBox
    Friend WithEvents dus1 As System.Windows.Forms.Label
    Friend WithEvents is1 As System.Windows.Forms.Label
    Friend WithEvents plus1 As System.Windows.Forms.Label
    Friend WithEvents tb1a3 As System.Windows.Forms.TextBox
    Friend WithEvents tb1a2 As System.Windows.Forms.TextBox
    Friend WithEvents tb1a1 As System.Windows.Forms.TextBox
    Friend WithEvents weet1 As System.Windows.Forms.Label
    Friend WithEvents oef1 As System.Windows.Forms.Label
    Friend WithEvents tb1b3 As System.Windows.Forms.TextBox
    Friend WithEvents is5 As System.Windows.Forms.Label
    Friend WithEvents plus6 As System.Windows.Forms.Label
    Friend WithEvents tb3b3 As System.Windows.Forms.TextBox
    Friend WithEvents tb3b2 As System.Windows.Forms.TextBox
    Friend WithEvents tb3b1 As System.Windows.Forms.TextBox
    Friend WithEvents is4 As System.Windows.Forms.Label
    Friend WithEvents plus5 As System.Windows.Forms.Label
    Friend WithEvents tb2b3 As System.Windows.Forms.TextBox
    Friend WithEvents tb2b2 As System.Windows.Forms.TextBox
    Friend WithEvents tb2b1 As System.Windows.Forms.TextBox
    Friend WithEvents is3 As System.Windows.Forms.Label
    Friend WithEvents plus3 As System.Windows.Forms.Label
    Friend WithEvents tb1b2 As System.Windows.Forms.TextBox
    Friend WithEvents tb1b1 As System.Windows.Forms.TextBox
    Friend WithEvents en As System.Windows.Forms.Label
    Friend WithEvents dus2 As System.Windows.Forms.Label
    Friend WithEvents weet2 As System.Windows.Forms.Label
    Friend WithEvents oef2 As System.Windows.Forms.Label
    Friend WithEvents is8 As System.Windows.Forms.Label
    Friend WithEvents plus9 As System.Windows.Forms.Label
    Friend WithEvents tb3c3 As System.Windows.Forms.TextBox
    Friend WithEvents tb3c2 As System.Windows.Forms.TextBox
    Friend WithEvents tb3c1 As System.Windows.Forms.TextBox
    Friend WithEvents is7 As System.Windows.Forms.Label
    Friend WithEvents plus8 As System.Windows.Forms.Label
    Friend WithEvents tb2c3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' tbCyrono is an ordinary TextBox, separate from the WebBrowser control declared next, even
    ''' though the two share part of a name.
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The WebBrowser control holds native browser resources. It is released along with the form's
    ''' other child controls when the base Dispose runs.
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
    Friend WithEvents lbTel As System.Windows.Forms.Label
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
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
    ''' These two timers follow the same UI-thread rule as the first pair. Because every timer here
    ''' ticks on the same thread, their Tick handlers never run at the same time. A slow handler
    ''' delays the others rather than overlapping them.
    ''' </summary>
    Friend WithEvents Timer2400 As System.Windows.Forms.Timer
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer

End Class
