' Runs word-matching exercises in which the player clicks word labels and first-half/second-half
' buttons, and each click is checked against a step counter held as label text (lbTel1 to lbTel7).
' A correct click advances that counter, hides the clicked control, shows a word in a target label
' and raises the goedx marker with one goed marker. A wrong click leaves every counter unchanged
' and shows foutx and fout1. For lbTel7 a correct voor click appends "-" to the counter and only
' then can a na click move it to the next number, so each compound is built in two ordered steps.
' The remaining handlers check the player's names before resetting all seven counters, open and
' close the author and web panels, and swap the on/off buttons.
Partial Public Class voetbalwedstrijd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides what a click on lb11a means by testing a fixed list of (counter, value) pairs; each
    ''' pair is the one step in one exercise where lb11a is the right answer.
    ''' </summary>
    Private Sub lb11a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11a.Click
        ' Branches are tried from lbTel1 through lbTel6 and the first exact text match wins, so if
        ' two counters held matching values at once, the one tested earlier takes the click.
        ' Matching is plain string equality, so a counter reading "3+" or " 3" matches no branch.
        If lbTel1.Text = "3" Then
            ' Trace: with lbTel1 at "3" the counter becomes "4", lb11a disappears, and lb3b is
            ' shown with "school". A second click would find "4", which no lb11a branch tests, so
            ' it would fall through to the error markers.
            lbTel1.Text = "4"
            lb11a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "school"
            ' Every successful branch shows exactly one of goed1 and goed2, hides the other, and
            ' always shows goedx; which of the two it shows is fixed per branch.
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb11a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "bank"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "bloem"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "web"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            lb11a.Visible = False
            ' Target labels are shared between exercises: lb3b also receives "school", "prijsje"
            ' and "kaart" here and more words in lb12a_Click, so each correct answer overwrites
            ' whatever that slot showed before.
            lb3b.Visible = True
            lb3b.Text = "wacht"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "bus"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb11a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "beleg"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "drankje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lb11a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "ballon"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "schotel"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "renner"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            lb11a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "prijsje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb11a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "weger"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "vaarder"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "speler"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            lb11a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "kaart"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "voorstelling"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "spelletje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        Else
            ' No counter is changed on a wrong click, so the same step stays pending and the
            ' correct label can still be clicked afterwards; goed markers shown earlier are left
            ' as they are.
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as lb11a_Click with its own (counter, value) list; for example, lbTel1 at "15"
    ''' becomes "16" and lb5b shows "boek".
    ''' </summary>
    Private Sub lb12a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12a.Click
        ' lbTel1 at "5" is checked before any other counter, so it wins even if, say, lbTel3 also
        ' happens to read "2".
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "vaas"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "boek"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "kraan"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            lb12a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "brug"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "huis"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb12a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "rivier"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb12a.Visible = False
            ' This is the only branch in the file that writes to lb1b.
            lb1b.Visible = True
            lb1b.Text = "gebouw"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lb12a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "briefkaart"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "rooster"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "wijzer"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            lb12a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "venster"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "kliniek"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "stoeltje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "tafel"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            lb12a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "cel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "wandeling"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            lb12a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "bewaarder"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        Else
            ' A click that matches no pair only raises the error markers; lb12a stays visible, so
            ' it can be clicked again at a later step.
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Each voor handler accepts exactly one plain-number value of lbTel7 and supplies the first
    ''' half of that step's compound in deel1.
    ''' </summary>
    Private Sub voor1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor1.Click
        If lbTel7.Text = "4" Then
            ' The trailing "-" marks "first half chosen"; every voor handler tests a bare number,
            ' so no voor button can succeed again until a na handler turns "4-" into "5".
            lbTel7.Text = "4-"
            voor1.Visible = False
            deel1.Text = "genees"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Trace of step 1: lbTel7 "1" becomes "1-" with deel1 "auto"; na9 then requires "1-", sets
    ''' lbTel7 to "2" and puts "bus" in deel2.
    ''' </summary>
    Private Sub voor2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor2.Click
        If lbTel7.Text = "1" Then
            lbTel7.Text = "1-"
            voor2.Visible = False
            deel1.Text = "auto"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor3.Click
        If lbTel7.Text = "12" Then
            lbTel7.Text = "12-"
            voor3.Visible = False
            deel1.Text = "weg"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor4.Click
        If lbTel7.Text = "8" Then
            lbTel7.Text = "8-"
            voor4.Visible = False
            deel1.Text = "potlood"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub


    Private Sub voor5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor5.Click
        If lbTel7.Text = "11" Then
            lbTel7.Text = "11-"
            voor5.Visible = False
            deel1.Text = "zand"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor6.Click
        If lbTel7.Text = "6" Then
            lbTel7.Text = "6-"
            voor6.Visible = False
            deel1.Text = "kleur"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor7.Click
        If lbTel7.Text = "5" Then
            lbTel7.Text = "5-"
            voor7.Visible = False
            deel1.Text = "vergroot"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor8.Click
        If lbTel7.Text = "14" Then
            lbTel7.Text = "14-"
            voor8.Visible = False
            deel1.Text = "vuur"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor9.Click
        If lbTel7.Text = "15" Then
            lbTel7.Text = "15-"
            voor9.Visible = False
            deel1.Text = "televisie"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' voor10 has no accepted value; every click on it shows the error markers and the button is
    ''' never hidden here.
    ''' </summary>
    Private Sub voor10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor10.Click
        foutx.Visible = True
        fout1.Visible = True
    End Sub

    Private Sub voor11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor11.Click
        If lbTel7.Text = "3" Then
            lbTel7.Text = "3-"
            voor11.Visible = False
            deel1.Text = "circus"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor12.Click
        If lbTel7.Text = "2" Then
            lbTel7.Text = "2-"
            voor12.Visible = False
            deel1.Text = "boeken"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor13.Click
        If lbTel7.Text = "9" Then
            ' Step 9 pairs with na6, which expects "9-" and puts "paard" in deel2.
            lbTel7.Text = "9-"
            voor13.Visible = False
            deel1.Text = "schommel"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor14.Click
        If lbTel7.Text = "10" Then
            lbTel7.Text = "10-"
            voor14.Visible = False
            deel1.Text = "sleutel"
            goed1a.Visible = True
            goedx.Visible = True
            ' lbTot is refreshed only at word 10 of the lbTel7 sequence, not on every correct
            ' answer.
            lbTot.Text = CStr(TotaalScore())
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor15.Click
        If lbTel7.Text = "7" Then
            lbTel7.Text = "7-"
            voor15.Visible = False
            deel1.Text = "zieken"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub voor16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor16.Click
        If lbTel7.Text = "13" Then
            lbTel7.Text = "13-"
            voor16.Visible = False
            deel1.Text = "water"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each na handler accepts only the "-" form of one step number, so it succeeds only right
    ''' after the matching voor click, and it then writes the next plain number so the next voor
    ''' button can succeed.
    ''' </summary>
    Private Sub na1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na1.Click
        If lbTel7.Text = "7-" Then
            ' Trace of step 7: voor15 turns "7" into "7-" with "zieken"; this handler then turns
            ' "7-" into "8" with "wagen" in deel2.
            lbTel7.Text = "8"
            na1.Visible = False
            deel2.Text = "wagen"
            ' The second-half marker is goed2c, while voor handlers show goed1a; both paths show
            ' goedx.
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na2.Click
        If lbTel7.Text = "2-" Then
            lbTel7.Text = "3"
            na2.Visible = False
            deel2.Text = "kast"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na3.Click
        If lbTel7.Text = "3-" Then
            lbTel7.Text = "4"
            na3.Visible = False
            deel2.Text = "tent"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na4.Click
        If lbTel7.Text = "13-" Then
            lbTel7.Text = "14"
            na4.Visible = False
            deel2.Text = "ketel"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na5.Click
        If lbTel7.Text = "6-" Then
            lbTel7.Text = "7"
            na5.Visible = False
            deel2.Text = "potloden"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na6.Click
        If lbTel7.Text = "9-" Then
            lbTel7.Text = "10"
            na6.Visible = False
            deel2.Text = "paard"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na7.Click
        If lbTel7.Text = "10-" Then
            lbTel7.Text = "11"
            na7.Visible = False
            deel2.Text = "gat"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na8.Click
        ' Step 15 is the highest the voor handlers accept, so after this sets "16" no voor handler
        ' matches and every further voor click shows the error markers.
        If lbTel7.Text = "15-" Then
            lbTel7.Text = "16"
            na8.Visible = False
            deel2.Text = "toestel"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na9.Click
        If lbTel7.Text = "1-" Then
            lbTel7.Text = "2"
            na9.Visible = False
            deel2.Text = "bus"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na10.Click
        If lbTel7.Text = "5-" Then
            lbTel7.Text = "6"
            na10.Visible = False
            deel2.Text = "glas"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na11.Click
        If lbTel7.Text = "14-" Then
            lbTel7.Text = "15"
            na11.Visible = False
            deel2.Text = "toren"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na12.Click
        If lbTel7.Text = "12-" Then
            lbTel7.Text = "13"
            na12.Visible = False
            deel2.Text = "wijzer"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na13.Click
        If lbTel7.Text = "4-" Then
            lbTel7.Text = "5"
            na13.Visible = False
            deel2.Text = "middelen"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na14.Click
        If lbTel7.Text = "8-" Then
            lbTel7.Text = "9"
            na14.Visible = False
            deel2.Text = "slijper"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na15.Click
        If lbTel7.Text = "11-" Then
            lbTel7.Text = "12"
            na15.Visible = False
            deel2.Text = "loper"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    Private Sub na16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na16.Click
        ' Like voor10, na16 has no accepted value and only shows the error markers.
        foutx.Visible = True
        fout1.Visible = True
    End Sub

    ''' <summary>
    ''' The author panel opens only while the name panel or Panel1 (the words of exercises 1 to 6)
    ''' is visible; during exercise 7 this menu item does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' Both branches open the same three controls; the name panel is tested first, and when
        ' neither panel is visible nothing happens.
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the author and info panels together with this button.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' This is a string comparison, not a numeric one: "1+", "4" and "27" all sort at or above
        ' "1", and "0" is handled by the next branch.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Starts the game only when a first name and a family name are given and the first name is
    ''' none of the listed rejected names; otherwise it shows a hint panel.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Every test is whole-text equality against one listed form, so only exact matches are
        ' rejected, and tbFam only has to be non-empty.
        If (tbNaam.Text <> "") And (tbNaam.Text <> "zot") And (tbNaam.Text <> "gek") And (tbNaam.Text <> "ezel") And (tbNaam.Text <> "x") And (tbNaam.Text <> "nar") And (tbNaam.Text <> "domoor") And (tbNaam.Text <> "dommerik") And (tbNaam.Text <> "Zot") And (tbNaam.Text <> "Gek") And (tbNaam.Text <> "Ezel") And (tbNaam.Text <> "Nar") And (tbNaam.Text <> "Domoor") And (tbNaam.Text <> "Dommerik") And (tbNaam.Text <> "xxx") And (tbNaam.Text <> "clown") And (tbNaam.Text <> "Clown") And (tbNaam.Text <> "kwibus") And (tbNaam.Text <> "Kwibus") And (tbNaam.Text <> "aap") And (tbNaam.Text <> "Aap") And (tbNaam.Text <> "kalf") And (tbNaam.Text <> "Kalf") And (tbNaam.Text <> "koe") And (tbNaam.Text <> "Koe") And (tbNaam.Text <> "geit") And (tbFam.Text <> "") Then
            ' The entered name is placed in the instruction text raad0 and, further down, in
            ' lbEv2, so both reflect the name as typed.
            raad0.Text = tbNaam.Text & ", maak van twee woorden een nieuw woord."
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            ' lbTel1 gets "1+" while the others get "0"; none of the branches in this file test
            ' "1+" or "0", so right after starting, clicks on lb11a, lb12a and the voor/na
            ' controls all show the error markers.
            lbTel1.Text = "1+"
            ' Resetting every counter here is what puts each exercise back at its first step when
            ' a new player starts.
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' On rejection nothing is reset: the name panel stays open and Raad with btOK explains
            ' the problem.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Dismisses the hint shown by a rejected start.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' With a first name already typed, focus moves to the family-name box; with an empty first
        ' name focus is left where it is.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
    Private Sub mnWebstek_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is read from tbCyrono at the moment of the click, so changing that text box
        ' changes the page that opens.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Only visibility changes here; the next open calls Navigate again with the current text of
    ''' tbCyrono.
    ''' </summary>
    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub
    ''' <summary>
    ''' Does the same three steps as mnWebstek_Click, so the button and the menu item open the same
    ''' page.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Swaps each pair so exactly one of btAan/btUit and one of aan/uit is visible after the click.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub
End Class
