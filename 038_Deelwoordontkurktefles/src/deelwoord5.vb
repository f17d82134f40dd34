' Declares a Windows Forms window as a partial class, and other parts of the class share these
' control fields. Each control is a Friend WithEvents field, so any procedure in the class with a
' Handles clause that names one is attached to that control's events when an object is assigned to
' the field. It is detached again when the field is replaced or set to Nothing. The
' DesignerGenerated attribute marks this part as maintained by the Visual Studio designer, so hand
' edits here can be overwritten when the form is changed in the designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This field is typed as the IContainer interface and is not WithEvents, so no Handles clause
    ''' can bind to it; like every field here, it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' form, so renaming or removing a field can break references outside this class.
    ''' </summary>
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Until a WebBrowser instance is assigned, reading a member through this field throws a
    ''' NullReferenceException, and handlers bound with Handles receive nothing.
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
    ''' <summary>
    ''' Handles clauses bind to these fields by name, so renaming one means updating every clause
    ''' and reference that uses it.
    ''' </summary>
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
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
    Friend WithEvents lbFout As System.Windows.Forms.Label
End Class
