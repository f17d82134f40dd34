' Declares the controls of one Windows Forms window as WithEvents fields and releases them when
' the form is disposed. The constructor hands construction to InitializeComponent, so every
' control field here is Nothing until that call has assigned it, and event handlers in other parts
' of the class can only bind to the objects it creates. Dispose frees the components container
' first and then lets the base Form release the window and its child controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must stay the first call, because any code placed before it would find
    ''' every control field still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only when disposing is True, meaning Dispose was called explicitly and not from the
        ' finalizer, may other managed objects be released; the Nothing check skips the call when
        ' the container was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's handle and child controls are released
        ' even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Declaration required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses attach to these fields' events, and assigning a
    ''' new object to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents Timer80 As System.Windows.Forms.Timer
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
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser hosts a COM control, so it needs a single-threaded apartment thread and is
    ''' released with the form's other child controls.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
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
    ''' Windows Forms timers raise Tick on the UI thread through the message loop, so their handlers
    ''' can update these labels and panels directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer
    Friend WithEvents Timer1000 As System.Windows.Forms.Timer
End Class
