' Declares, as Friend WithEvents fields, the controls of a Windows Forms form subclass: many
' labels, a picture box, two panels and a button. The fields are only declared in this part and
' stay Nothing until other code assigns them. The DesignerGenerated attribute marks this partial
' part as the one the Windows Forms designer maintains.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class min_tot_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until something assigns it, so any code that disposes through it has to test
    ''' for Nothing first. A Windows Forms component built with this container as its constructor
    ''' argument is disposed together with the container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets any method in this class whose Handles clause names one of these fields
    ''' receive that control's events, and assigning a different control to the field moves those
    ''' handlers onto it.
    ''' </summary>
    Friend WithEvents Oef22 As System.Windows.Forms.Label
    Friend WithEvents E21 As System.Windows.Forms.Label
    Friend WithEvents Oef21 As System.Windows.Forms.Label
    Friend WithEvents E15 As System.Windows.Forms.Label
    Friend WithEvents Oef15 As System.Windows.Forms.Label
    Friend WithEvents Oef13 As System.Windows.Forms.Label
    Friend WithEvents E12 As System.Windows.Forms.Label
    Friend WithEvents Oef12 As System.Windows.Forms.Label
    Friend WithEvents E11 As System.Windows.Forms.Label
    Friend WithEvents Oef11 As System.Windows.Forms.Label
    Friend WithEvents E5 As System.Windows.Forms.Label
    Friend WithEvents Oef5 As System.Windows.Forms.Label
    Friend WithEvents E4 As System.Windows.Forms.Label
    Friend WithEvents Oef4 As System.Windows.Forms.Label
    Friend WithEvents E3 As System.Windows.Forms.Label
    Friend WithEvents Oef3 As System.Windows.Forms.Label
    Friend WithEvents E2 As System.Windows.Forms.Label
    Friend WithEvents Oef2 As System.Windows.Forms.Label
    Friend WithEvents E1 As System.Windows.Forms.Label
    Friend WithEvents Oef1 As System.Windows.Forms.Label
    Friend WithEvents goed0 As System.Windows.Forms.PictureBox
    Friend WithEvents somy As System.Windows.Forms.Label
    Friend WithEvents somx As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel can hold other controls as children, so hiding or moving a panel also hides or moves
    ''' whatever it contains.
    ''' </summary>
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Friend scope makes these fields reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
End Class
