' Menu and button handlers of a Windows Forms form that mark one of nine labels. Each numbered
' menu item writes "1+" into the label with the same number and "0" into the other eight, so after
' any such click exactly one label shows "1+". The handlers share no state beyond the label texts
' and may be clicked in any order; the most recent click decides which label holds "1+". Two
' further handlers end the program.
Imports System.Data.SqlServerCe.SqlCeConnection
Imports System.Data.SqlServerCe.SqlCeCommand
Imports System.Data.SqlServerCe.SqlCeDataAdapter
Imports System.Data.SqlServerCe.SqlCeDataReader
Imports System.Media ' voor geluid 
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form


#Region "Menu's" 'mensen die testen, gaan het niet merken dat bij deze oefening maar één getal tegelijk verschijnt.

    ''' <summary>
    ''' All nine labels are written, not just the chosen one, so that a "1+" left by an earlier
    ''' click on another item is cleared; for example, clicking mn4 and then mn1 leaves lbTel4 at
    ''' "0" and lbTel1 at "1+".
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click

        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub

    ''' <summary>
    ''' Same pattern for every item: mnN puts "1+" in lbTelN and "0" elsewhere, so adding a tenth
    ''' label means resetting it in every handler as well.
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
    End Sub

    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
    End Sub

    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "1+"
        lbTel9.Text = "0"
    End Sub
    ''' <summary>
    ''' Last of the nine selectors; the single "1+" now sits on lbTel9.
    ''' </summary>
    Private Sub mn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn9.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "1+"
    End Sub
    ''' <summary>
    ''' End terminates the whole application at once rather than closing this form the usual way, so
    ''' code that would normally run on closing does not run.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    ''' <summary>
    ''' The button gives the same immediate exit as the Stop menu item.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub


#End Region

End Class
