' Windows Forms designer half of the deelwoord7 form: it declares the form's controls and
' components as fields, builds them through InitializeComponent in the constructor, and releases
' the component container on disposal. Every control field stays Nothing until InitializeComponent
' has run, so form code must not touch them earlier. The fields are WithEvents, so any method
' elsewhere in the class with a matching Handles clause is wired to that control's events
' automatically. Assigning a new object to one of these fields moves those handlers from the old
' object to the new one.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class deelwoord7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to be the first step here: it creates and lays out every control
    ''' below, and any code added after it can rely on those fields being set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not for finalization, so managed
        ' components are released only then. components stays Nothing when no component needing a
        ' container was created, and the null check covers that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, whether or not components was Nothing, so the form's
        ' handle and its child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Process component held by the form; being WithEvents, a handler declared with Handles
    ''' ProcessRapport.Exited or similar would be attached to whatever Process object this field
    ''' holds.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents infini As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents pv2 As System.Windows.Forms.Label
    Friend WithEvents pv1 As System.Windows.Forms.Label
    Friend WithEvents uitgang1x As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes such as this one are ordinary WithEvents fields, so TextChanged or KeyPress
    ''' handlers bound by Handles clauses follow the field if it is ever reassigned.
    ''' </summary>
    Friend WithEvents uitgang1a As System.Windows.Forms.TextBox
    Friend WithEvents stam1a As System.Windows.Forms.TextBox
    Friend WithEvents vandaag As System.Windows.Forms.Label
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
    Friend WithEvents naamw1x As System.Windows.Forms.Label
    Friend WithEvents naamw1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents btWissen As System.Windows.Forms.Button
    Friend WithEvents btVerbeter As System.Windows.Forms.Button
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A WebBrowser control embedded in the form; it is a child control, so it is disposed together
    ''' with the form rather than through the components container.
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
    ''' <summary>
    ''' The labels declared after this panel are created and positioned by InitializeComponent; the
    ''' field order here does not decide their layout or z-order.
    ''' </summary>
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
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    ''' <summary>
    ''' Buttons raise Click only through handlers wired by Handles clauses or AddHandler; renaming
    ''' this field breaks any Handles clause that uses the old name.
    ''' </summary>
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
    ''' <summary>
    ''' Panels like this one contain other controls, so hiding or disposing the panel also affects
    ''' every control placed inside it.
    ''' </summary>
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
    ''' <summary>
    ''' The last group of fields; new controls added in the designer get their declarations appended
    ''' in this same WithEvents form.
    ''' </summary>
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
End Class
