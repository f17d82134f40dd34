' Hides the correct-answer feedback shortly after it appears and asks the player, by name, to
' click the units digit. A help button fills two sets of labels with the numbers 1 to 10 and the
' tens 20 to 100.
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form

    Private Sub Timer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1000.Tick
        ' Switching the timer off first makes each start give exactly one tick.
        Timer1000.Enabled = False
        ' The label text is compared numerically through implicit conversion, so "31" passes and
        ' "30" does not.
        If goed1.Visible = True And lbTel1.Text > 30 Then
            goed1.Visible = False
            KlikX.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de eenheden."
        ElseIf goed1.Visible = True And lbTel3.Text <> 0 Or goed1.Visible = True And lbTel4.Text <> 0 Then
            goed1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de eenheden."
        End If
    End Sub

    Private Sub btHulp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHulp.Click
        ' Both label sets get the same values.
        lb101.Text = "1"
        lb102.Text = "2"
        lb103.Text = "3"
        lb104.Text = "4"
        lb105.Text = "5"
        lb106.Text = "6"
        lb107.Text = "7"
        lb108.Text = "8"
        lb109.Text = "9"
        lb110.Text = "10"
        lb120.Text = "20"
        lb130.Text = "30"
        lb140.Text = "40"
        lb150.Text = "50"
        lb160.Text = "60"
        lb170.Text = "70"
        lb180.Text = "80"
        lb190.Text = "90"
        lb200.Text = "100"
        lb1.Text = "1"
        lb2.Text = "2"
        lb3.Text = "3"
        lb4.Text = "4"
        lb5.Text = "5"
        lb6.Text = "6"
        lb7.Text = "7"
        lb8.Text = "8"
        lb9.Text = "9"
        lb10.Text = "10"
        lb20.Text = "20"
        lb30.Text = "30"
        lb40.Text = "40"
        lb50.Text = "50"
        lb60.Text = "60"
        lb70.Text = "70"
        lb80.Text = "80"
        lb90.Text = "90"
        lb100.Text = "100"
    End Sub

End Class
