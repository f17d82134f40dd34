' Declares, as Friend WithEvents fields, the controls of a Windows Forms form: rows of text boxes
' named by role, row number and a trailing group letter, plus picture boxes, labels, panels,
' buttons, a media player and a web browser. The DesignerGenerated attribute ties this partial
' class to the Windows Forms designer, whose generated part creates the controls and assigns these
' fields. Until that assignment each field is Nothing, so no code may touch a control earlier.
' Because the fields are WithEvents, any Handles clause on a field moves to the new control
' whenever that field is reassigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The fac role has two boxes per row, suffixed 1 and 2 after the group letter, as in fac2b1
    ''' and fac2b2. The deeltal, deler, quot and prod roles have one box per row, so code that
    ''' builds a field name from role and row must add that extra digit only for fac.
    ''' </summary>
    Friend WithEvents fac2b2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents fac2b1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents prod2b As System.Windows.Forms.TextBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents quot2b As System.Windows.Forms.TextBox
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents deler2b As System.Windows.Forms.TextBox
    Friend WithEvents deeltal2b As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents fac1b2 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents fac1b1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' goed has fields for rows 1 to 3 in both the b and d groups, but fout has only row 1 in each
    ''' group. Any loop over rows that shows or hides these picture boxes must stop fout at row 1.
    ''' </summary>
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The hulp labels are not numbered in an even run per group: b has 1, 2 and 4; d has 1 and 2;
    ''' the a group has only 3. Look a label up by its exact name, never by assuming the
    ''' neighbouring numbers exist.
    ''' </summary>
    Friend WithEvents hulp4b As System.Windows.Forms.Label
    Friend WithEvents hulp1b As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents prod1b As System.Windows.Forms.TextBox
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents quot1b As System.Windows.Forms.TextBox
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents deler1b As System.Windows.Forms.TextBox
    Friend WithEvents deeltal1b As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents hulp2b As System.Windows.Forms.Label
    Friend WithEvents Panel3c As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The d group has only deeltal, deler and quot boxes, with no fac or prod. Code that treats
    ''' the a, b and d groups alike must skip those two kinds for d, or it will reference fields
    ''' that do not exist.
    ''' </summary>
    Friend WithEvents quot4d As System.Windows.Forms.TextBox
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents deler4d As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents deeltal4d As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents quot3d As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents deler3d As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents deeltal3d As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents quot2d As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents deler2d As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents deeltal2d As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The d group runs through rows 4, 3, 2 and 1 in this declaration list. Order here has no
    ''' effect on layout or tab order, which depend on how the controls are added and configured.
    ''' </summary>
    Friend WithEvents quot1d As System.Windows.Forms.TextBox
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents deler1d As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents deeltal1d As System.Windows.Forms.TextBox
    Friend WithEvents goed1d As System.Windows.Forms.PictureBox
    Friend WithEvents fout1d As System.Windows.Forms.PictureBox
    Friend WithEvents goed3d As System.Windows.Forms.PictureBox
    Friend WithEvents goed2d As System.Windows.Forms.PictureBox
    Friend WithEvents hulp3a As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3a2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' pijl labels exist for rows 2 to 4 of the d group only, so a lookup of pijl1d finds no field.
    ''' </summary>
    Friend WithEvents pijl4d As System.Windows.Forms.Label
    Friend WithEvents pijl3d As System.Windows.Forms.Label
    Friend WithEvents hulp2d As System.Windows.Forms.Label
    Friend WithEvents Panel3a1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pijl2d As System.Windows.Forms.Label
    Friend WithEvents hulp1d As System.Windows.Forms.Label
    Friend WithEvents titel As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents prod02b As System.Windows.Forms.TextBox
    ''' <summary>
    ''' evaluatiepanel holds three picture boxes and three lbEv labels as separate fields rather
    ''' than arrays. Switching between them means naming each one, and a fourth entry needs its own
    ''' field.
    ''' </summary>
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Naam0 through Naam5 are six distinct Label fields; they share a prefix only, so a loop over
    ''' them must list each field or look them up by name.
    ''' </summary>
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    ''' <summary>
    ''' btOK, btSluit and btSluiten are three separate buttons whose Click handlers, if any, attach
    ''' through Handles on these exact names. Renaming a field without renaming its Handles clause
    ''' stops that handler from firing.
    ''' </summary>
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' The pupil can leave tbNaam and tbFam blank. Their Text is then an empty string, so code that
    ''' builds a display name or a stored record from them must accept empty values.
    ''' </summary>
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    ''' <summary>
    ''' pic and PictureBox1 are independent PictureBox fields; setting an image on one leaves the
    ''' other unchanged.
    ''' </summary>
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' This ActiveX wrapper needs the Windows Media Player COM control registered on the machine.
    ''' Where it is missing, creating the control throws and the form cannot be built, so any
    ''' machine that runs the program needs it in place.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    ''' <summary>
    ''' btCyronoStop and tbCyrono sit beside the Cyrono browser field but are plain controls. Any
    ''' link between them comes only from event handlers, not from these declarations.
    ''' </summary>
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WebBrowser hosts the Internet Explorer engine and, like the rest of Windows Forms, must live
    ''' on a single-threaded apartment thread. Its navigation events are raised on the UI thread.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
End Class
