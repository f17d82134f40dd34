' Declares, as fields, every control and component of a Windows Forms form: a menu strip and its
' items, buttons, labels, picture boxes, panels, five timers, a Windows Media Player ActiveX
' control and a Process component. Each field is declared Friend WithEvents. Friend lets any code
' in the same assembly reach the field, and WithEvents lets methods with a Handles clause naming
' the field subscribe to its events. The declarations create no instances, so every field stays
' Nothing until something assigns it, and an event handler is attached only once a non-Nothing
' value is assigned. The DesignerGenerated attribute marks the class for the Windows Forms
' designer, and Partial lets this declaration merge with any other Partial Class plus_tot_20_zb
' declaration into one Form subclass.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The menu strip is declared separately from its ToolStripMenuItem fields below, so the items
    ''' belong to the strip only after they are added to its item collection.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btStop As System.Windows.Forms.Button
    ''' <summary>
    ''' These two picture boxes are declared alongside each other but are independent controls, so
    ''' showing or hiding one does not affect the other.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each menu item raises its own Click event, so a Handles clause must name each item it reacts
    ''' to; a single handler can list several of them.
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
    ''' Windows.Forms timers raise Tick on the UI thread, so their handlers can touch the labels and
    ''' buttons here directly. They tick only while Enabled is true, at whatever Interval is set,
    ''' and the number in the name does not set that interval.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1000 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btOef As System.Windows.Forms.Button
    ''' <summary>
    ''' This panel and the ten labels that follow are separate fields, so code that treats the
    ''' labels as a set must name each one or walk the panel's Controls collection after they are
    ''' added to it.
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
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A third timer, independent of the other two; when several are enabled, their Tick events are
    ''' queued on the same UI thread and never run at the same time.
    ''' </summary>
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents raad0b As System.Windows.Forms.Label
    Friend WithEvents info2a As System.Windows.Forms.Label
    Friend WithEvents btJa As System.Windows.Forms.Button
    Friend WithEvents btNee As System.Windows.Forms.Button
    Friend WithEvents lbTijd2 As System.Windows.Forms.Label
    Friend WithEvents lbTijd1 As System.Windows.Forms.Label
    Friend WithEvents lbSec As System.Windows.Forms.Label
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A fourth Windows.Forms timer, with the same UI-thread Tick behaviour as the others.
    ''' </summary>
    Friend WithEvents tChrono As System.Windows.Forms.Timer
    Friend WithEvents btHier1 As System.Windows.Forms.Button
    Friend WithEvents btHier2 As System.Windows.Forms.Button
    Friend WithEvents Streep2 As System.Windows.Forms.Label
    Friend WithEvents Streep1 As System.Windows.Forms.Label
    Friend WithEvents raad4 As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents btHier As System.Windows.Forms.Button
    Friend WithEvents raad0 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the AxHost wrapper generated from the Windows Media Player COM library, so creating
    ''' it at run time needs that ActiveX control registered on the machine.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Process held as a component. WithEvents lets a handler subscribe to its Exited event,
    ''' which the Process class raises only when EnableRaisingEvents is true.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents goed1x As System.Windows.Forms.PictureBox
    Friend WithEvents panel1a1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Ten labels are declared in the order 9 down to 1 and then 10. Declaration order has no
    ''' effect on layout or behaviour; only how they are added to a container and positioned
    ''' matters.
    ''' </summary>
    Friend WithEvents Rood9 As System.Windows.Forms.Label
    Friend WithEvents Rood8 As System.Windows.Forms.Label
    Friend WithEvents Rood7 As System.Windows.Forms.Label
    Friend WithEvents Rood6 As System.Windows.Forms.Label
    Friend WithEvents Rood5 As System.Windows.Forms.Label
    Friend WithEvents Rood4 As System.Windows.Forms.Label
    Friend WithEvents Rood3 As System.Windows.Forms.Label
    Friend WithEvents Rood2 As System.Windows.Forms.Label
    Friend WithEvents Rood1 As System.Windows.Forms.Label
    Friend WithEvents Rood10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second panel with its own ten labels, declared 10 down to 1; a label belongs to this panel
    ''' only after it is added to the panel's Controls collection.
    ''' </summary>
    Friend WithEvents Panel1a2 As System.Windows.Forms.Panel
    Friend WithEvents Geel10 As System.Windows.Forms.Label
    Friend WithEvents Geel9 As System.Windows.Forms.Label
    Friend WithEvents Geel8 As System.Windows.Forms.Label
    Friend WithEvents Geel7 As System.Windows.Forms.Label
    Friend WithEvents Geel6 As System.Windows.Forms.Label
    Friend WithEvents Geel5 As System.Windows.Forms.Label
    Friend WithEvents Geel4 As System.Windows.Forms.Label
    Friend WithEvents Geel3 As System.Windows.Forms.Label
    Friend WithEvents Geel2 As System.Windows.Forms.Label
    Friend WithEvents Geel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Four picture boxes declared side by side; each has its own Image and Visible state.
    ''' </summary>
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents plus1a1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Twenty-two labels, v1 through v22, are declared in descending order. They are plain fields
    ''' rather than an array, so indexing them by number requires building a lookup or switching on
    ''' the name.
    ''' </summary>
    Friend WithEvents v22 As System.Windows.Forms.Label
    Friend WithEvents v21 As System.Windows.Forms.Label
    Friend WithEvents v20 As System.Windows.Forms.Label
    Friend WithEvents v19 As System.Windows.Forms.Label
    Friend WithEvents v18 As System.Windows.Forms.Label
    Friend WithEvents v17 As System.Windows.Forms.Label
    Friend WithEvents v16 As System.Windows.Forms.Label
    Friend WithEvents v15 As System.Windows.Forms.Label
    Friend WithEvents v14 As System.Windows.Forms.Label
    Friend WithEvents v13 As System.Windows.Forms.Label
    Friend WithEvents v12 As System.Windows.Forms.Label
    Friend WithEvents v11 As System.Windows.Forms.Label
    Friend WithEvents v10 As System.Windows.Forms.Label
    Friend WithEvents v9 As System.Windows.Forms.Label
    Friend WithEvents v8 As System.Windows.Forms.Label
    Friend WithEvents v7 As System.Windows.Forms.Label
    Friend WithEvents v6 As System.Windows.Forms.Label
    Friend WithEvents v5 As System.Windows.Forms.Label
    Friend WithEvents v4 As System.Windows.Forms.Label
    Friend WithEvents v3 As System.Windows.Forms.Label
    Friend WithEvents v2 As System.Windows.Forms.Label
    Friend WithEvents v1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Forty labels, oef1 through oef40. Their declaration order is not numeric: oef21 to oef40
    ''' come first, then 11 to 15, then 16 to 20, then 1 to 10. Nothing here depends on that order.
    ''' </summary>
    Friend WithEvents oef40 As System.Windows.Forms.Label
    Friend WithEvents oef39 As System.Windows.Forms.Label
    Friend WithEvents oef38 As System.Windows.Forms.Label
    Friend WithEvents oef37 As System.Windows.Forms.Label
    Friend WithEvents oef36 As System.Windows.Forms.Label
    Friend WithEvents oef35 As System.Windows.Forms.Label
    Friend WithEvents oef34 As System.Windows.Forms.Label
    Friend WithEvents oef33 As System.Windows.Forms.Label
    Friend WithEvents oef32 As System.Windows.Forms.Label
    Friend WithEvents oef31 As System.Windows.Forms.Label
    Friend WithEvents oef30 As System.Windows.Forms.Label
    Friend WithEvents oef29 As System.Windows.Forms.Label
    Friend WithEvents oef28 As System.Windows.Forms.Label
    Friend WithEvents oef27 As System.Windows.Forms.Label
    Friend WithEvents oef26 As System.Windows.Forms.Label
    Friend WithEvents oef25 As System.Windows.Forms.Label
    Friend WithEvents oef24 As System.Windows.Forms.Label
    Friend WithEvents oef23 As System.Windows.Forms.Label
    Friend WithEvents oef22 As System.Windows.Forms.Label
    Friend WithEvents oef21 As System.Windows.Forms.Label
    Friend WithEvents oef11 As System.Windows.Forms.Label
    Friend WithEvents oef12 As System.Windows.Forms.Label
    Friend WithEvents oef13 As System.Windows.Forms.Label
    Friend WithEvents oef14 As System.Windows.Forms.Label
    Friend WithEvents oef15 As System.Windows.Forms.Label
    Friend WithEvents oef20 As System.Windows.Forms.Label
    Friend WithEvents oef19 As System.Windows.Forms.Label
    Friend WithEvents oef18 As System.Windows.Forms.Label
    Friend WithEvents oef17 As System.Windows.Forms.Label
    Friend WithEvents oef16 As System.Windows.Forms.Label
    Friend WithEvents oef10 As System.Windows.Forms.Label
    Friend WithEvents oef9 As System.Windows.Forms.Label
    Friend WithEvents oef8 As System.Windows.Forms.Label
    Friend WithEvents oef7 As System.Windows.Forms.Label
    Friend WithEvents oef6 As System.Windows.Forms.Label
    Friend WithEvents oef5 As System.Windows.Forms.Label
    Friend WithEvents oef4 As System.Windows.Forms.Label
    Friend WithEvents oef3 As System.Windows.Forms.Label
    Friend WithEvents oef2 As System.Windows.Forms.Label
    Friend WithEvents oef1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fifth Windows.Forms timer; like the others, it raises Tick on the UI thread while
    ''' Enabled is true.
    ''' </summary>
    Friend WithEvents Timer1600 As System.Windows.Forms.Timer
End Class
