' Handles clicks on the two labels lb1 and lb2 by reading the stage held in five text labels,
' lbTel1 to lbTel5, and judging each click right or wrong for that stage. Each stage is a string
' whose last digit is a step from 1 to 4 and whose leading digits mark a round. A right click
' advances that stage string, writes a fixed word into the answer label for its step (step 1 lb1a,
' step 2 lb2a, step 3 lb3a, step 4 lb4a), and shows a goed label plus goedx. Both handlers read
' and change the same lbTel labels, so a stage set by one handler is what the other checks on the
' next click. A click that matches no listed stage shows fout1 and foutx and colours the clicked
' label light sky blue, leaving every stage unchanged.
Partial Public Class spiegelbeeldwoorden_auditief
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one If/ElseIf chain over lbTel1, then lbTel2, lbTel3, lbTel4 and lbTel5, so only the
    ''' first counter whose text equals a listed stage is changed. Later counters are not examined,
    ''' even if they also hold a listed value. Matches are exact string comparisons, so "04" or " 4"
    ''' would not match "4".
    ''' </summary>
    Private Sub lb2_Click(sender As System.Object, e As System.EventArgs) Handles lb2.Click
        ' Stages 1, 41 and 91 of lbTel1 are step 1. The last digit rises by one, the word goes
        ' into lb1a, and goed1 marks the click as right.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' Worked case: lbTel1 "1" plus a click on lb2 gives lbTel1 "2" and lb1a "lig". The
            ' next accepted click for lbTel1 is then on lb1, whose chain handles "2".
            lb1a.Text = "lig"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            lb1a.Text = "let"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            lb1a.Text = "lot"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3a.Text = "nep"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            lb3a.Text = "mot"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            lb3a.Text = "mug"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "31"
            lb4a.Text = "sol"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "41"
            lb4a.Text = "kil"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "61"
            lb4a.Text = "tam"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "81"
            lb4a.Text = "tak"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            lb1a.Text = "niet"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            lb1a.Text = "mier"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            lb3a.Text = "pook"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            lb3a.Text = "maan"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            lb3a.Text = "rood"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "21"
            lb4a.Text = "peer"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "31"
            lb4a.Text = "meel"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "51"
            lb4a.Text = "riep"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "71"
            lb4a.Text = "room"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            ' "94" becomes "101". No branch in either handler lists "101" for lbTel2, so later
            ' clicks on lb1 or lb2 for that counter end in the error branch.
            lbTel2.Text = "101"
            lb4a.Text = "meen"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lb1a.Text = "soep"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            lb1a.Text = "roet"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "32" Then
            ' A step 2 stage handled by lb2 rather than lb1. It fills lb2a and shows goed2, the
            ' same as the step 2 branches in lb1_Click.
            lbTel3.Text = "33"
            lb2a.Text = "muil"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb3a.Text = "nijp"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            lb3a.Text = "moen"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            lb3a.Text = "geut"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            lb3a.Text = "guit"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            ' Step 4 of the first round: "4" rolls over to "11", so lbTel3 enters round two at
            ' step 1.
            lbTel3.Text = "11"
            lb4a.Text = "keur"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "51"
            lb4a.Text = "luik"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "91"
            lb4a.Text = "loek"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            lb1a.Text = "soep"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            lb1a.Text = "niet"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            lb1a.Text = "nijp"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            lb2a.Text = "meel"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            lb2a.Text = "lot"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lb3a.Text = "tak"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "41"
            lb4a.Text = "geut"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "61"
            lb4a.Text = "mug"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "81"
            lb4a.Text = "room"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "101"
            lb4a.Text = "riep"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            lb1a.Text = "mier"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            lb1a.Text = "moen"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            lb1a.Text = "meen"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            lb1a.Text = "guit"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            lb3a.Text = "luik"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            lb3a.Text = "kil"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            lb3a.Text = "muil"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "51"
            lb4a.Text = "let"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "61"
            lb4a.Text = "maan"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "81"
            lb4a.Text = "sol"
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' No counter held a stage that lb2 answers. The error labels are shown and lb2 turns
            ' light sky blue, while every lbTel text stays as it was, so the same stage remains
            ' open to a click on the other label. Nothing in this handler hides the error labels
            ' or restores the colour.
            fout1.Visible = True
            foutx.Visible = True
            lb2.BackColor = Color.LightSkyBlue
        End If
    End Sub
    ''' <summary>
    ''' Mirrors lb2_Click over the same counters in the same order, but accepts the stages that lb2
    ''' does not. Worked case: lbTel1 "2" becomes "3" and lb2a gets "gil", after lb2 has moved
    ''' lbTel1 from "1" to "2".
    ''' </summary>
    Private Sub lb1_Click(sender As System.Object, e As System.EventArgs) Handles lb1.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2a.Text = "gil"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            lb2a.Text = "tel"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            lb2a.Text = "tol"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            lb3a.Text = "los"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            lb3a.Text = "lik"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            lb3a.Text = "mat"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            lb3a.Text = "kat"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            ' Step 4 of lbTel1 here rolls "14" to "21", "64" to "71" and "84" to "91", filling
            ' lb4a and showing goed3.
            lbTel1.Text = "21"
            lb4a.Text = "pen"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "71"
            lb4a.Text = "tom"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "91"
            lb4a.Text = "gum"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            lb2a.Text = "leeg"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            lb2a.Text = "tien"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            lb2a.Text = "riem"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            lb3a.Text = "reep"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            lb3a.Text = "pier"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            ' An explicit wrong answer for lbTel2 "53" that gives the same result as the final
            ' Else. Because it ends the chain, lb1 never reaches the lbTel4 "53" or lbTel5 "53"
            ' branches below while lbTel2 holds "53". lb2 is the label that moves lbTel2 on from
            ' "53".
            fout1.Visible = True
            foutx.Visible = True
            lb1.BackColor = Color.LightSkyBlue
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            lb3a.Text = "moor"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            lb3a.Text = "neem"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            ' First-round step 4: "4" rolls over to "11", the same pattern as lbTel3 and lbTel4
            ' below.
            lbTel2.Text = "11"
            lb4a.Text = "koop"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "61"
            lb4a.Text = "naam"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "91"
            lb4a.Text = "door"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            lb1a.Text = "luim"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lb2a.Text = "poes"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            lb2a.Text = "toer"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lb3a.Text = "reuk"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            lb3a.Text = "kuil"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            lb3a.Text = "koel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "21"
            lb4a.Text = "pijn"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "61"
            lb4a.Text = "noem"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "71"
            lb4a.Text = "teug"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "101"
            lb4a.Text = "tuig"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            lb1a.Text = "tol"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            lb2a.Text = "poes"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            lb2a.Text = "tien"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            lb2a.Text = "pijn"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            lb3a.Text = "teug"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            lb3a.Text = "gum"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            lb3a.Text = "moor"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            lb3a.Text = "pier"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "11"
            lb4a.Text = "kat"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "21"
            lb4a.Text = "leeg"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            lb2a.Text = "riem"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            lb2a.Text = "noem"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            lb2a.Text = "neem"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            lb2a.Text = "tuig"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            lb3a.Text = "tel"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            lb3a.Text = "naam"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            lb3a.Text = "los"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "11"
            lb4a.Text = "kuil"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "21"
            lb4a.Text = "lik"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "31"
            lb4a.Text = "luim"
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' No counter held a stage that lb1 answers. The error labels are shown and lb1 turns
            ' light sky blue, with no stage advanced, so the learner can still answer the same
            ' stage correctly afterwards.
            fout1.Visible = True
            foutx.Visible = True
            lb1.BackColor = Color.LightSkyBlue
        End If
    End Sub

End Class
