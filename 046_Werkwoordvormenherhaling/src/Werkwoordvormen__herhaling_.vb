' Runs a word-clicking exercise on a form whose two label texts, lbTel1 and lbTel2, hold the step
' each counter is waiting for. Each word label's Click handler compares those texts with fixed
' values. A match moves the counter on, turns the word red and shows goed1 or goed2 together with
' goedx, while some out-of-turn clicks show the picx marker. Each word handler ends by showing
' picy and hiding picx when its word is already red. The lb8, lb9 and lb10 handlers change no
' counter: they hide picx and picy and show fout0, foutx and hint words in raad3a, raad3b and
' raad3c.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A wrong click on lb8 reacts only when a counter holds one of the listed values; any other
    ''' value leaves the form unchanged. lbTel1 is tested first, so when it matches, lbTel2 is never
    ''' looked at.
    ''' </summary>
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        ' The counters are tested as exact strings. Every value tested here has tens digit 7,
        ' following the scheme in which "11" to "14" wait for lb2a to lb2d. Neither counter
        ' changes in this handler, so clicking again repeats the same hint.
        If lbTel1.Text = "71" Then
            ' Every branch hides both picx and picy before showing fout0 and foutx, so no approval
            ' or earlier marker stays next to the mistake. Only the hint texts differ between
            ' branches.
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "bewonderde"
            raad3b.Text = "leider"
            foutx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "de leider ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "vechtende"
            raad3b.Text = "jongens"
            foutx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Three-part hints move raad3c so it follows raad3b on the same line at y 575. The x
            ' value grows with the length of the raad3b text, e.g. 625 after "die" and 685 after
            ' "de leider".
            raad3c.Location = New Point(685, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "de leider"
            raad3c.Text = "berispt ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "171" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Begreep"
            raad3b.Text = "Karel ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "172" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Kende"
            raad3b.Text = "zijn vriend ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            ' Reached only when lbTel1 matches none of the values above. For example, lbTel1 "31"
            ' with lbTel2 "71" gives the "Wachtte" hint, while lbTel1 "71" wins whatever lbTel2
            ' holds.
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Wachtte"
            raad3b.Text = "pa ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(625, 575)
            raad3a.Text = "Blies"
            raad3b.Text = "die"
            raad3c.Text = "uit ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "171" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "blozende"
            raad3b.Text = "vriendin"
            foutx.Visible = True
        ElseIf lbTel2.Text = "172" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Begrijpt"
            raad3b.Text = "mijn vriendin ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "173" Then
            ' lbTel2 has a "173" hint that lbTel1 lacks, so lbTel1 "173" finds no branch of its
            ' own and drops through to these lbTel2 tests.
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 705 after "mijn broer" lies between 685 after "de leider" and the 730 that lb9 uses
            ' after "de weerman".
            raad3c.Location = New Point(705, 575)
            raad3a.Text = "Legt"
            raad3b.Text = "mijn broer"
            raad3c.Text = "uit ?"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as lb8, for the states 81 to 84 and 181 to 185. The lbTel1 values take
    ''' precedence over the lbTel2 values.
    ''' </summary>
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "81" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "de weerman ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "lachende"
            raad3b.Text = "weerman"
            foutx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "stralend"
            raad3b.Text = "weer"
            foutx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(730, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "de weerman"
            raad3c.Text = "voorspeld ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "181" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' This branch gives raad3a no text, so raad3a keeps whatever it held before. raad3c at
            ' x 615 follows the short word "al".
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "zoenend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "182" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "mama ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "183" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "glunderende"
            raad3b.Text = "zus"
            foutx.Visible = True
        ElseIf lbTel1.Text = "184" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Same two-part form as "181": raad3a is left as it was, and only the raad3c word
            ' differs.
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "glimlachend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "185" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 662 after "mama" (four letters) against 730 after "de weerman" (ten characters) in
            ' the "84" branch: the longer raad3b text pushes raad3c further right.
            raad3c.Location = New Point(662, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "mama"
            raad3c.Text = "verwelkomd ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            ' lbTel2 has no "84" or "185" branch in this handler, so those lbTel2 values show a
            ' hint only when lbTel1 matches one of its own values above.
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Ben"
            raad3b.Text = "je ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 617 after "je", next to the 615 used after "al": both raad3b words have two letters,
            ' so raad3c starts at almost the same x.
            raad3c.Location = New Point(617, 575)
            raad3a.Text = "Ben"
            raad3b.Text = "je"
            raad3c.Text = "doorweekt ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "gietende"
            raad3b.Text = "regen"
            foutx.Visible = True
        ElseIf lbTel2.Text = "181" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "luisterend"
            raad3b.Text = "publiek"
            foutx.Visible = True
        ElseIf lbTel2.Text = "182" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "het publiek ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "183" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "krakend"
            raad3b.Text = "geluid"
            foutx.Visible = True
        ElseIf lbTel2.Text = "184" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(715, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "het publiek"
            raad3c.Text = "gehoord ?"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as lb8, for the states 91 to 94 and 191 to 194.
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        ' lbTel1 has no "94" branch here although lbTel2 does, so lbTel1 "94" falls through to the
        ' lbTel2 tests.
        If lbTel1.Text = "91" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Doet"
            raad3b.Text = "die ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Verdient"
            raad3b.Text = "die ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Vind"
            raad3b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "zingende"
            raad3b.Text = "familie"
            foutx.Visible = True
        ElseIf lbTel1.Text = "192" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Is"
            raad3b.Text = "die familie ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "193" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(700, 575)
            raad3a.Text = "Is"
            raad3b.Text = "die familie"
            raad3c.Text = "verhuisd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "194" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "bruisende"
            raad3b.Text = "stad"
            foutx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "stelende"
            raad3b.Text = "zwerver"
            foutx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Is"
            raad3b.Text = "die zwerver ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "oplettende"
            raad3b.Text = "politie"
            foutx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(719, 575)
            raad3a.Text = "Is"
            raad3b.Text = "die zwerver"
            raad3c.Text = "aangehouden ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "191" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Same two-part form as "181" and "184" in lb9: raad3a is left untouched and raad3c
            ' sits at x 615 after "al".
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "terugkerend"
            foutx.Visible = True
        ElseIf lbTel2.Text = "192" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "uitgestelde"
            raad3b.Text = "reis"
            foutx.Visible = True
        ElseIf lbTel2.Text = "193" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Hebben"
            raad3b.Text = "ze ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "194" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 623 after "ze", a little right of the 615 and 617 used after the two-letter words
            ' "al" and "je".
            raad3c.Location = New Point(623, 575)
            raad3a.Text = "Hebben"
            raad3b.Text = "ze"
            raad3c.Text = "verteld ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The two counters are checked in separate If blocks, so one click advances both when both
    ''' wait for lb1a. Clicking lb1a at any other step shows no mistake marker.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Counter values encode the awaited word as 10 times (row minus 1) plus its letter, a=1 to
        ' d=4, with 100 added in the second run. So "1" waits for lb1a, "12" for lb2b, "113" for
        ' lb2c and "104" for lb1d.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' The red colour doubles as the word's found flag: the closing check of this handler
            ' reads it back, not the counters.
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        ' The red colour is never reset here, so once lb1a has been clicked correctly, every later
        ' click on it shows picy again.
        If lb1a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    Private Sub lb1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1b.Click
        ' The ElseIf tests below compare the label text with numbers, which Visual Basic does
        ' numerically after converting the text. At "11", both "11" <> 2 and 11 < 100 hold, so a
        ' click on lb1b then shows picx.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "11"
            lb1b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 2 And lbTel1.Text < 100 Then
            ' Any first-run value other than 2 lands here, including "1", so clicking lb1b before
            ' lb1a counts as a mistake.
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            lb1b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 102 And lbTel1.Text > 100 Then
            ' Between the two range tests, every value except 2, 102 and exactly 100 gives picx.
            ' "100" fails both 100 < 100 and 100 > 100.
            picx.Visible = True
            picy.Visible = False
        End If
        ' lbTel2 follows the same first-run step as lbTel1, "2" to "11".
        If lbTel2.Text = "2" Then
            lbTel2.Text = "11"
            lb1b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 2 And lbTel2.Text < 100 Then
            ' lbTel1 may have just advanced above, so on one click lbTel1 can move forward while
            ' lbTel2, being out of step, sets picx here. The red check below then replaces picx
            ' with picy.
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            lb1b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 102 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' This test runs last and overrides the mistake marker set above. A word that is already
        ' red therefore never shows picx, even when it is clicked out of turn.
        If lb1b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    Private Sub lb1c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1c.Click
        ' lb1c has no first-run test. A value under 100 matches neither branch, so a first-run
        ' click here changes no counter and shows no marker for lbTel1.
        If lbTel1.Text = "103" Then
            ' In the second run lbTel1 jumps from "103" straight to "111", so lb1d is skipped.
            ' lbTel2 instead goes to "104" and waits for lb1d.
            lbTel1.Text = "111"
            lb1c.ForeColor = Color.Red
            ' goed1 and goed2 alternate along each counter's sequence: goed1 on the odd-numbered
            ' correct clicks and goed2 on the even ones. lb1c is the third second-run click, hence
            ' goed1.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 103 And lbTel1.Text > 100 Then
            ' For example, lbTel1 at "111" after this word was found: 111 <> 103 and 111 > 100, so
            ' picx is set, and then the red check hides it again.
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            lb1c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 103 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb1c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Only lbTel2 ever waits for lb1d, so lbTel1 is not consulted here.
    ''' </summary>
    Private Sub lb1d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1d.Click
        ' A correct click turns "104" into "111", the value lbTel1 reaches from lb1c, so from here
        ' both second runs wait for lb2a.
        If lbTel2.Text = "104" Then
            lbTel2.Text = "111"
            lb1d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 104 And lbTel2.Text > 100 Then
            ' Any other second-run value, such as "103" before lb1c is clicked, shows picx.
            ' First-run values show nothing.
            picx.Visible = True
            picy.Visible = False
        End If
        If lb1d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        ' lb2a, like lb1a and lb3a, has no mistake branch. A click at a wrong step shows picy only
        ' if lb2a is already red, and otherwise changes nothing.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb2a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            ' In the second run, lbTel1 shows goed2 here, while lbTel2 shows goed1 at the same
            ' step.
            lbTel1.Text = "112"
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            lb2a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "111" Then
            ' lb2a is lbTel2's fifth second-run click (after lb1d) but lbTel1's fourth, which is
            ' why the two counters show different goed markers here.
            lbTel2.Text = "112"
            lb2a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lb2a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    Private Sub lb2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2b.Click
        If lbTel1.Text = "12" Then
            ' The first run has no c or d words in this row: "12" goes straight to "21", while the
            ' second run's "112" leads lbTel1 on to lb2c.
            lbTel1.Text = "21"
            lb2b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 12 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            lb2b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 112 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "12" Then
            lbTel2.Text = "21"
            lb2b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 12 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "112" Then
            ' lbTel2 jumps from "112" to "121" and skips lb2c and lb2d. Only lbTel1 steps through
            ' those two words.
            lbTel2.Text = "121"
            lb2b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 112 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb2b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Only lbTel1 in its second run waits for lb2c, with "113" to "114".
    ''' </summary>
    Private Sub lb2c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2c.Click
        If lbTel1.Text = "113" Then
            lbTel1.Text = "114"
            lb2c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 113 And lbTel1.Text > 100 Then
            ' Any other second-run value, such as "121" once lb2d has been clicked, shows picx
            ' unless lb2c is already red. First-run values do nothing.
            picx.Visible = True
            picy.Visible = False
        End If
        If lb2c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    Private Sub lb2d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2d.Click
        If lbTel1.Text = "114" Then
            ' "121" makes lbTel1 wait for lb3a next. lbTel2 reaches the same value from lb2b.
            lbTel1.Text = "121"
            ' lb2d is the seventh click of lbTel1's second run, so goed1 follows the odd-step
            ' rule.
            lb2d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 114 And lbTel1.Text > 100 Then
            ' Same range test as lb2c: only second-run values other than "114" show picx.
            picx.Visible = True
            picy.Visible = False
        End If
        If lb2d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        ' In the second run, lb3a is lbTel1's eighth click and lbTel2's seventh, so lbTel1 shows
        ' goed2 below and lbTel2 shows goed1.
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            lb3a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "122"
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lb3a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub
    Private Sub lb3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3b.Click
        If lbTel1.Text = "22" Then
            ' lbTel1 leaves the first run's third row at "31", while lbTel2 goes from "22" to "23"
            ' at the same click.
            lbTel1.Text = "31"
            lb3b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 22 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "122" Then
            ' No handler above advances a counter from "31", "123", "23" or "131". The range tests
            ' still treat those values as wrong steps; for example, "31" on lb1b shows picx.
            lbTel1.Text = "123"
            lb3b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 122 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            lb3b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 22 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "122" Then
            ' lbTel2 moves from "122" to "131", while lbTel1 goes from "122" to "123" at the same
            ' word.
            lbTel2.Text = "131"
            lb3b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 122 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' With lb3b already red, a click at a wrong step such as "12" ends with picy shown,
        ' because this check runs after the mistake branches.
        If lb3b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

End Class
