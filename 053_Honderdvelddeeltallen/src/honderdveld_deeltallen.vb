' This partial form class declares the form's controls as Friend WithEvents fields: two numbered
' series of labels, several panels and picture boxes, two text boxes, a button and some info
' labels. Each field holds Nothing until code assigns a control to it, so anything that reads
' these fields must run after that assignment. Because the fields are WithEvents, handlers in the
' class can bind to them with Handles clauses, and those bindings follow whichever control the
' field holds at the time.
Imports System.Threading
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The labels lb1 to lb19 are separate fields, not an array. The number in each name gives no
    ''' indexing, so any loop over them has to list each field or build its own collection.
    ''' </summary>
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel parents the controls added to it. Hiding, moving or disabling the panel does the
    ''' same to every child control.
    ''' </summary>
    Friend WithEvents Panel1a As System.Windows.Forms.Panel
    ''' <summary>
    ''' A PictureBox shows nothing until its Image property is set.
    ''' </summary>
    Friend WithEvents vraagteken As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is the second label series, lb148 to lb200. The order of the field declarations has no
    ''' effect on layout or drawing order, which come from the controls' own properties and from the
    ''' order in which they are added to a parent.
    ''' </summary>
    Friend WithEvents lb200 As System.Windows.Forms.Label
    Friend WithEvents lb199 As System.Windows.Forms.Label
    Friend WithEvents lb198 As System.Windows.Forms.Label
    Friend WithEvents lb197 As System.Windows.Forms.Label
    Friend WithEvents lb196 As System.Windows.Forms.Label
    Friend WithEvents lb195 As System.Windows.Forms.Label
    Friend WithEvents lb194 As System.Windows.Forms.Label
    Friend WithEvents lb193 As System.Windows.Forms.Label
    Friend WithEvents lb192 As System.Windows.Forms.Label
    Friend WithEvents lb191 As System.Windows.Forms.Label
    Friend WithEvents lb190 As System.Windows.Forms.Label
    Friend WithEvents lb189 As System.Windows.Forms.Label
    Friend WithEvents lb188 As System.Windows.Forms.Label
    Friend WithEvents lb187 As System.Windows.Forms.Label
    Friend WithEvents lb186 As System.Windows.Forms.Label
    Friend WithEvents lb185 As System.Windows.Forms.Label
    Friend WithEvents lb184 As System.Windows.Forms.Label
    Friend WithEvents lb183 As System.Windows.Forms.Label
    Friend WithEvents lb182 As System.Windows.Forms.Label
    Friend WithEvents lb181 As System.Windows.Forms.Label
    Friend WithEvents lb180 As System.Windows.Forms.Label
    Friend WithEvents lb179 As System.Windows.Forms.Label
    Friend WithEvents lb178 As System.Windows.Forms.Label
    Friend WithEvents lb177 As System.Windows.Forms.Label
    Friend WithEvents lb176 As System.Windows.Forms.Label
    Friend WithEvents lb175 As System.Windows.Forms.Label
    Friend WithEvents lb174 As System.Windows.Forms.Label
    Friend WithEvents lb173 As System.Windows.Forms.Label
    Friend WithEvents lb172 As System.Windows.Forms.Label
    Friend WithEvents lb171 As System.Windows.Forms.Label
    Friend WithEvents lb170 As System.Windows.Forms.Label
    Friend WithEvents lb169 As System.Windows.Forms.Label
    Friend WithEvents lb168 As System.Windows.Forms.Label
    Friend WithEvents lb167 As System.Windows.Forms.Label
    Friend WithEvents lb166 As System.Windows.Forms.Label
    Friend WithEvents lb165 As System.Windows.Forms.Label
    Friend WithEvents lb164 As System.Windows.Forms.Label
    Friend WithEvents lb163 As System.Windows.Forms.Label
    Friend WithEvents lb162 As System.Windows.Forms.Label
    Friend WithEvents lb161 As System.Windows.Forms.Label
    Friend WithEvents lb160 As System.Windows.Forms.Label
    Friend WithEvents lb159 As System.Windows.Forms.Label
    Friend WithEvents lb158 As System.Windows.Forms.Label
    Friend WithEvents lb157 As System.Windows.Forms.Label
    Friend WithEvents lb156 As System.Windows.Forms.Label
    Friend WithEvents lb155 As System.Windows.Forms.Label
    Friend WithEvents lb154 As System.Windows.Forms.Label
    Friend WithEvents lb153 As System.Windows.Forms.Label
    Friend WithEvents lb152 As System.Windows.Forms.Label
    Friend WithEvents lb151 As System.Windows.Forms.Label
    ''' <summary>
    ''' lb111 sits in the middle of the second series only in declaration order. It behaves like any
    ''' other field.
    ''' </summary>
    Friend WithEvents lb111 As System.Windows.Forms.Label
    Friend WithEvents lb150 As System.Windows.Forms.Label
    Friend WithEvents lb149 As System.Windows.Forms.Label
    Friend WithEvents lb148 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text returns an empty string, never Nothing, when the box is empty. A missing name
    ''' therefore has to be caught by testing its length or whitespace rather than by testing for
    ''' Nothing. The same holds for tbFam.
    ''' </summary>
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike a Label, a TextBox can take focus and accept user input, so its Text can change at
    ''' any time after the form is shown.
    ''' </summary>
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    ''' <summary>
    ''' When the form is shown with more than one panel visible, the panel on top in its parent's
    ''' z-order covers the others where they overlap.
    ''' </summary>
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Click handler declared with Handles btSluiten.Click is attached only while this field
    ''' refers to the button. Assigning another button to the field moves the handler to that
    ''' button.
    ''' </summary>
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels do not take keyboard focus by default, so lbInfo3 and lbInfo4 can only display text
    ''' and cannot receive typed input.
    ''' </summary>
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label

    'Required by the Windows Form Designer

End Class
