' Click handlers for the cards lb5a to lb10a, each advancing one of six step counters, lbTel1 to
' lbTel6, whose Text holds the current step as a string. Each handler compares the counters in
' group order against the steps that card answers. On the first match it raises that counter by
' one, hides the clicked card, writes a word into one b-label and shows it, and shows goedx with
' exactly one of goed1 or goed2. With no match it shows foutx and fout1 and changes no counter.
' The counters are shared between all handlers, so one group's run of steps hops from card to
' card, and the step one handler leaves behind decides which card is right on the next click.
Partial Public Class voetbalwedstrijd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counters are checked in a fixed order, lbTel1 down to lbTel6, and only the first matching
    ''' branch runs. If several counters hold a value listed here at once, for example lbTel1,
    ''' lbTel2 and lbTel3 all at "29", only lbTel1 advances and the others keep waiting at 29.
    ''' </summary>
    Private Sub lb5a_Click(sender As System.Object, e As System.EventArgs) Handles lb5a.Click
        ' zegt of punten 1 bij de winnaar moeten
        'eerste groep
        If lbTel1.Text = "1" Then
            ' Each correct branch moves exactly one counter forward by one step. In group 1, at
            ' "1" this card sets "2" and shows "boom" for side 1. At "2" the expected card is
            ' lb8a, which sets "3" and shows "weg" for side 2.
            lbTel1.Text = "2"
            ' Hiding the card stops it raising further user clicks while it stays hidden. Every
            ' other lb5a branch, such as lbTel1 "17" or lbTel2 "2", can only run once lb5a is
            ' visible again.
            lb5a.Visible = False
            lb1b.Visible = True
            ' Setting Text replaces whatever word lb1b held before. Branches in all six handlers
            ' write into lb1b, so it shows only the latest answer sent to it.
            lb1b.Text = "boom"
            ' The goed marker follows the b-label being written, not the group. In every branch of
            ' these handlers an odd-numbered b-label (lb1b, lb3b, lb5b, lb7b, lb9b) comes with
            ' goed1, and an even-numbered one comes with goed2.
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            ' Matching is exact text equality, so a counter holding "17 " or "017" matches nothing
            ' here. With lbTel1 at "17", this click writes "hals" into lb7b and shows goed1.
            lbTel1.Text = "18"
            lb5a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "hals"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            lb5a.Visible = False
            lb9b.Visible = True
            ' lb9b is written by five branches of this handler: group 1 "29", group 2 "29", and
            ' group 3 "19" and "29", plus group 5 "19". Its word therefore depends on which
            ' counter matched first.
            lb9b.Text = "spuit"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'tweede groep
        ElseIf lbTel2.Text = "2" Then
            ' Worked case: lbTel1 "5" and lbTel2 "2". The three group-1 tests fail, this test
            ' matches, lbTel2 becomes "3", and lb2b shows "veld" with goed2.
            lbTel2.Text = "3"
            lb5a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "veld"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb5a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "club"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            lb5a.Visible = False
            lb9b.Visible = True
            ' lb9b is written by both this branch and the group-1 "29" branch. Only one of them
            ' can run per click, and with both counters at "29" the group-1 word "spuit" is the
            ' one written.
            lb9b.Text = "gat"
            ' The scoring side is set per branch, not per group. This group-2 answer credits side
            ' 1, while the two group-2 branches above credit side 2.
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'derde groep
        ElseIf lbTel3.Text = "3" Then
            ' Group 3 steps from "3" to "4" on this card. Values that neighbour it, such as "2" or
            ' "4", match no branch of lb5a and land in the Else.
            lbTel3.Text = "4"
            lb5a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "papier"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            lb5a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "lokaal"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lb5a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "bode"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'vierde groep
        ElseIf lbTel4.Text = "11" Then
            ' "11" is the only group-4 value this card answers. The step before it uses a
            ' different card, so only this exact text reaches this branch.
            lbTel4.Text = "12"
            lb5a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "water"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then 'vijfde groep
            ' This follows lb10a_Click, which moves lbTel5 from "7" to "8" ("blaadje", goed1).
            ' This card then takes it to "9" with "molen" and goed2.
            lbTel5.Text = "9"
            lb5a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "molen"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lb5a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "knipper"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then ' zesde groep
            ' Group 6 is tested after all ten earlier values of this handler. With lbTel6 at "4"
            ' and, for example, lbTel4 at "11", group 4 advances and lbTel6 stays at "4".
            lbTel6.Text = "5"
            lb5a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "club"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            ' lb7b already receives "hals" from the group-1 "17" branch. This branch overwrites it
            ' with "machine".
            lbTel6.Text = "28"
            lb5a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "machine"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        Else
            ' This branch runs when no counter holds a value this card answers, including empty or
            ' non-numeric counter text. No counter changes, so a wrong pick costs no step.
            foutx.Visible = True
            ' No branch in these handlers hides foutx or fout1, and no correct branch touches
            ' them. A correct click therefore leaves earlier error markers as they were.
            fout1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' This handler follows the same first-match order as lb5a_Click. Here lbTel2 "21", lbTel3 "21"
    ''' and lbTel4 "21" share a value, so the lowest group with that value wins.
    ''' </summary>
    Private Sub lb6a_Click(sender As System.Object, e As System.EventArgs) Handles lb6a.Click
        '1e groep
        If lbTel1.Text = "11" Then
            ' Group 1 at "11" goes to "12" with "lens" in lb1b. That sets up the lbTel1 "12"
            ' branch of lb10a_Click as the only correct next card for this group among these
            ' handlers.
            lbTel1.Text = "12"
            lb6a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "lens"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            ' lbTel1 reaches "22" through lb8a_Click ("21" to "22", "punt"). This card then moves
            ' it to "23" with "fiets" in lb2b.
            lbTel1.Text = "23"
            lb6a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "fiets"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'groep 2
        ElseIf lbTel2.Text = "10" Then
            ' Group 2 runs from "10" to "11" here ("geur"), then lb8a_Click takes it from "11" to
            ' "12" ("bord").
            lbTel2.Text = "11"
            lb6a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "geur"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            ' Worked run for group 2: this card moves "19" to "20" ("dicht"), lb7a_Click moves
            ' "20" to "21" ("haan"), and lb6a is the right card again for "21" to "22" ("bol").
            ' Because lb6a hides itself on this step, the third step needs lb6a to be visible
            ' again first.
            lbTel2.Text = "20"
            lb6a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "dicht"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            lb6a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "bol"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'groep 3
        ElseIf lbTel3.Text = "10" Then
            ' lb7a_Click moves lbTel3 from "9" to "10" ("kritiek"), and this branch takes it on to
            ' "11" with "vliegtuig" in lb10b and goed2.
            lbTel3.Text = "11"
            lb6a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "vliegtuig"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            ' This follows lb8a_Click moving lbTel3 from "12" to "13" ("concert"). The word here
            ' goes into lb3b.
            lbTel3.Text = "14"
            lb6a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "fornuis"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' This branch is reached only when lbTel1 and lbTel2 hold none of the values above. If
            ' lbTel2 is also at "21", the group-2 branch takes the click and this counter stays at
            ' 21.
            lbTel3.Text = "22"
            lb6a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "ogen"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'groep 4
        ElseIf lbTel4.Text = "9" Then
            ' lbTel4 arrives at "9" through lb10a_Click ("bankje"). This card then writes "vijver"
            ' into lb9b and shows goed1.
            lbTel4.Text = "10"
            lb6a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "vijver"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            ' Group 4 moves from "18" to "19" here. The steps on either side of it match none of
            ' this card's branches.
            lbTel4.Text = "19"
            lb6a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "gewas"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            ' This is the third "21" test in this handler. It runs only when neither lbTel2 nor
            ' lbTel3 holds "21" and no earlier value matched.
            lbTel4.Text = "22"
            lb6a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "ballon"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            ' groep 5
        ElseIf lbTel5.Text = "11" Then
            ' This sets up lb10a_Click's lbTel5 "12" branch, which moves the counter to "13" with
            ' "stoker".
            lbTel5.Text = "12"
            lb6a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "jongen"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            ' Group 5 moves from "28" to "29" here. None of these handlers test lbTel5 "29", so at
            ' that step these cards all fall through for group 5.
            lbTel5.Text = "29"
            lb6a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "ketel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' groep 6
        ElseIf lbTel6.Text = "20" Then
            ' lb10b receives "kalender" here. Every branch in these handlers that writes lb10b
            ' shows goed2.
            lbTel6.Text = "21"
            lb6a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "kalender"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        Else
            ' With all six counters empty or holding untested text, every comparison fails and
            ' this branch runs.
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub
    ' hier ook getal en keuze doorgeven
    Private Sub lb7a_Click(sender As System.Object, e As System.EventArgs) Handles lb7a.Click
        ' groep 1 
        If lbTel1.Text = "20" Then
            ' lbTel1 "20" and lbTel2 "20" both match this card. When both hold 20, lbTel1 advances
            ' and lbTel2 stays put.
            lbTel1.Text = "21"
            lb7a.Visible = False
            ' The word goes into lb10b with goed2. Group 1 uses this same pairing at both of its
            ' lb7a steps, "20" and "30".
            lb10b.Visible = True
            lb10b.Text = "hand"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            ' None of the handlers here test for "31". Once a counter reaches it, that group
            ' matches no card again, and clicks fall through to other groups or to the error
            ' markers.
            lbTel1.Text = "31"
            lb7a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "voet"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'groep 2
        ElseIf lbTel2.Text = "1" Then
            ' Start of a group-2 run across three cards: this card moves "1" to "2" ("boog"),
            ' lb5a_Click moves "2" to "3" ("veld"), and lb10a_Click moves "3" to "4" ("vacht").
            lbTel2.Text = "2"
            lb7a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "boog"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            ' Tested only when lbTel1 is not "20" or "30". With lbTel1 also at "20", that group
            ' takes the click instead.
            lbTel2.Text = "21"
            lb7a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "haan"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' derde groep
        ElseIf lbTel3.Text = "9" Then
            ' lbTel3 goes from "9" to "10", and lb6a_Click's group-3 "10" branch is then the
            ' matching next card.
            lbTel3.Text = "10"
            lb7a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "kritiek"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            ' From "21" onward, the next group-3 step is lb6a_Click's lbTel3 "21" branch ("ogen"),
            ' and that branch yields to lbTel2 "21".
            lbTel3.Text = "21"
            lb7a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "potlood"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' vierde groep
        ElseIf lbTel4.Text = "1" Then
            ' Group 4 at "1" moves to "2" ("paadje"). lb9a_Click then takes "2" to "3" with
            ' "appels".
            lbTel4.Text = "2"
            lb7a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "paadje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            ' This is a last step: no handler here tests lbTel4 "31", so group 4 stops matching
            ' these cards afterwards.
            lbTel4.Text = "31"
            lb7a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "toren"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'vijfde groep
        ElseIf lbTel5.Text = "1" Then
            ' lbTel1 to lbTel4 hold ten values answered by this card. All ten must fail before
            ' group 5 at "1" is tested.
            lbTel5.Text = "2"
            lb7a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "staartje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            ' Group 5 uses lb7a for both "20" to "21" and "22" to "23". Since this line hides
            ' lb7a, the later step needs the card visible again.
            lbTel5.Text = "21"
            lb7a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "wijzer"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            lb7a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "bedrijf"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            ' lb9a_Click moves lbTel6 from "1" to "2" ("veld"). This card then takes it to "3"
            ' with "tas".
            lbTel6.Text = "3"
            lb7a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "tas"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            lb7a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "houder"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" Then
            ' Like lbTel1 and lbTel4 on this card, lbTel6 ends at "31", a value no handler here
            ' tests.
            lbTel6.Text = "31"
            lb7a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "toestel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Branches again run in group order. lbTel5 and lbTel6 are only tested after every lbTel1 to
    ''' lbTel4 value here has failed to match.
    ''' </summary>
    Private Sub lb8a_Click(sender As System.Object, e As System.EventArgs) Handles lb8a.Click
        'groep 1
        If lbTel1.Text = "2" Then
            ' lb5a_Click sets lbTel1 to "2", and this card is the match for that value. If lbTel1
            ' is "2", any lbTel2 to lbTel6 value is ignored on this click.
            lbTel1.Text = "3"
            lb8a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "weg"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            ' Three handlers take group 1 through consecutive steps: lb7a_Click "20" to "21", this
            ' card "21" to "22", and lb6a_Click "22" to "23".
            lbTel1.Text = "22"
            lb8a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "punt"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'groep 2
        ElseIf lbTel2.Text = "11" Then
            ' Follows lb6a_Click moving lbTel2 from "10" to "11" ("geur"). Here lb1b shows "bord"
            ' with goed1.
            lbTel2.Text = "12"
            lb8a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "bord"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            ' Worked end of group 2: lb10a_Click "27" to "28" ("jas"), lb9a_Click "28" to "29"
            ' ("bui"), lb5a_Click "29" to "30" ("gat"), and this card "30" to "31" ("veld").
            lbTel2.Text = "31"
            lb8a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "veld"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'groep 3
        ElseIf lbTel3.Text = "7" Then
            ' lb10a_Click takes lbTel3 from "6" to "7" ("beker"), and this card follows with
            ' "vreugde" in lb7b.
            lbTel3.Text = "8"
            lb8a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "vreugde"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb8a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "concert"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'groep 4
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            lb8a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "gesprek"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            ' lbTel4 reaches "12" through lb5a_Click ("water"). This card writes "bellen" into
            ' lb2b.
            lbTel4.Text = "13"
            lb8a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "bellen"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' nieuwe groep doorgeven 5e
        ElseIf lbTel5.Text = "15" Then
            ' Group 5's "15" to "16" step writes "slijper" into lb5b and shows goed1.
            lbTel5.Text = "16"
            lb8a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "slijper"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "30" Then
            ' After this step lbTel5 holds "31", which no handler here tests.
            lbTel5.Text = "31"
            lb8a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "stokje"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            ' Group 6 then continues on lb9a_Click, whose lbTel6 "11" branch moves it to "12" with
            ' "apparaat".
            lbTel6.Text = "11"
            lb8a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "vlaag"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            ' lbTel6 "23" is the last value tested in this handler. Any earlier match, such as
            ' lbTel1 "2", takes precedence.
            lbTel6.Text = "24"
            lb8a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "instrument"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lbTel1 "13" here follows lb10a_Click moving lbTel1 from "12" to "13". This card is the third
    ''' pick in that run.
    ''' </summary>
    Private Sub lb9a_Click(sender As System.Object, e As System.EventArgs) Handles lb9a.Click
        'groep 1
        If lbTel1.Text = "7" Then
            ' Group 1 moves from "7" to "8" with "bloem" in lb7b. lb10a_Click's group-1 "9" branch
            ' is two steps later.
            lbTel1.Text = "8"
            lb9a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "bloem"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "kast"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'groep 2
        ElseIf lbTel2.Text = "5" Then
            ' Group 2 at "5" moves to "6" and shows "been" in lb5b with goed1.
            lbTel2.Text = "6"
            lb9a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "been"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb9a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "lang"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            ' With lbTel2 at "28" and lbTel3 at "1", group 2 advances and lbTel3 keeps its value,
            ' because group 2 is tested first.
            lbTel2.Text = "29"
            lb9a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "bui"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'groep 3
        ElseIf lbTel3.Text = "1" Then
            ' lbTel3 "1" is tested only after the five group-1 and group-2 values fail. It moves
            ' to "2" with "beving".
            lbTel3.Text = "2"
            lb9a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "beving"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "spreker"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            ' groep 4
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "appels"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            ' This card serves group 4 at both "2" and "22", and both steps write lb2b with goed2.
            lbTel4.Text = "23"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "streken"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' groep 5
        ElseIf lbTel5.Text = "3" Then
            ' Group 5 moves from "3" to "4" with "lander" in lb3b.
            lbTel5.Text = "4"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "lander"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            ' lbTel5 goes from "26" to "27" here. The word goes into lb6b, which comes with goed2.
            lbTel5.Text = "27"
            lb9a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "wagen"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' groep 6
        ElseIf lbTel6.Text = "1" Then
            ' lbTel6 "1" is tested after lbTel3 "1" and lbTel5 "3". If lbTel3 also holds "1",
            ' group 3 takes the click.
            lbTel6.Text = "2"
            lb9a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "veld"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            ' Comes right after lb8a_Click moves lbTel6 from "10" to "11" ("vlaag").
            lbTel6.Text = "12"
            lb9a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "apparaat"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        Else
            ' When no counter holds a listed value, the click only shows the error markers and
            ' lb9a stays visible.
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub
    ' laatste keuze bijtelen
    Private Sub lb10a_Click(sender As System.Object, e As System.EventArgs) Handles lb10a.Click
        'groep 1
        If lbTel1.Text = "9" Then
            ' Group 6 runs "20" to "21" through lb6a_Click and then "21" to "22" through this
            ' handler. The card clicked decides whether the step is taken or the error markers
            ' appear.
            lbTel1.Text = "10"
            ' Group 1 at "9" moves to "10", writing "thee" into lb9b with goed1. It is the first
            ' of three group-1 values this card answers.
            lb10a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "thee"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            ' Worked through group 1: lb6a moves "11" to "12" ("lens"), this card moves "12" to
            ' "13" ("slag"), and lb9a then moves "13" to "14" ("kast"). The side that scores
            ' alternates with the branch, not with the step.
            lbTel1.Text = "13"
            lb10a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "slag"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            ' The step from "24" to "25" writes "doen" into lb4b with goed2.
            lbTel1.Text = "25"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "doen"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            ' groep 2
        ElseIf lbTel2.Text = "3" Then
            ' This completes the run started by lb7a_Click ("1" to "2") and lb5a_Click ("2" to
            ' "3").
            lbTel2.Text = "4"
            lb10a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "vacht"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "jas"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            ' groep 3
        ElseIf lbTel3.Text = "6" Then
            ' lbTel3 then continues on lb8a_Click, whose "7" branch moves it to "8".
            lbTel3.Text = "7"
            lb10a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "beker"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb10a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "borstel"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            ' Group 3 uses this card at "6", "15" and "25". Because each correct click hides
            ' lb10a, each later step needs the card visible again.
            lbTel3.Text = "26"
            lb10a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "tabak"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'groep 4
        ElseIf lbTel4.Text = "8" Then
            ' lbTel4 "8" goes to "9" here, and lb6a_Click's lbTel4 "9" branch answers the next
            ' step.
            lbTel4.Text = "9"
            lb10a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "bankje"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "loper"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            lb10a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "bakje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
            'groep 5
        ElseIf lbTel5.Text = "7" Then
            ' Group 5 at "7" moves to "8" ("blaadje"). lb5a_Click's lbTel5 "8" branch follows with
            ' "molen".
            lbTel5.Text = "8"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "blaadje"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            ' Follows lb6a_Click moving lbTel5 from "11" to "12" ("jongen").
            lbTel5.Text = "13"
            lb10a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "stoker"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
            'groep 6
        ElseIf lbTel6.Text = "8" Then
            ' Group 6 has three values on this card: "8", "18" and "21". All are tested only after
            ' every group-1 to group-5 value here fails.
            lbTel6.Text = "9"
            lb10a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "man"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            lb10a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "vereniging"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            ' This is the step after lb6a_Click moves lbTel6 from "20" to "21". It is checked
            ' last, so with lbTel1 to lbTel5 also at a matching value this branch never runs on
            ' that click.
            lbTel6.Text = "22"
            lb10a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "uitslag"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        Else
            ' Any counter text outside the listed values, including "31" or an empty string, ends
            ' here.
            foutx.Visible = True
            fout1.Visible = True
        End If

    End Sub

End Class
