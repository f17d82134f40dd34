' Declares the controls of a Windows Forms form as Friend WithEvents fields; the form's other
' partial-class parts create, place and use them. Because each field is WithEvents, any method
' elsewhere in the class that names one of these controls in a Handles clause is wired to its
' events. Those handlers are attached and detached whenever the field is reassigned. The fields
' fall into numbered label families, a few spare labels and three panels.
Partial Public Class deeltafels_7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels with a "b" suffix. Only some numbers between 1 and 13 exist here, so code that builds
    ''' these names from a number must not assume every index is declared.
    ''' </summary>
    Friend WithEvents lb3b As System.Windows.Forms.Label
    Friend WithEvents lb4b As System.Windows.Forms.Label
    Friend WithEvents lb5b As System.Windows.Forms.Label
    Friend WithEvents lb12b As System.Windows.Forms.Label
    Friend WithEvents lb13b As System.Windows.Forms.Label
    Friend WithEvents lb1b As System.Windows.Forms.Label
    ''' <summary>
    ''' Paired labels, an a1 and an a2 for each number from 1 through 10. Declaration order is
    ''' irrelevant to layout or lookup.
    ''' </summary>
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Single "a" labels, one for each number from 1 through 10, declared out of numeric order.
    ''' </summary>
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb1a As System.Windows.Forms.Label
    ''' <summary>
    ''' Three panels are declared in this class: Panel2, hulp and, further down, Klik.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents hulp As System.Windows.Forms.Panel
    ''' <summary>
    ''' Generic designer-named labels. The numbers have gaps, so not every LabelN exists.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Plain "lb" labels covering every number from 1 through 20, declared out of order. Visual
    ''' Basic identifiers are case-insensitive, so a new name that differs from an existing one only
    ''' by case would clash.
    ''' </summary>
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Four labels numbered 0 through 3.
    ''' </summary>
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Klik is a panel. KlikX and the numbered labels follow it, and klik10 differs only in letter
    ''' case, which Visual Basic ignores when resolving names.
    ''' </summary>
    Friend WithEvents Klik As System.Windows.Forms.Panel
    Friend WithEvents KlikX As System.Windows.Forms.Label
    Friend WithEvents klik10 As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
End Class
