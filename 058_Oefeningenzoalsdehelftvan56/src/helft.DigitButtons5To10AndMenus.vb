' Checks answers for the digit buttons 5 to 10, and handles the form's menu items and side panels.
' The digit handlers follow the same scheme as those for 2 to 4. Each tests lbTel1 first and then
' some of the other counters, fills one answer label and moves the matching counter to its next
' code, or else shows fout1, f1 and foutx. The handlers for mn1 to mn4 and the name check on
' btSluit put the start value "1+" into a counter. The remaining handlers toggle panels, open the
' page named in tbCyrono in Cyrono, start ProcessRapport or end the program.
Partial Public Class helft
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' lbTel1 to lbTel4 hold step codes. Each answer handler compares them with the codes where its
    ''' digit is the right answer. On a match it fills the answer label and moves the code to the
    ''' next step.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Labels are tested in order, lbTel1 first, and the first matching branch wins. If several
        ' labels hold listed codes at once, reordering the branches changes which step gets
        ' answered.
        If lbTel1.Text = "32" Then
            ' Trace for the codes from "31": Klik10 fills fac1 with 10, this 5 fills fac2 at "32",
            ' and Klik2 answers "33" and "34", which leaves "35".
            lbTel1.Text = "33"
            fac2.Text = "5"
            ' These handlers only ever make pictures visible; none of them hides one.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "112" Then
            ' Trace: Klik10 answers "111", this 5 answers "112", and Klik2 answers "113" and
            ' "114", which rolls to "121".
            lbTel1.Text = "113"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True


            'twee cijferige getallen
        ElseIf lbTel1.Text = "83" Then
            ' A 5 answers both "83" and "84", filling prod1t and then prod3t, so two clicks on
            ' this button take the counter from "83" to "85".
            lbTel1.Text = "84"
            prod1t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            prod3t.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "134"
            prod1t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "134" Then
            ' Codes are not consecutive: 134 goes to 141 here. A changed target must still equal a
            ' code that some handler tests for, or that step can never be answered.
            lbTel1.Text = "141"
            ' Trace for the codes from "131": Klik10 fills fac1, and Klik2 fills fac2 at "132".
            ' This button then answers "133" and "134".
            prod3t.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            ' Trace: "121" takes 3 in Klik3 and this 5 takes "131". The codes from "141" onward
            ' are answered by Klik2.
            lbTel2.Text = "141"
            e0.Text = "5"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            ' The lbTel2 t0 steps in Klik2, Klik3 and Klik4 show g1, but "81" shows g2 here.
            lbTel2.Text = "82"
            t0.Text = "5"
            g2.Visible = True
            goedx.Visible = True

            'maal 20
        ElseIf lbTel4.Text = "152" Then
            ' Trace: Klik2 fills t0 at "151", and this 5 fills e0 at "152" and moves the counter
            ' to "161".
            lbTel4.Text = "161"
            e0.Text = "5"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "192" Then
            ' Trace: Klik4 fills t0 at "191" and shows g2, and this 5 fills e0 at "192" and shows
            ' g3, leaving "201".
            lbTel4.Text = "201"
            e0.Text = "5"
            g3.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
               f1.Visible = True
               foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same scheme for the digit 6. Its lbTel3 steps fill both the division labels and the product
    ''' labels.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        'enkel cijferige getallen
        If lbTel1.Text = "1" Then
            ' Trace for the codes from "1": this 6 fills fac1, Klik3 fills fac2 at "2", and Klik2
            ' takes "3" and "4", leaving "5".
            lbTel1.Text = "2"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' lbTel3 step 1 fills deel1t, and this button is right for it at "21", "41", "51" and
            ' "91".
            lbTel3.Text = "22"
            deel1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            deel1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            deel2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            deel1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            deel1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" Then
            ' Trace for the codes from "51": this 6 answers "51", Klik3 answers "53" and Klik2
            ' answers "56". A 6 answers "57", Klik3 answers "58", and a 6 answers "59", which
            ' rolls to "61".
            lbTel3.Text = "61"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "97"
            deel2e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "102" Then
            lbTel4.Text = "111"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "171"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
               f1.Visible = True
               foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The digit 7 is right at two consecutive lbTel1 codes, "71" and "72", so two clicks fill fac1
    ''' and then fac2. Its lbTel3 codes fill prod2e and prod3e, and its lbTel4 codes fill e0.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            fac1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "78"
            prod2e.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" Then
            ' Trace for the codes from "71": Klik8 answers "71", Klik4 answers "73" and "76", and
            ' a 7 answers "77". Klik4 answers "78", and a 7 answers "79", which rolls to "81".
            lbTel3.Text = "81"
            prod3e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            prod2e.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "89" Then
            lbTel3.Text = "91"
            prod3e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "122" Then
            ' Trace: Klik4 fills t0 at "121", and this 7 fills e0 at "122" and moves the counter
            ' to "131".
            lbTel4.Text = "131"
            e0.Text = "7"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "141"
            e0.Text = "7"
            g2.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
               f1.Visible = True
               foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The digit 8 answers the first step of four lbTel1 exercises, filling fac1, and of two lbTel3
    ''' exercises, filling deel1t. It also answers four later lbTel3 steps and the e0 step of two
    ''' lbTel4 exercises.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            deel1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            deel2e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            deel1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            prod2e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "99" Then
            ' Trace for the codes from "91": Klik6 answers "91", Klik3 answers "93", Klik6 answers
            ' "96", an 8 answers "97", Klik3 answers "98", and an 8 answers "99". The roll gives
            ' the three-digit "101", which is still compared as text.
            lbTel3.Text = "101"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            deel2e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "142" Then
            lbTel4.Text = "151"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "191"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
               f1.Visible = True
               foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The digit 9 is right at "91" and again at "92", so two clicks fill fac1 and fac2 of that
    ''' exercise. It also fills fac1 at "51", "121" and "181", and both product labels at "183" and
    ''' "184".
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            prod1t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "184" Then
            ' "183" and "184" both take 9 here, filling prod1t and then prod3t. The roll leaves
            ' "191", where Klik6 expects 6 for fac1.
            lbTel1.Text = "191"
            prod3t.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            prod2e.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "71"
            prod3e.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "191"
            e0.Text = "9"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            ' Trace: Klik2 fills t0 at "111", and this 9 fills e0 at "112". The counter moves to
            ' "121", where Klik4 expects 4.
            lbTel4.Text = "121"
            e0.Text = "9"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "172" Then
            lbTel4.Text = "181"
            e0.Text = "9"
            g2.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
               f1.Visible = True
               foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The digit 10 only answers lbTel1 steps and always fills fac1. At any other step it counts as
    ''' wrong.
    ''' </summary>
    Private Sub Klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik10.Click
        ' After "31", "81", "111", "131" or "151" the counter holds the x2 code, whose fac2 answer
        ' comes from Klik5 or Klik2.
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152"
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else : fout1.Visible = True
               f1.Visible = True
               foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' auteurspanel and btSluiten are always shown and hidden together.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Accepts only a non-empty first name that is not in this word list, plus a non-empty
        ' surname. The comparison is exact and case-sensitive, which is why capitalised forms are
        ' listed separately.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' A valid entry hides the name panel and its button, which ends the name entry.
            btSluit.Visible = False
            naampanel.Visible = False
            ' The answer handlers react only to the exact codes they list, so this start value
            ' decides which handler can answer first.
            lbTel1.Text = "1+"
            ' lbEv2 shows the first name followed by " !". The surname is checked for being
            ' non-empty but is not used here.
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' A rejected entry keeps the name panel open and shows the hint Raad with its OK
            ' button.
            btOK.Visible = True
            Raad.Visible = True

        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the surname box only when a first name is present; otherwise it stays
        ' where it was.
        If tbNaam.Text <> "" Then
            ' Focus moves to tbFam so that the surname can be typed next once the hint is closed.
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' This handler and webstek_Click both navigate to whatever tbCyrono holds, so that text
        ' box sets the site for both.
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button and webpanel are shown together, and btCyronoStop_Click hides both
        ' again.
        btCyronoStop.Visible = True
        webpanel.Visible = True

    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' The button pair and the aan/uit pair swap together, so after either click exactly one of
    ''' each pair is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Starts whatever ProcessRapport is configured with; Start throws if its StartInfo has no
        ' file name.
        ProcessRapport.Start()
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' The other three counters are set to "0", a code that none of these answer handlers
        ' tests. Only lbTel1 can then match, so the order in which the handlers test the counters
        ' no longer matters.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        ' As in mn1_Click, but lbTel2 gets the start value and the other counters are set to "0".
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once from the menu; btStop_Click does the same from a button.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
End Class
