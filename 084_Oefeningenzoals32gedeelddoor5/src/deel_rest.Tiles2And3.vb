' Handles clicks on the controls lb2 and lb3 as steps in a click sequence whose position is held
' in the texts of lbTel4 and lbTel5. Each handler compares the current step text with a fixed
' list. A step it accepts moves that counter on by one and shows a g marker together with goedx.
' Any other listed step paints a different control LemonChiffon and shows f1 and foutx. lbTel4 is
' always tested first, and lbTel5 is only consulted when lbTel4 holds none of the listed values,
' so both handlers share the two counters and all the markers.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts steps "3" and "20" of either counter. Every other listed step highlights some other
    ''' control instead. If neither counter matches any listed value, the click changes nothing.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click

        ' These are exact string comparisons on the label text, so the counter must hold the bare
        ' digits; a text such as "03" or "3 " matches no branch here.
        If lbTel4.Text = "3" Then
            ' After the counter moves to "4", a second click on lb2 no longer matches "3". It
            ' falls into the "4" branch below and highlights lb13 instead of scoring again.
            lbTel4.Text = "4"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20" Then
            ' Step "20" shows g3 rather than g1, so the success marker that appears depends on
            ' which accepted step was reached.
            lbTel4.Text = "21"
            g3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then
            ' The wrong-tile branches change only one BackColor and the two error markers. The
            ' counter keeps its value, so the sequence still waits on the same step.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "14" Then
            ' Steps "7" and "14" both lead to lb1, so one control can be tied to several steps.
            ' The same pairing appears below for lb3 ("9", "16"), lb5 ("1", "12"), lb14 ("6",
            ' "15") and lb16 ("5", "18").
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            ' Step "9" highlights lb3, and lb3_Click below is the handler that accepts "9". The
            ' highlight therefore marks the control the current step expected to be clicked.
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11-" Then
            ' The match needs the text "11-" exactly, hyphen included. A counter reading "11"
            ' matches no lbTel4 branch, so the handler moves on to the lbTel5 checks.
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True


            ' tweede lijn
        ElseIf lbTel5.Text = "3" Then
            ' This branch is reached only when lbTel4 holds none of the values tested above.
            ' Example: with lbTel4 at "50" and lbTel5 at "3", a click on lb2 moves lbTel5 to "4"
            ' and shows g1. With lbTel4 at "7" instead, lb1 is highlighted and lbTel5 stays at
            ' "3".
            lbTel5.Text = "4"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "20" Then
            ' The lbTel5 branches mirror the lbTel4 ones value for value. Both counters therefore
            ' follow the same step numbering and share the g1, g3, goedx, f1 and foutx markers.
            lbTel5.Text = "21"
            g3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "9" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Accepts steps "9" and "16" of either counter. It uses the same lbTel4-first order and the
    ''' same wrong-tile highlighting as lb2_Click.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel4.Text = "9" Then
            ' Trace: with lbTel4 at "9", a click on lb3 sets it to "10" and shows g1 and goedx. A
            ' second click on lb3 then finds "10" and takes the wrong-tile branch that highlights
            ' lb10.
            lbTel4.Text = "10"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            ' Step "16" shows g2. lb2's step "20" shows g3, and the steps "3" and "9" both show
            ' g1.
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            ' Steps "3" and "20" are the ones lb2_Click accepts, so here they highlight lb2.
            ' Neither handler lists its own control among the highlights, because its own steps
            ' are its success branches.
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True


        ElseIf lbTel5.Text = "9" Then
            ' This is the same advance as the lbTel4 branch, applied to lbTel5 only when lbTel4
            ' holds no listed value. lbTel4 is left unchanged by it.
            lbTel5.Text = "10"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            ' With lbTel5 at "3", lb2 is highlighted and lbTel5 stays at "3". lb2_Click is the
            ' handler that moves it on, provided lbTel4 then holds no value that handler lists.
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "18" Then
            ' When both counters hold a value absent from this list, such as "21" after lb2's last
            ' accepted step, the click falls through every branch and changes nothing on the form.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
