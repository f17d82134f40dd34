' Declares the controls and components of a Windows Forms form as Friend WithEvents fields.
' Handles clauses can wire each field to event handlers, and any code in the same assembly can
' reach them. The fields only hold references: nothing here creates, positions or shows a control.
' Until a field is assigned it is Nothing, so reading its members first throws a
' NullReferenceException. Assigning a new instance to a WithEvents field moves its Handles-clause
' handlers to that instance, and assigning Nothing detaches them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

#Region "Variable Declaration"

    Friend WithEvents goed1x As System.Windows.Forms.PictureBox
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' uit is a Label while aan is a PictureBox, so code that treats them as a pair cannot share
    ''' members between them. Image, for example, exists only on aan.
    ''' </summary>
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Handles btUit.Click or btAan.Click clause compiles only because these fields are
    ''' WithEvents. Dropping that keyword turns every such clause into a compile error.
    ''' </summary>
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    ''' <summary>
    ''' A Process held as a WithEvents field raises Exited only after EnableRaisingEvents is set to
    ''' True. It keeps a handle to the started process until it is disposed.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    ''' <summary>
    ''' A ToolStripMenuItem raises Click both when picked from its menu and when a shortcut key
    ''' assigned to it is pressed. One handler therefore covers both routes.
    ''' </summary>
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Panel is a container. Setting Visible to False or moving the panel hides or moves every
    ''' control placed inside it, without touching those controls' own properties.
    ''' </summary>
    Friend WithEvents punten As System.Windows.Forms.Panel
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel As System.Windows.Forms.Label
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
    Friend WithEvents lbRaad5 As System.Windows.Forms.Label
    Friend WithEvents Panel01 As System.Windows.Forms.Panel
    Friend WithEvents lbPlus1 As System.Windows.Forms.Label
    Friend WithEvents stok1 As System.Windows.Forms.Label
    Friend WithEvents Panel1e As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Stokje As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ta As System.Windows.Forms.Label
    Friend WithEvents Tb As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Bij10 As System.Windows.Forms.Label
    Friend WithEvents Spl As System.Windows.Forms.Label
    Friend WithEvents Tot10 As System.Windows.Forms.Label
    Friend WithEvents Plus2 As System.Windows.Forms.Label
    Friend WithEvents Is1 As System.Windows.Forms.Label
    Friend WithEvents Plus1 As System.Windows.Forms.Label
    Friend WithEvents Panel1e4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Eenh0 and lbEenh0, and likewise Tiental and lbTiental or SomE and lbSomE, are separate
    ''' fields holding separate controls. Changing the text of one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents Eenh0 As System.Windows.Forms.Label
    Friend WithEvents Tiental As System.Windows.Forms.Label
    Friend WithEvents Panel1e3 As System.Windows.Forms.Panel
    Friend WithEvents SomE As System.Windows.Forms.Label
    Friend WithEvents SomT As System.Windows.Forms.Label
    Friend WithEvents Panel1e2 As System.Windows.Forms.Panel
    Friend WithEvents Term2 As System.Windows.Forms.Label
    Friend WithEvents Panel1e1 As System.Windows.Forms.Panel
    Friend WithEvents Term1 As System.Windows.Forms.Label
    Friend WithEvents stok2 As System.Windows.Forms.Label
    Friend WithEvents Panel1c1 As System.Windows.Forms.Panel
    Friend WithEvents lbEenh0 As System.Windows.Forms.Label
    Friend WithEvents lbTiental As System.Windows.Forms.Label
    Friend WithEvents Panel1d As System.Windows.Forms.Panel
    Friend WithEvents lbPlus3 As System.Windows.Forms.Label
    Friend WithEvents lbBij10 As System.Windows.Forms.Label
    ''' <summary>
    ''' panel1c starts with a lower-case p while Panel1c1 and Panel1c2 do not. Visual Basic names
    ''' are case-insensitive, so a second field spelled Panel1c would clash with this one.
    ''' </summary>
    Friend WithEvents panel1c As System.Windows.Forms.Panel
    Friend WithEvents lbIs As System.Windows.Forms.Label
    Friend WithEvents lbPlus2 As System.Windows.Forms.Label
    Friend WithEvents lbStok4 As System.Windows.Forms.Label
    Friend WithEvents lbStok2 As System.Windows.Forms.Label
    Friend WithEvents lbStok3 As System.Windows.Forms.Label
    Friend WithEvents lbStok1 As System.Windows.Forms.Label
    Friend WithEvents lbSpl As System.Windows.Forms.Label
    Friend WithEvents lbTot10 As System.Windows.Forms.Label
    Friend WithEvents lbTerm2 As System.Windows.Forms.Label
    Friend WithEvents lbTerm1 As System.Windows.Forms.Label
    Friend WithEvents Panel1c2 As System.Windows.Forms.Panel
    Friend WithEvents lbSomE As System.Windows.Forms.Label
    Friend WithEvents lbSomT As System.Windows.Forms.Label
    Friend WithEvents panel1a1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Rood1 to Rood10 and Geel1 to Geel10 are two runs of ten labels each. A loop over either run
    ''' covers 1 to 10, not 0 to 9.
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
    ''' <summary>
    ''' Rood10 is declared after Rood1, and the Rood run is declared from high to low. Anything that
    ''' walks these labels must go by name, not by the order of the fields.
    ''' </summary>
    Friend WithEvents Rood10 As System.Windows.Forms.Label
    Friend WithEvents Panel1b1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The Geel run is declared from 10 down to 1. As with the Rood run, declaration order gives no
    ''' usable sequence.
    ''' </summary>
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
    ''' fout1a, goed1a, goed2a and goed3a are PictureBoxes. What they show is whatever Image is
    ''' assigned to each, and an unassigned box draws nothing but its background.
    ''' </summary>
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents raam2 As System.Windows.Forms.Label
    Friend WithEvents raam7 As System.Windows.Forms.Label
    Friend WithEvents raam5 As System.Windows.Forms.Label
    Friend WithEvents raam3 As System.Windows.Forms.Label
    Friend WithEvents raam8 As System.Windows.Forms.Label
    Friend WithEvents raam6 As System.Windows.Forms.Label
    Friend WithEvents raam4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The raam labels run 1 to 8, each declared once but out of order. A loop over them covers
    ''' eight names.
    ''' </summary>
    Friend WithEvents raam1 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on the types are written without the System.Windows.Forms prefix. This file has no
    ''' Imports statement, so these short names resolve only through a project-level import of that
    ''' namespace; removing that import breaks every declaration below.
    ''' </summary>
    Friend WithEvents KlikX As Label
    Friend WithEvents lbKlik As Label
    Friend WithEvents Naam1 As Label
    Friend WithEvents Naam4 As Label
    ''' <summary>
    ''' Naam0 to Naam5 are six labels, declared out of order. Unlike the Rood and Geel runs, this
    ''' run starts at 0.
    ''' </summary>
    Friend WithEvents Naam0 As Label
    ''' <summary>
    ''' TextBox.Text returns an empty string, never Nothing, when the box is blank. An unfilled name
    ''' therefore arrives as "" and has to be tested as such. The same holds for tbFam.
    ''' </summary>
    Friend WithEvents tbNaam As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Naam3 As Label
    Friend WithEvents tbFam As TextBox
    Friend WithEvents Naam5 As Label
    Friend WithEvents Naam2 As Label
    Friend WithEvents Panely As Panel
    ''' <summary>
    ''' pic is a PictureBox. Replacing its Image does not dispose the previous image.
    ''' </summary>
    Friend WithEvents pic As PictureBox
    Friend WithEvents voldoende As Label
    ''' <summary>
    ''' auteurspanel and infopanel are containers. Showing or hiding either one shows or hides the
    ''' controls inside it as a whole.
    ''' </summary>
    Friend WithEvents auteurspanel As Panel
    Friend WithEvents infopanel As Panel
    ''' <summary>
    ''' btSluiten is a Button whose Click can be handled through a Handles clause. A Button also
    ''' raises Click from the keyboard when it has focus.
    ''' </summary>
    Friend WithEvents btSluiten As Button
    ''' <summary>
    ''' The lbInfo labels are declared 1, 3, 2, 4. All four exist once each.
    ''' </summary>
    Friend WithEvents lbInfo1 As Label
    Friend WithEvents lbInfo3 As Label
    Friend WithEvents lbInfo2 As Label
    Friend WithEvents lbInfo4 As Label
    ''' <summary>
    ''' Timer1500 is the same message-loop timer type as Timer100 and Timer1000, with the same
    ''' delayed-tick behaviour.
    ''' </summary>
    Friend WithEvents Timer1500 As Timer
    ''' <summary>
    ''' lbPlus4 completes the lbPlus1 to lbPlus4 set, with lbPlus1 to lbPlus3 declared further up.
    ''' </summary>
    Friend WithEvents lbPlus4 As Label
    Friend WithEvents lijn0 As Label
#End Region

#Region "Windows Form Designer declaration"

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
