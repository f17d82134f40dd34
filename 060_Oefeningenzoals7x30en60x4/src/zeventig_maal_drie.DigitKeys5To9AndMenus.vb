' Checks each press of digit keys 5 to 9 against a step counter held as text in one of four
' labels, lbTel1 to lbTel4, one per exercise set. A correct digit moves that counter on by one,
' writes the digit into an answer label and shows the correct markers. A wrong digit leaves every
' counter unchanged and shows the error markers. The counters therefore act as a shared state
' machine: a given step string is accepted by only one digit across all key handlers. The
' remaining handlers manage the name entry that starts set 1, the menus, the author and web
' panels, an on/off toggle, the report process and quitting.
Imports System.Data.SqlServerCe
Partial Public Class zeventig_maal_drie
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Finds the first counter whose text is a step that expects a 5, moves it to the next step,
    ''' puts "5" in that step's answer label, and shows a correct marker plus goedx. For example,
    ''' lbTel2 "21" becomes "22", fac1 shows 5, and goed1 and goedx appear.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' The tests run in a fixed order, lbTel2 then lbTel3 then lbTel4, and only the first match
        ' is acted on. Normally only one counter is active at a time, so the order only matters if
        ' two counters hold matching steps at once.
        If lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            prod1t.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            prod2h.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            prod1t.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            prod2h.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            prod1e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            prod2t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            prod1e.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            prod2t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            fac1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            fac2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            prod1e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            prod2h.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            prod1e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            prod2h.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "211" Then
            lbTel4.Text = "212"
            d0.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "221" Then
            lbTel4.Text = "222"
            d0.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "152" Then
            lbTel4.Text = "153"
            h0.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "163"
            h0.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "202" Then
            lbTel4.Text = "203"
            h0.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "272" Then
            lbTel4.Text = "273"
            h0.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            ' The counter is not advanced, so the same step is still waiting and the learner can
            ' try another key. All three error markers are shown whichever set is active, and this
            ' handler never hides them again. No branch tests "1+", so pressing a key while a set
            ' is still at "1+" also ends up here.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Uses the same step-matching scheme as Klik5, but also checks lbTel1 first. The checks then
    ''' run through lbTel2, lbTel3 and lbTel4.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' For example, a 6 pressed at lbTel1 step "1" moves it to "2" and fills fac2. The next
        ' digit is then handled by whichever key handler tests step "2".
        If lbTel1.Text = "1" Then '<--- blad/groen (ev1)
            lbTel1.Text = "2"
            fac2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then '<--- blad/groen (ev2)
            lbTel1.Text = "42"
            fac2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then '<--- blad/groen (ev3)
            lbTel1.Text = "93"
            prod1t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then '<--- blad/groen (ev4)
            lbTel1.Text = "95"
            prod2h.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            prod1e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            prod2t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then '<--- zwart/rood (ev1)
            lbTel2.Text = "42"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then '<--- zwart/rood (ev2)
            lbTel2.Text = "52"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then '<--- zwart/rood (ev3)
            lbTel2.Text = "73"
            prod1t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then '<--- zwart/rood (ev4)
            lbTel2.Text = "75"
            prod2h.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then '<--- Product 1 E
            lbTel2.Text = "44"
            prod1e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then '<--- Product 2 T
            lbTel2.Text = "46"
            prod2t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then '<--- Product 1 E
            lbTel2.Text = "64"
            prod1e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then '<--- Product 2 T
            lbTel2.Text = "66"
            prod2t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then '<--- wit/zwart (ev1) (5+1=6)
            lbTel3.Text = "3"
            fac2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then '<--- wit/zwart (ev2)
            lbTel3.Text = "22"
            fac1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then '<--- blad/groen (deeltal)
            lbTel4.Text = "92"
            d0.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then '<--- zwart/rood (delers)
            lbTel4.Text = "23"
            h0.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "241" Then '<--- wit/zwart (deeltal)
            lbTel4.Text = "242"
            d0.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "212" Then '<--- wit/zwart (delers)
            lbTel4.Text = "213"
            h0.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "282" Then '<--- wit/zwart (delers)
            lbTel4.Text = "283"
            h0.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        Else
            ' Wrong digit: the counters keep their values, and the three error markers are shown.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True

        End If
    End Sub


    ''' <summary>
    ''' Applies the step scheme to the digit 7. The tests run through lbTel1, lbTel2, lbTel3 and
    ''' lbTel4 in that order, and only the first match is acted on.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            fac2.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            fac2.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            prod1t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            prod2h.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            prod1e.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "76"
            prod2t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            fac1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            prod1t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            prod2h.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            fac1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            fac1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            fac2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            d0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            h0.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "291" Then
            lbTel4.Text = "292"
            d0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True


        Else
            ' No counter expects a 7 at its current step, so nothing advances and the error
            ' markers appear.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Applies the step scheme to the digit 8. Some product steps sit two apart: lbTel1 "3" becomes
    ''' "4" filling prod1e, and "5" becomes "6" filling prod2t. The steps in between belong to other
    ''' digit keys.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            prod1e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            prod2t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            prod1e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            prod2t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            prod1e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            prod2t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            prod2h.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            prod2h.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            h0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            h0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "133"
            h0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "142" Then
            lbTel4.Text = "143"
            h0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "232" Then
            lbTel4.Text = "233"
            h0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        Else
            ' Same failure path as the other keys, and no counter changes.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True

        End If
    End Sub


    ''' <summary>
    ''' Applies the step scheme to the digit 9, which has the fewest accepted steps. For example,
    ''' lbTel3 "74" becomes "75" with 9 in prod1e.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            fac2.Text = "9"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            prod1e.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77"
            prod2h.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "172" Then
            lbTel4.Text = "173"
            h0.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            ' Any other state counts as a wrong 9, and the error markers are shown.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True

        End If
    End Sub


    ''' <summary>
    ''' Opens the author panel together with its close button. btSluiten_Click_1 hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the author panel and its button together, undoing mnAuteur_Click.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' Checks the name entry before set 1 starts. It needs a non-empty first name that is not in a
    ''' fixed list of rejected words, and a non-empty family name.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Every comparison is evaluated because And does not short-circuit, and capitalised
        ' variants of the rejected words are listed as separate tests. For example, a valid first
        ' name with an empty family name fails, and the hint is shown.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False

            ' Sets lbTel1 to "1+", marking set 1 as chosen. lbTel2 to lbTel4 are not reset here,
            ' unlike in mn_Click.
            lbTel1.Text = "1+"

            ' Greets the learner by first name, for example "Anna" is shown as "Anna !".
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' A rejected entry leaves the name panel open and shows the hint Raad with btOK to
            ' dismiss it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Dismisses the hint shown by btSluit_Click. The family-name box gets focus only when a first
    ''' name was typed, since the rejection must then have come from the family name or the word
    ''' list.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click

        ' The address is read from tbCyrono at click time, so changing that text changes the page
        ' shown.
        Cyrono.Navigate(tbCyrono.Text)
        ' Shows the web panel and its stop button together. btCyronoStop_Click hides both.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Does the same as mnWebstek_Click from a second control, and also reads the address from
    ''' tbCyrono at click time.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Together with btUit_Click, keeps a two-state toggle. Showing btUit and uit while hiding
    ''' btAan and aan marks the "on" state.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click

        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub
    ''' <summary>
    ''' Reverses btAan_Click, so that only one button and one of aan/uit is visible at a time,
    ''' provided they start that way.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click

        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click

        ' Starts the external program set up in ProcessRapport's StartInfo. The handler itself
        ' passes no arguments.
        ProcessRapport.Start()

    End Sub
    ''' <summary>
    ''' Menu item N sets its counter lbTelN to "1+", which Timer100 reads as the start of set N, and
    ''' the other counters to "0".
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click
        ' The two arrays are index-aligned, so menu(i) selects set i+1 and tellers(i) is its
        ' counter.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4}
        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4}
        For i As Integer = 0 To 3
            ' Compares each menu item with sender by reference. For example, clicking mn3 leaves
            ' the counters "0", "0", "1+", "0".
            tellers(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub
    ''' <summary>
    ''' Serves both the stop menu item and btStop. The End statement stops the whole application
    ''' immediately rather than closing just this form.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub
End Class
