' Declares the controls of a Windows Forms window as fields: a menu strip and its items, labels,
' picture boxes, panels, text boxes and two timers. Each is declared `WithEvents`, so a method
' anywhere in this partial class can handle its events with a `Handles` clause.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each `WithEvents` field is `Nothing` until it is assigned. Assigning a new control detaches
    ''' any `Handles`-bound methods from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    ''' <summary>
    ''' `goedx` and `foutx` are picture boxes, like `goed1a`, `goed2a` and `goed1` further down. A
    ''' picture box shows whatever `Image` it is given and raises `Click` like other controls.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The menu items `mn0` to `mn4` are declared here, and `mn5` to `mn10` later. Order does not
    ''' matter, because none of these fields has an initializer.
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
    ''' `Timer100` and `Timer1500` are `System.Windows.Forms.Timer` fields. They raise `Tick` on the
    ''' UI thread only while `Enabled` is True, so their handlers can change these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents auteur1 As System.Windows.Forms.Label
    Friend WithEvents webstek As System.Windows.Forms.Label
    Friend WithEvents mn5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mn10 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Visual Basic ignores case in names. So `klik10`, below, and a name like `Klik10` would be
    ''' the same member, and its lowercase spelling cannot mark it apart.
    ''' </summary>
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    ''' <summary>
    ''' `Klik` is a `Panel`, while `Klik0` to `Klik9`, `KlikX` and `klik10` are labels. Nesting the
    ''' labels inside the panel would have to happen through `Controls` collections, not through
    ''' these declarations.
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
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents klik10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels are containers. Hiding one with `Visible = False` hides every control in its
    ''' `Controls` collection.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel02 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a6 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a2 As System.Windows.Forms.Panel
    Friend WithEvents Panel2a1 As System.Windows.Forms.Panel
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents is4 As System.Windows.Forms.Label
    Friend WithEvents is3 As System.Windows.Forms.Label
    Friend WithEvents is2 As System.Windows.Forms.Label
    Friend WithEvents is1 As System.Windows.Forms.Label
    Friend WithEvents weet As System.Windows.Forms.Label
    Friend WithEvents raad1x As System.Windows.Forms.Label
    Friend WithEvents oef As System.Windows.Forms.Label
    Friend WithEvents dus As System.Windows.Forms.Label
    Friend WithEvents stap2 As System.Windows.Forms.Label
    Friend WithEvents stap1 As System.Windows.Forms.Label
    Friend WithEvents raad2x As System.Windows.Forms.Label
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents fac2 As System.Windows.Forms.Label
    Friend WithEvents fac1 As System.Windows.Forms.Label
    ''' <summary>
    ''' `fac5`, `fac4`, `fac3`, `groep`, `teken` and `T2` are `TextBox` fields, while `fac1`, `fac2`
    ''' and `fac6` to `fac8` are labels. Only the text boxes take typed input, raising events such
    ''' as `TextChanged` and `KeyPress` that a `Handles` clause can catch.
    ''' </summary>
    Friend WithEvents fac5 As System.Windows.Forms.TextBox
    Friend WithEvents keer3 As System.Windows.Forms.Label
    Friend WithEvents fac6 As System.Windows.Forms.Label
    Friend WithEvents keer1 As System.Windows.Forms.Label
    Friend WithEvents groep As System.Windows.Forms.TextBox
    Friend WithEvents teken As System.Windows.Forms.TextBox
    Friend WithEvents T2 As System.Windows.Forms.TextBox
    Friend WithEvents keer4 As System.Windows.Forms.Label
    Friend WithEvents fac8 As System.Windows.Forms.Label
    Friend WithEvents fac7 As System.Windows.Forms.Label
    Friend WithEvents fac4 As System.Windows.Forms.TextBox
    Friend WithEvents fac3 As System.Windows.Forms.TextBox
End Class
