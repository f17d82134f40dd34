' Runs a sentence drill. Each slot has a wrong-word label (lb1 to lb10), and slots 1 to 4 also
' have a right-answer label (lb1a to lb4a). A wrong click paints its label LightSkyBlue, shows
' fout0 and foutx, and writes a hint into raad4a and raad4b, chosen by the text in lbTel1 or
' lbTel2. A right click moves the matching counter on one slot, paints the word label
' LemonChiffon, turns the answer label red and shows goed1 or goed2 with goedx. Every handler
' reads lbTel1 before lbTel2, so when both counters match, only lbTel1 is used.
Partial Public Class pv_vt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wrong-word click for slot 1. It never changes either counter, so the pupil stays on the same
    ''' sentence and can try again. Repeating the click just writes the same hint again. The hint is
    ''' the past-tense form in raad4a followed by the rest of the question in raad4b. For example,
    ''' with lbTel1 = "11-" it reads "Wachtte" / "opa ?".
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click

        ' The drill's position is kept only in the text of lbTel1 and lbTel2, and every branch
        ' compares that text as an exact string. Sentence slot N is "N" in the first set, "1N" in
        ' the second and "2N" in the third. Only slot 1 of the later sets carries a trailing dash
        ' ("11-", "21-"), so a counter holding "11" or "21" matches no branch and a click does
        ' nothing.
        If lbTel1.Text = "1" Then
            ' lb1 turns LightSkyBlue on a wrong click and LemonChiffon on a right one, so its
            ' colour shows the latest outcome for slot 1.
            lb1.BackColor = Color.LightSkyBlue
            ' fout0 and foutx are only ever made visible in this file and never hidden, so after
            ' the first wrong click they stay shown through every later click these handlers
            ' process.
            fout0.Visible = True
            ' raad4a and raad4b are overwritten together on each wrong click, so only the hint for
            ' the latest wrong word shows; right clicks leave both untouched, so the last hint
            ' stays on screen after the counter moves on.
            raad4a.Text = "Raakten"
            raad4b.Text = "twee mensen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' Same four effects as the first branch, with only the hint text different, so
            ' changing the wrong-click feedback means editing every branch in all ten handlers.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wachtte"
            raad4b.Text = "opa ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "21-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Deelde"
            raad4b.Text = "broertje ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' This branch runs only when lbTel1 holds none of "1", "11-" or "21-". For example,
            ' lbTel1 = "5" with lbTel2 = "1" shows "Schreeuwden" / "de kinderen ?", but lbTel1 =
            ' "1" with the same lbTel2 takes the first branch instead.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schreeuwden"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ontdekte"
            raad4b.Text = "Columbus ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "21-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Betichtte"
            raad4b.Text = "die vrouw ?"
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 2. Unlike slot 1, its keys carry no dash: "2", "12" and "22" are
    ''' checked in lbTel1 and then in lbTel2. When neither counter holds one of these values, the
    ''' click changes nothing on screen.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click

        ' With lbTel1 = "12", a click here shows "Werkte" / "mijn zus ?". The same slot gives a
        ' different hint in each set of ten.
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Haastten"
            raad4b.Text = "de broertjes ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werkte"
            raad4b.Text = "mijn zus ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Landde"
            raad4b.Text = "het vliegtuig ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 = "2", with lbTel1 outside "2", "12" and "22", gives "Speldde" / "hij ?".
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Speldde"
            raad4b.Text = "hij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verplichtte"
            raad4b.Text = "de leraar ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verwittigde"
            raad4b.Text = "iemand ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 3, which becomes reachable once lb2a has moved a counter to "3",
    ''' "13" or "23". With lbTel1 = "23" it shows "Kleedden" / "jullie ?". With lbTel1 = "7" and
    ''' lbTel2 = "13" it falls through to the lbTel2 checks and shows "Vergiste" / "u ?".
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zuchtte"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Smaakte"
            raad4b.Text = "de soep ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Kleedden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Raadde"
            raad4b.Text = "mijn vriend ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergiste"
            raad4b.Text = "u ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ontmoetten"
            raad4b.Text = "die tweelingen ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 4. Once lb4a has moved lbTel1 from "4" to "5", another click here
    ''' no longer matches lbTel1. If lbTel2 then holds "4", "14" or "24", the click shows that
    ''' counter's hint rather than doing nothing.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click

        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Snapte"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Rustten"
            raad4b.Text = "we ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schrobde"
            raad4b.Text = "moeder ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            ' lbTel2 = "24" gives "Bedoelden" / "jullie ?". Several slots share raad4b texts such
            ' as "jullie ?", so raad4b alone does not identify the slot.
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Luisterden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergrootten"
            raad4b.Text = "wij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bedoelden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 5. In this file, lb4a is the handler that sets the counters to
    ''' "5", "15" and "25", so this is the word label that reacts after the fourth right answer of a
    ''' set.
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Misten"
            raad4b.Text = "wij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Kostte"
            raad4b.Text = "dat cadeau ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Droomde"
            raad4b.Text = "jij ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Brandden"
            raad4b.Text = "onze kachels ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Mislukten"
            raad4b.Text = "zijn proeven ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verwachtte"
            raad4b.Text = "de kleuter ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 6, keyed on "6", "16" and "26". For example, lbTel1 = "16" shows
    ''' "Zwierf" / "die man ?" and lbTel1 = "26" shows "Bood" / "oom ?".
    ''' </summary>
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click

        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vond"
            raad4b.Text = "u ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zwierf"
            raad4b.Text = "die man ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bood"
            raad4b.Text = "oom ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zaten"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Overtrad"
            raad4b.Text = "die chauffeur ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begoot"
            raad4b.Text = "hij ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 7. As in every lbN handler, the six tests form one If/ElseIf
    ''' chain, so the first match ends it and at most one hint is written per click.
    ''' </summary>
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click

        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zong"
            raad4b.Text = "die ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sloot"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bleven"
            raad4b.Text = "de kleuters ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "7" Then
            ' lbTel2 = "7", with lbTel1 not at a slot-7 value, shows "Vroeg" / "Jan ?".
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vroeg"
            raad4b.Text = "Jan ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Overwonnen"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verbond"
            raad4b.Text = "de dokter ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 8, keyed on "8", "18" and "28". The comparisons are exact strings,
    ''' so a counter holding "08" or " 8" would match no branch.
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click

        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Keken"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wierpen"
            raad4b.Text = "de vissers ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vochten"
            raad4b.Text = "die bengels ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Trof"
            raad4b.Text = "zijn pijl ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Besloten"
            raad4b.Text = "de buren ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' lbTel2 = "28" shows "Verkozen" / "de kleuters ?". The same raad4b text also appears
            ' for lbTel1 = "27" in lb7, so one hint tail can come from different slots.
            raad4a.Text = "Verkozen"
            raad4b.Text = "de kleuters ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 9. With lbTel1 = "19" the hint reads "At" / "Joris ?"; with lbTel1
    ''' outside the slot-9 keys and lbTel2 = "29" it reads "Verzonden" / "mijn ouders ?".
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Leden"
            raad4b.Text = "veel mensen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "At"
            raad4b.Text = "Joris ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Gaf"
            raad4b.Text = "de gangster ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Floten"
            raad4b.Text = "die kinderen ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Versprak"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verzonden"
            raad4b.Text = "mijn ouders ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Wrong-word click for slot 10. The lbTel2 keys are the same strings as lbTel1's, so a click
    ''' with lbTel1 = "20" always shows "Wonnen" / "wij ?", whatever lbTel2 holds.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click

        ' Slot 10 is the last of each set of ten: "10", "20" and "30" are the final values of each
        ' counter's sets.
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schoten"
            raad4b.Text = "de jagers ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wonnen"
            raad4b.Text = "wij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sneed"
            raad4b.Text = "kleine Wim ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "10" Then
            ' Reached only when lbTel1 is not "10", "20" or "30". For example, lbTel2 = "30" then
            ' shows "Verdwenen" / "de tennisballen ?".
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Traden"
            raad4b.Text = "Sint en Piet ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Genoten"
            raad4b.Text = "de bejaarden ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verdwenen"
            raad4b.Text = "de tennisballen ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Right answer for slot 1. It moves the counter one step within the same set and drops the
    ''' dash, e.g. "11-" becomes "12". After that, the next click is judged by the "12" branches of
    ''' lb2 and lb2a.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click

        ' The branch order matches lb1's, so the counter that chose the wrong-word hint is the
        ' same counter this click advances.
        If lbTel1.Text = "1" Then
            ' The counter is set before the colours change. This handler reads it only once at the
            ' top, so the new value takes effect from the next click on.
            lbTel1.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            ' No handler in this file resets lb1a's ForeColor, so once slot 1 is answered in one
            ' set the label stays red for the later sets as well.
            lb1a.ForeColor = Color.Red
            ' goed1 is shown for odd slots (1, 3) and goed2 for even slots (2, 4). Nothing here
            ' hides the other image, or the fout0 and foutx images set by an earlier wrong click.
            goed1.Visible = True
            ' goedx appears with every right answer in this file, while the choice between goed1
            ' and goed2 follows the slot number.
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21-" Then
            lbTel1.Text = "22"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' lbTel2 advances only when lbTel1 holds none of "1", "11-" or "21-". For example,
            ' lbTel1 = "3" and lbTel2 = "1" makes lbTel2 "2" and leaves lbTel1 at "3".
            lbTel2.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" Then
            lbTel2.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21-" Then
            ' "21-" becomes "22", so the third set of lbTel2 continues at slot 2. There, a wrong
            ' lb2 click takes the "22" branch and shows "Verwittigde" / "iemand ?".
            lbTel2.Text = "22"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Right answer for slot 2, which shows goed2 rather than goed1. As in lb1a, the tests form one
    ''' If/ElseIf chain, so at most one counter moves per click.
    ''' </summary>
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click

        ' Slot 2 follows the same scheme. "2", "12" and "22" become "3", "13" and "23", handing
        ' the next click over to the lb3 branches.
        If lbTel1.Text = "2" Then
            ' After this, a second lb2a click finds lbTel1 at "3", which matches none of its keys.
            ' It then moves lbTel2 instead, but only if lbTel2 holds "2", "12" or "22".
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Right answer for slot 3, which shows goed1 as slot 1 does. For example, lbTel2 = "13", with
    ''' lbTel1 outside "3", "13" and "23", becomes "14" and hands the next click to lb4's "14"
    ''' branch.
    ''' </summary>
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click

        If lbTel1.Text = "3" Then
            ' As in every branch, the counter is written before the colours change. lbTel1 is read
            ' only in the If tests above, so this order has no effect within the current click.
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Right answer for slot 4. "4", "14" and "24" become "5", "15" and "25", and goed2 is shown
    ''' because slot 4 is even.
    ''' </summary>
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click

        ' The results "5", "15" and "25" are the only slot-5 values written in this file, and lb5
        ' is the word label keyed on them.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' ForeColor is set before BackColor here, unlike the first branch. The two assignments
            ' touch different properties of different labels, so their order has no effect.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            ' The lbTel2 branches repeat the lbTel1 ones set by set, so both counters step through
            ' the same sequence of strings.
            lbTel2.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            ' "24" becomes "25". If lbTel1 then holds no slot-5 value, the next wrong lb5 click
            ' reaches lbTel2's "25" branch and shows "Verwachtte" / "de kleuter ?".
            lbTel2.Text = "25"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        End If
    End Sub

End Class
