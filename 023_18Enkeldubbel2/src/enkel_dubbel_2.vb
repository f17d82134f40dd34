' Holds the controls and components of the enkel_dubbel_2 form as Friend WithEvents fields: menu
' items, panels, labels, picture boxes, text boxes and buttons, plus three Forms timers, a Windows
' Media Player ActiveX control, a WebBrowser and a Process component. Because the class is
' Partial, the compiler merges these declarations with any other Partial enkel_dubbel_2
' declaration into one Form subclass, so its members reach the fields directly. WithEvents makes
' Visual Basic wrap each field in a property, so Handles clauses naming a field attach to whatever
' object is assigned to it and detach when it is replaced or set to Nothing. Friend opens every
' field to the whole assembly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A MenuStrip shows only items added to its Items collection or to a parent item's
    ''' DropDownItems, so declaring the ToolStripMenuItem fields below does not by itself place them
    ''' in any menu.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The menu item fields are declared in the order mn0, mn1, mn3, mn2, mn4. Field order has no
    ''' effect on menu layout, which follows the order items are added to their collection.
    ''' </summary>
    Friend WithEvents mn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnAuteur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnWebstek As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Forms timer raises Tick on the thread that owns the form, so a handler can update controls
    ''' without Invoke. It does nothing until Enabled is set to True or Start is called. A handler
    ''' that runs longer than the Interval delays later ticks rather than overlapping them.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer2000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    ''' <summary>
    ''' AxWindowsMediaPlayer is an interop wrapper around the Windows Media Player ActiveX control.
    ''' It can only be created on a single-threaded apartment thread, and creating it fails on a
    ''' machine where that COM control is not registered.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer80 follows the same rules as Timer100 and Timer2000. All three share the form's single
    ''' UI thread, so no two of their Tick handlers ever run at the same moment.
    ''' </summary>
    Friend WithEvents Timer80 As System.Windows.Forms.Timer
    Friend WithEvents Rapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' As a component, a Process launches a separate program once StartInfo is set and Start is
    ''' called. Its Exited event, reachable through WithEvents, is raised only when
    ''' EnableRaisingEvents is True. It then arrives on a thread-pool thread unless
    ''' SynchronizingObject is set to a control such as this form.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btWissen As System.Windows.Forms.Button
    Friend WithEvents btVerbeter As System.Windows.Forms.Button
    Friend WithEvents btUitleg As System.Windows.Forms.Button
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    Friend WithEvents spelgroep1 As System.Windows.Forms.Panel
    Friend WithEvents foutgroep1 As System.Windows.Forms.Panel
    Friend WithEvents raad3d As System.Windows.Forms.Label
    Friend WithEvents raad3c As System.Windows.Forms.Label
    Friend WithEvents raad3b As System.Windows.Forms.Label
    Friend WithEvents uitleggroep1 As System.Windows.Forms.Panel
    Friend WithEvents info4 As System.Windows.Forms.Label
    Friend WithEvents info3 As System.Windows.Forms.Label
    Friend WithEvents info2 As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents lk1b As System.Windows.Forms.Label
    Friend WithEvents lk1a As System.Windows.Forms.Label
    Friend WithEvents kk1b As System.Windows.Forms.Label
    Friend WithEvents kk1a As System.Windows.Forms.Label
    Friend WithEvents woord As System.Windows.Forms.Label
    Friend WithEvents lk As System.Windows.Forms.Label
    Friend WithEvents kk As System.Windows.Forms.Label
    Friend WithEvents groep3a As System.Windows.Forms.Panel
    ''' <summary>
    ''' The c series stops at tb9c, while the b and a series below run to tb11b and tb11a. Code that
    ''' addresses these fields by numbered name therefore needs a separate upper bound for each
    ''' series.
    ''' </summary>
    Friend WithEvents tb9c As System.Windows.Forms.TextBox
    Friend WithEvents tb8c As System.Windows.Forms.TextBox
    Friend WithEvents tb7c As System.Windows.Forms.TextBox
    Friend WithEvents tb6c As System.Windows.Forms.TextBox
    Friend WithEvents tb5c As System.Windows.Forms.TextBox
    Friend WithEvents tb4c As System.Windows.Forms.TextBox
    Friend WithEvents tb3c As System.Windows.Forms.TextBox
    Friend WithEvents tb2c As System.Windows.Forms.TextBox
    Friend WithEvents tb1c As System.Windows.Forms.TextBox
    Friend WithEvents groep2a As System.Windows.Forms.Panel
    Friend WithEvents tb11b As System.Windows.Forms.TextBox
    Friend WithEvents tb10b As System.Windows.Forms.TextBox
    Friend WithEvents tb9b As System.Windows.Forms.TextBox
    Friend WithEvents tb8b As System.Windows.Forms.TextBox
    Friend WithEvents tb7b As System.Windows.Forms.TextBox
    Friend WithEvents tb6b As System.Windows.Forms.TextBox
    Friend WithEvents tb5b As System.Windows.Forms.TextBox
    Friend WithEvents tb4b As System.Windows.Forms.TextBox
    Friend WithEvents tb3b As System.Windows.Forms.TextBox
    Friend WithEvents tb2b As System.Windows.Forms.TextBox
    Friend WithEvents tb1b As System.Windows.Forms.TextBox
    Friend WithEvents groep1a As System.Windows.Forms.Panel
    Friend WithEvents tb11a As System.Windows.Forms.TextBox
    Friend WithEvents tb10a As System.Windows.Forms.TextBox
    Friend WithEvents tb9a As System.Windows.Forms.TextBox
    Friend WithEvents tb8a As System.Windows.Forms.TextBox
    Friend WithEvents tb7a As System.Windows.Forms.TextBox
    Friend WithEvents tb6a As System.Windows.Forms.TextBox
    Friend WithEvents tb5a As System.Windows.Forms.TextBox
    Friend WithEvents tb4a As System.Windows.Forms.TextBox
    Friend WithEvents tb3a As System.Windows.Forms.TextBox
    Friend WithEvents tb2a As System.Windows.Forms.TextBox
    Friend WithEvents tb1a As System.Windows.Forms.TextBox
    Friend WithEvents spelgroep2 As System.Windows.Forms.Panel
    Friend WithEvents hulp2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' l1 to l18 are eighteen distinct labels, declared across two runs in no numeric order.
    ''' Declaration order means nothing to the compiler, so code that walks them by number must list
    ''' all eighteen explicitly.
    ''' </summary>
    Friend WithEvents l12 As System.Windows.Forms.Label
    Friend WithEvents l11 As System.Windows.Forms.Label
    Friend WithEvents l13 As System.Windows.Forms.Label
    Friend WithEvents l14 As System.Windows.Forms.Label
    ''' <summary>
    ''' raad6a to raad6d are four labels whose declarations are scattered among the l series.
    ''' </summary>
    Friend WithEvents raad6c As System.Windows.Forms.Label
    Friend WithEvents l18 As System.Windows.Forms.Label
    Friend WithEvents l16 As System.Windows.Forms.Label
    Friend WithEvents l15 As System.Windows.Forms.Label
    Friend WithEvents l17 As System.Windows.Forms.Label
    Friend WithEvents raad6d As System.Windows.Forms.Label
    Friend WithEvents hulp1 As System.Windows.Forms.Panel
    Friend WithEvents l10 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents raad6b As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents raad6a As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' tb11 to tb20 are declared from highest to lowest, with the labels lb1c to lb10c and lb1d to
    ''' lb10d beside them. Label1 and Label5 to Label8 are interleaved with these, without any
    ''' numbering tie to the tb fields.
    ''' </summary>
    Friend WithEvents tb20 As System.Windows.Forms.TextBox
    Friend WithEvents lb10d As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lb10c As System.Windows.Forms.Label
    Friend WithEvents tb19 As System.Windows.Forms.TextBox
    Friend WithEvents lb9d As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lb9c As System.Windows.Forms.Label
    Friend WithEvents tb18 As System.Windows.Forms.TextBox
    Friend WithEvents lb8d As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lb8c As System.Windows.Forms.Label
    Friend WithEvents tb17 As System.Windows.Forms.TextBox
    Friend WithEvents lb7d As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lb7c As System.Windows.Forms.Label
    Friend WithEvents tb16 As System.Windows.Forms.TextBox
    Friend WithEvents lb6d As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb6c As System.Windows.Forms.Label
    Friend WithEvents tb15 As System.Windows.Forms.TextBox
    Friend WithEvents lb5d As System.Windows.Forms.Label
    Friend WithEvents lb5c As System.Windows.Forms.Label
    Friend WithEvents tb14 As System.Windows.Forms.TextBox
    Friend WithEvents lb4d As System.Windows.Forms.Label
    Friend WithEvents lb4c As System.Windows.Forms.Label
    Friend WithEvents tb13 As System.Windows.Forms.TextBox
    Friend WithEvents lb3d As System.Windows.Forms.Label
    Friend WithEvents lb3c As System.Windows.Forms.Label
    Friend WithEvents tb12 As System.Windows.Forms.TextBox
    Friend WithEvents lb2d As System.Windows.Forms.Label
    Friend WithEvents lb2c As System.Windows.Forms.Label
    Friend WithEvents tb11 As System.Windows.Forms.TextBox
    Friend WithEvents lb1d As System.Windows.Forms.Label
    Friend WithEvents lb1c As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' tb1 to tb10 come with the labels lb1a to lb10a and lb1b to lb10b. tb8 and lb8b are declared
    ''' further down, next to lbFout, but still belong by name to these series.
    ''' </summary>
    Friend WithEvents tb10 As System.Windows.Forms.TextBox
    Friend WithEvents lb10b As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents tb9 As System.Windows.Forms.TextBox
    Friend WithEvents lb9b As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents tb7 As System.Windows.Forms.TextBox
    Friend WithEvents lb7b As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents tb6 As System.Windows.Forms.TextBox
    Friend WithEvents lb6b As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents tb5 As System.Windows.Forms.TextBox
    Friend WithEvents lb5b As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents tb4 As System.Windows.Forms.TextBox
    Friend WithEvents lb4b As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents tb3 As System.Windows.Forms.TextBox
    Friend WithEvents lb3b As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents tb2 As System.Windows.Forms.TextBox
    Friend WithEvents lb2b As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents lb1b As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents spelgroep3 As System.Windows.Forms.Panel
    Friend WithEvents woord2 As System.Windows.Forms.Label
    Friend WithEvents woord1 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    ''' <summary>
    ''' tb13d to tb20d and lb13 to lb20 are eight pairs whose numbering starts at 13, not 1. A loop
    ''' over them must run from 13 to 20.
    ''' </summary>
    Friend WithEvents tb20d As System.Windows.Forms.TextBox
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents tb19d As System.Windows.Forms.TextBox
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents tb18d As System.Windows.Forms.TextBox
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents tb17d As System.Windows.Forms.TextBox
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents tb16d As System.Windows.Forms.TextBox
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents tb15d As System.Windows.Forms.TextBox
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents tb14d As System.Windows.Forms.TextBox
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents tb13d As System.Windows.Forms.TextBox
    Friend WithEvents lb13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label Text is a String, so any count held in lbTot, lbGoed or lbFout must be parsed back to
    ''' a number before any arithmetic is done with it.
    ''' </summary>
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    ''' <summary>
    ''' tb8 and lb8b are declared here, apart from the rest of their tb1–tb10 and lb1b–lb10b series.
    ''' Position has no effect on the compiler, so code handling either series must still include
    ''' them.
    ''' </summary>
    Friend WithEvents tb8 As System.Windows.Forms.TextBox
    Friend WithEvents lb8b As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.MaxLength defaults to 32767 characters, which caps what can be typed into tbNaam and
    ''' tbFam unless it is changed.
    ''' </summary>
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' WebBrowser.Stop cancels a pending navigation and any dynamic page elements still loading. It
    ''' has no effect once a page has finished loading.
    ''' </summary>
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    ''' <summary>
    ''' Any text taken from this box and passed to Cyrono.Navigate must form a valid URI, or
    ''' Navigate throws.
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser wraps the Internet Explorer ActiveX control and must live on a single-threaded
    ''' apartment thread. Navigate returns before the page loads, and completion is reported through
    ''' the DocumentCompleted event, which WithEvents exposes to Handles clauses.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' picBlij, picFier and picSip are three PictureBox controls declared alongside PictureBox1 and
    ''' the labels lbEv1 to lbEv3.
    ''' </summary>
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The uit series declares only uit1 to uit5 and uit8; there are no uit6 or uit7 fields. Code
    ''' that addresses these labels by numbered name must skip those two numbers.
    ''' </summary>
    Friend WithEvents uitleg As System.Windows.Forms.Panel
    Friend WithEvents btgesloten As System.Windows.Forms.Button
    Friend WithEvents uit8 As System.Windows.Forms.Label
    Friend WithEvents uit5 As System.Windows.Forms.Label
    Friend WithEvents uit4 As System.Windows.Forms.Label
    Friend WithEvents uit2 As System.Windows.Forms.Label
    Friend WithEvents uit3 As System.Windows.Forms.Label
    Friend WithEvents uit1 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbInfo1 to lbInfo4 are separate fields from info1 to info4 declared earlier. Changing one
    ''' series has no effect on the other.
    ''' </summary>
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label

End Class
