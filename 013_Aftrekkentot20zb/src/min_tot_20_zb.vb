' Declares the fields for the controls of a Windows Forms window: panels, labels, buttons, text
' boxes, picture boxes, a web browser and a timer. Every control field is declared WithEvents, so
' a method of this class with a Handles clause naming the field is attached to that control's
' events when the field is assigned. Assigning a new instance to the field moves those handlers to
' it. The fields are Friend, so other code in the same assembly can reach them. The
' DesignerGenerated attribute marks the class as one managed by the Windows Forms Designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field below starts as Nothing, so no Handles clause bound to it fires until
    ''' an instance is assigned.
    ''' </summary>
    Friend WithEvents Panel3a As System.Windows.Forms.Panel
    Friend WithEvents Panel3b1 As System.Windows.Forms.Panel
    Friend WithEvents verschil2c As System.Windows.Forms.Label
    Friend WithEvents verschil1c As System.Windows.Forms.Label
    Friend WithEvents Panel3a1 As System.Windows.Forms.Panel
    Friend WithEvents is1b As System.Windows.Forms.Label
    Friend WithEvents aftrekker1b As System.Windows.Forms.Label
    Friend WithEvents aftrektal1b As System.Windows.Forms.Label
    Friend WithEvents verschil1b As System.Windows.Forms.Label
    Friend WithEvents min1b As System.Windows.Forms.Label
    Friend WithEvents Panel3a2 As System.Windows.Forms.Panel
    Friend WithEvents verschilT2b As System.Windows.Forms.Label
    Friend WithEvents aftrekkerT2b As System.Windows.Forms.Label
    Friend WithEvents aftrekkerE2b As System.Windows.Forms.Label
    Friend WithEvents verschilE2b As System.Windows.Forms.Label
    Friend WithEvents aftrektalT2b As System.Windows.Forms.Label
    Friend WithEvents is2b As System.Windows.Forms.Label
    Friend WithEvents aftrektalE2b As System.Windows.Forms.Label
    Friend WithEvents min2b As System.Windows.Forms.Label
    Friend WithEvents raad4a As System.Windows.Forms.Label
    Friend WithEvents raad3a As System.Windows.Forms.Label
    Friend WithEvents raad2a As System.Windows.Forms.Label
    Friend WithEvents raad1a As System.Windows.Forms.Label
    Friend WithEvents info1 As System.Windows.Forms.Label
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Button raises Click on the UI thread when pressed, but not while its Enabled property is
    ''' False.
    ''' </summary>
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The WebBrowser control hosts the Internet Explorer engine and works only on a
    ''' single-threaded apartment thread. The Windows Forms UI thread is such a thread, so create
    ''' and use this control there and nowhere else.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents evaluatiepanel1a As System.Windows.Forms.Panel
    Friend WithEvents Ev3 As System.Windows.Forms.Label
    Friend WithEvents Ev2 As System.Windows.Forms.Label
    Friend WithEvents Ev1 As System.Windows.Forms.Label
    Friend WithEvents Ev6 As System.Windows.Forms.Label
    Friend WithEvents Ev5 As System.Windows.Forms.Label
    Friend WithEvents Ev4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox draws the Image assigned to it; while that Image is Nothing it shows only its
    ''' background.
    ''' </summary>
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    ''' <summary>
    ''' btOK and btSluit are ordinary Buttons; their Click events reach this class only through
    ''' Handles clauses or AddHandler calls.
    ''' </summary>
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text gives an empty string, not Nothing, when the box is blank. The same holds for
    ''' tbFam, so an unfilled name field has length zero.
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
    ''' <summary>
    ''' Setting a Panel's Visible to False also hides every control inside it, so a whole group of
    ''' labels can be shown or hidden with one assignment.
    ''' </summary>
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and only while Enabled is True, so its
    ''' handlers can change the other controls directly without Invoke. A new Tick is not handled
    ''' until the previous handler has returned.
    ''' </summary>
    Friend WithEvents Timer1600 As System.Windows.Forms.Timer
    Friend WithEvents min4 As System.Windows.Forms.Label

End Class
