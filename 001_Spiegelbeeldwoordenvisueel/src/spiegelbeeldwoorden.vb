' Declares the menu, panels, labels, picture boxes, button and timers of one Windows Forms window
' as fields of a partial form class. Each field holds only a reference. It stays Nothing until a
' control is assigned to it, so reading a property through it before then throws a
' NullReferenceException. Because these are instance fields, every open copy of the form has its
' own set of controls and its own handler bindings.
Imports System.Data.SqlServerCe

Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control is declared WithEvents, so a handler bound with a Handles clause follows the
    ''' field: assigning another control to it moves the handler, and setting it to Nothing detaches
    ''' it. Friend makes each control reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Panel2 and punten are Panel containers. Any control added to a panel's Controls collection
    ''' positions itself relative to that panel, not to the form, and is hidden and disposed along
    ''' with it.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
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
    ''' <summary>
    ''' btStop is the only Button field here. Because it is declared WithEvents, its Click event can
    ''' be bound with a Handles clause, just as the menu items' Click events can.
    ''' </summary>
    Friend WithEvents btStop As System.Windows.Forms.Button
    ''' <summary>
    ''' goedx and foutx are PictureBox controls, and what they show comes from their Image property.
    ''' Assigning a new Image does not dispose the one it replaces.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The menu items mn0 to mn8, mnStop, mnInfo, mnAuteur and mnWebstek are declared independently
    ''' of MenuStrip1. They appear on it only once they are added to its Items or to another item's
    ''' DropDownItems.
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
    ''' These are Windows Forms timers, so Tick runs on the UI thread and may update the labels and
    ''' pictures directly; ticks are delivered only while the form's message loop is running.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer4000 As System.Windows.Forms.Timer
    ''' <summary>
    ''' auteur1 and webstek are plain Labels, not LinkLabels, so they raise ordinary Click events
    ''' and have no LinkClicked event.
    ''' </summary>
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The lb1a2 to lb10a2 and lb1a1 to lb10a1 labels are separate fields, not an array, and they
    ''' are declared out of numeric order. Code that walks them by number must list them itself, for
    ''' example in an array filled once the controls exist.
    ''' </summary>
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same holds for lb1 to lb16: sixteen independent Label fields whose declaration order
    ''' says nothing about their number.
    ''' </summary>
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbTel5 to lbTel8 are declared apart from lbTel1 to lbTel4 but are Label fields of the same
    ''' kind. Where they are declared has no effect at run time.
    ''' </summary>
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel2a is declared as a Label, not a Panel, so it offers only Label members.
    ''' </summary>
    Friend WithEvents Panel2a As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer2000 is also a Windows Forms timer, so the same UI-thread rule applies to its Tick
    ''' handler.
    ''' </summary>
    Friend WithEvents Timer2000 As System.Windows.Forms.Timer
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Panel1a, unlike Panel2a, really is a Panel, so it can hold child controls through its
    ''' Controls collection.
    ''' </summary>
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents puz1y As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels take no keyboard focus, so a Click handler bound to klikX or puz1y fires from the
    ''' mouse, not from Enter or Space.
    ''' </summary>
    Friend WithEvents klikX As System.Windows.Forms.Label
End Class
