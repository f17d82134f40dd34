' Handles the 8, 9 and 0 digit buttons of a stepwise exercise form, along with the author panel
' and the name-entry check. The digit handlers keep all their progress as text in the counter
' labels lbTel1, lbTel2, lbTel3 and lbTel7, and a press only counts when one counter holds a value
' that expects that digit. On a match the handler writes the digit into one result label, moves
' that counter to its next value and shows a goed marker plus goedx. If no counter matches, the
' fout markers are shown instead. Accepting a name hides the name panel, sets lbTel1 to "1+" and
' greets the user.
Partial Public Class TEplusEisT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The counters are tested in a fixed order: every lbTel1 value first, then lbTel2, lbTel3 and
    ''' lbTel7. Only the first matching branch runs, so if two counters hold expected values at
    ''' once, the earlier counter takes the 8. Each counter is compared as a string, so "6" and "6-"
    ''' are separate states, and a value written in any other form would not match.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click ' 8
        ' Two 8 presses in a row fill two labels, e.g. lbTel1 "32" writes een2 and moves to "33",
        ' then "33" writes een4 and moves to "34". lbTel3 "38" jumps straight to "41", skipping 39
        ' and 40, and from "41" the 9 handler writes E2. For lbTel7 the 8 goes into tien and the
        ' counter gets a "-" suffix, e.g. "6" becomes "6-", which is the form the 0 handler looks
        ' for to finish that step.
        If lbTel1.Text = "32" Then : lbTel1.Text = "33" : een2.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then : lbTel1.Text = "34" : een4.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then : lbTel2.Text = "5" : somtien1.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then : lbTel2.Text = "34" : een2.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then : lbTel2.Text = "52" : tien1.Text = "8" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then : lbTel2.Text = "85" : somtien1.Text = "8" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then : lbTel3.Text = "18" : T4.Text = "8" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then : lbTel3.Text = "22" : E2.Text = "8" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then : lbTel3.Text = "27" : E3.Text = "8" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then : lbTel3.Text = "35" : somT2.Text = "8" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then : lbTel3.Text = "41" : E4.Text = "8" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then : lbTel7.Text = "6-" : tien.Text = "8" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then : lbTel7.Text = "16-" : tien.Text = "8" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then : lbTel7.Text = "17-" : tien.Text = "8" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then : lbTel7.Text = "26-" : tien.Text = "8" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "31" Then : lbTel7.Text = "31-" : tien.Text = "8" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "35" Then : lbTel7.Text = "35-" : tien.Text = "8" : goed1c.Visible = True : goedx.Visible = True
        Else : fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same first-match rule and counter order as the 8 handler. Here the counter
    ''' states are handed on between handlers: the 0 handler moves lbTel1 from "75" to "81", and
    ''' only this handler then accepts the next digit, writing 9 into een1 and moving to "82".
    ''' lbTel3 "41", reached by the 8 handler's jump from "38", writes E2 and moves to "42".
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click ' 9
        ' Consecutive 9 presses fill een2 and then een4 on lbTel1, from "42" to "43" to "44", and
        ' again from "72" to "73" to "74". The lbTel7 branches for "20", "33" and "37" write 9
        ' into tien and append "-", leaving the step half done until a 0 arrives.
        If lbTel1.Text = "81" Then : lbTel1.Text = "82" : een1.Text = "9" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then : lbTel1.Text = "43" : een2.Text = "9" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then : lbTel1.Text = "44" : een4.Text = "9" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then : lbTel1.Text = "73" : een2.Text = "9" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then : lbTel1.Text = "74" : een4.Text = "9" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then : lbTel2.Text = "44" : een2.Text = "9" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then : lbTel2.Text = "55" : somtien1.Text = "9" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then : lbTel2.Text = "74" : een2.Text = "9" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then : lbTel2.Text = "83" : een1.Text = "9" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then : lbTel3.Text = "15" : somT2.Text = "9" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then : lbTel3.Text = "42" : E2.Text = "9" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then : lbTel3.Text = "47" : E3.Text = "9" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then : lbTel7.Text = "20-" : tien.Text = "9" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "33" Then : lbTel7.Text = "33-" : tien.Text = "9" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then : lbTel7.Text = "37-" : tien.Text = "9" : goed1c.Visible = True : goedx.Visible = True
        Else : fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Uses three patterns. For lbTel1 and lbTel2, a value ending in 5 jumps to the next value
    ''' ending in 1, e.g. "15" becomes "21", skipping 16 to 20, and "85" becomes "100". The 0 goes
    ''' into someen2 for lbTel1 and into someen1 for lbTel2, and goed3a is shown. For lbTel3, a
    ''' value ending in 3 writes somE1 and one ending in 5 writes somE2, each stepping the counter
    ''' by one.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click ' 0
        ' For lbTel7, any "n-" from "1-" to "39-" writes 0 into een, moves to n+1 and shows
        ' goed2c. "40-" instead moves to "100" and shows goed3c. A full step traced across
        ' handlers: lbTel7 "6", then an 8 press sets tien to 8 and the counter to "6-", then a 0
        ' press sets een to 0 and the counter to "7". No branch in these three handlers tests
        ' "100", so a digit pressed while a counter sits there only counts if another counter
        ' matches. In the final Else all four fout markers are shown whichever counter was active.
        ' None of these handlers sets a goed or fout marker back to hidden.
        If lbTel1.Text = "5" Then : lbTel1.Text = "11" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then : lbTel1.Text = "21" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then : lbTel1.Text = "31" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then : lbTel1.Text = "41" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then : lbTel1.Text = "51" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then : lbTel1.Text = "61" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then : lbTel1.Text = "71" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then : lbTel1.Text = "81" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then : lbTel1.Text = "100" : someen2.Text = "0" : goed3a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "5" Then : lbTel2.Text = "11" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then : lbTel2.Text = "21" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then : lbTel2.Text = "31" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then : lbTel2.Text = "41" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then : lbTel2.Text = "51" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then : lbTel2.Text = "61" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then : lbTel2.Text = "71" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then : lbTel2.Text = "81" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then : lbTel2.Text = "100" : someen1.Text = "0" : goed3a.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "3" Then : lbTel3.Text = "4" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then : lbTel3.Text = "6" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then : lbTel3.Text = "14" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then : lbTel3.Text = "16" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then : lbTel3.Text = "24" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then : lbTel3.Text = "26" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then : lbTel3.Text = "34" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then : lbTel3.Text = "36" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "43" Then : lbTel3.Text = "44" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then : lbTel3.Text = "46" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "53" Then : lbTel3.Text = "54" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then : lbTel3.Text = "56" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then : lbTel3.Text = "64" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then : lbTel3.Text = "66" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "73" Then : lbTel3.Text = "74" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then : lbTel3.Text = "76" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "83" Then : lbTel3.Text = "84" : somE1.Text = "0" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then : lbTel3.Text = "86" : somE2.Text = "0" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel7.Text = "1-" Then : lbTel7.Text = "2" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True

        ElseIf lbTel7.Text = "2-" Then : lbTel7.Text = "3" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "3-" Then : lbTel7.Text = "4" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "4-" Then : lbTel7.Text = "5" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "5-" Then : lbTel7.Text = "6" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "6-" Then : lbTel7.Text = "7" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "7-" Then : lbTel7.Text = "8" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "8-" Then : lbTel7.Text = "9" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "9-" Then : lbTel7.Text = "10" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "10-" Then : lbTel7.Text = "11" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "11-" Then : lbTel7.Text = "12" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "12-" Then : lbTel7.Text = "13" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "13-" Then : lbTel7.Text = "14" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "14-" Then : lbTel7.Text = "15" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "15-" Then : lbTel7.Text = "16" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "16-" Then : lbTel7.Text = "17" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "17-" Then : lbTel7.Text = "18" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "18-" Then : lbTel7.Text = "19" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "19-" Then : lbTel7.Text = "20" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "20-" Then : lbTel7.Text = "21" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "21-" Then : lbTel7.Text = "22" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "22-" Then : lbTel7.Text = "23" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "23-" Then : lbTel7.Text = "24" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "24-" Then : lbTel7.Text = "25" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "25-" Then : lbTel7.Text = "26" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "26-" Then : lbTel7.Text = "27" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "27-" Then : lbTel7.Text = "28" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "28-" Then : lbTel7.Text = "29" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "29-" Then : lbTel7.Text = "30" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "30-" Then : lbTel7.Text = "31" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "31-" Then : lbTel7.Text = "32" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "32-" Then : lbTel7.Text = "33" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "33-" Then : lbTel7.Text = "34" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "34-" Then : lbTel7.Text = "35" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "35-" Then : lbTel7.Text = "36" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "36-" Then : lbTel7.Text = "37" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "37-" Then : lbTel7.Text = "38" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "38-" Then : lbTel7.Text = "39" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "39-" Then : lbTel7.Text = "40" : een.Text = "0" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "40-" Then : lbTel7.Text = "100" : een.Text = "0" : goed3c.Visible = True : goedx.Visible = True


        Else : fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub



    ''' <summary>
    ''' The author panel and its close button are always shown together here, and hidden together by
    ''' btSluiten_Click.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The close button is made visible with the panel, because it is the way this code offers
        ' to hide the panel again.
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    ''' <summary>
    ''' Reverses mnAuteur_Click: hiding both controls keeps the close button from staying on screen
    ''' without its panel.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click

        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub


    ''' <summary>
    ''' Closes the name panel only when both name boxes pass the check; otherwise it shows btOK and
    ''' Raad and leaves naampanel open so the user can try again.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Not binds more loosely than =, so each term reads Not (tbNaam.Text = word), and every
        ' term must hold: tbNaam non-empty, equal to none of the listed words, and tbFam
        ' non-empty. Each test compares the whole string, so a listed word with an extra space,
        ' such as " zot", is not matched and passes. Lowercase and capitalized spellings are
        ' listed separately, and "geit" appears only in lowercase. And does not short-circuit, so
        ' every comparison runs even after one fails.
        If Not tbNaam.Text = "" And Not tbNaam.Text = "zot" And Not tbNaam.Text = "gek" And Not tbNaam.Text = "ezel" And Not tbNaam.Text = "x" And _
            Not tbNaam.Text = "nar" And Not tbNaam.Text = "domoor" And Not tbNaam.Text = "dommerik" And Not tbNaam.Text = "Zot" And Not tbNaam.Text = "Gek" And _
            Not tbNaam.Text = "Ezel" And Not tbNaam.Text = "Nar" And Not tbNaam.Text = "Domoor" And Not tbNaam.Text = "Dommerik" And _
            Not tbNaam.Text = "xxx" And Not tbNaam.Text = "clown" And Not tbNaam.Text = "Clown" And _
            Not tbNaam.Text = "kwibus" And Not tbNaam.Text = "Kwibus" And Not tbNaam.Text = "aap" And Not tbNaam.Text = "Aap" And _
           Not tbNaam.Text = "kalf" And Not tbNaam.Text = "Kalf" And Not tbNaam.Text = "koe" And Not tbNaam.Text = "Koe" And _
           Not tbNaam.Text = "geit" And Not tbFam.Text = "" Then
            ' Reached only when tbNaam passed the word check and tbFam is non-empty.
            btSluit.Visible = False
            ' Hiding the panel together with its close button removes the name-entry step from the
            ' screen.
            naampanel.Visible = False
            ' Puts lbTel1 into the state "1+". None of the digit branches in this class compares
            ' lbTel1 with "1+", so a digit pressed now counts only if another counter matches.
            lbTel1.Text = "1+"
            ' The greeting is the accepted name followed by a space and "!".
            lbEv2.Text = tbNaam.Text + " !"
        Else : btOK.Visible = True : Raad.Visible = True
        End If
    End Sub


End Class
