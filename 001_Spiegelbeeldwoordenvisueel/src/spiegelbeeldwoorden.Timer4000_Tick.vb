' Runs when Timer4000 fires after an answer: it clears the feedback from that answer, then loads
' the next word and, at fixed counter values, resets the board or closes the exercise with an
' evaluation. The counter labels lbTel1 to lbTel8 carry each exercise's progress as text. lbTel5
' to lbTel8 are read as indexes "2" to "20" that pick a word and a target label among lb1a1 to
' lb10a1; "11" triggers a mid-way reset and "21" ends the exercise, while lbTel1 to lbTel4 only
' end at "101". The handler never advances a counter; it only rewrites "11" to "11-". At the end
' it picks a grade sign and sound, stores the result with resultaat_invoegen and shows a picture
' and message chosen by op.
Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run top to bottom and later steps read what earlier ones wrote. The mid-way reset
    ''' must follow the word chains, and the result call must follow the step that sets
    ''' voldoende.Text, so keep this order when editing.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        ' Stops the timer first, so each start of Timer4000 gives exactly one pass through this
        ' handler. Nothing here enables it again, so the next delay needs a fresh start.
        Timer4000.Enabled = False
        ' After feedback shown through goed2, the answer area is hidden, btOef becomes visible and
        ' puz1y is emptied. The player is then prompted by the name typed in tbNaam, so a name "X"
        ' gives raad0 the text "X, klik  nu  op  ver-der.".
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            btOef.Visible = True
            puz1y.Text = ""
            raad0.Text = tbNaam.Text + ", " + "klik  nu  op  ver-der."
        End If
        ' Because this is an If/ElseIf, when both goed1a and goed2a are visible only the goed1a
        ' branch runs. goed2a is then left visible until a later tick.
        If goed1a.Visible = True Then
            goed1a.Visible = False
            raad1.Visible = False
            goed1a.Visible = False
        ElseIf goed2a.Visible = True Then
            goed2a.Visible = False
            raad2.Visible = False
        End If
        ' Maps lbTel5 to a word and a label. Values "2" to "10" write lb2a1 to lb10a1, and "11" to
        ' "20" wrap to lb1a1 to lb10a1, with the label number equal to the value minus ten. For
        ' example, "4" puts "riem" in lb4a1 and "14" puts "moor" in lb4a1. "1", "11-", "21" or any
        ' other text matches no branch and changes nothing.
        If lbTel5.Text = "2" Then
            lb2a1.Text = "leeg"
        ElseIf lbTel5.Text = "3" Then
            lb3a1.Text = "naam"
        ElseIf lbTel5.Text = "4" Then
            lb4a1.Text = "riem"
        ElseIf lbTel5.Text = "5" Then
            lb5a1.Text = "toon"
        ElseIf lbTel5.Text = "6" Then
            lb6a1.Text = "niet"
        ElseIf lbTel5.Text = "7" Then
            lb7a1.Text = "paar"
        ElseIf lbTel5.Text = "8" Then
            lb8a1.Text = "kier"
        ElseIf lbTel5.Text = "9" Then
            lb9a1.Text = "door"
        ElseIf lbTel5.Text = "10" Then
            lb10a1.Text = "leem"

        ElseIf lbTel5.Text = "11" Then
            lb1a1.Text = "reep"
        ElseIf lbTel5.Text = "12" Then
            lb2a1.Text = "koor"
        ElseIf lbTel5.Text = "13" Then
            lb3a1.Text = "riek"
        ElseIf lbTel5.Text = "14" Then
            lb4a1.Text = "moor"
        ElseIf lbTel5.Text = "15" Then
            lb5a1.Text = "meen"
        ElseIf lbTel5.Text = "16" Then
            lb6a1.Text = "naam"
        ElseIf lbTel5.Text = "17" Then
            lb7a1.Text = "leek"
        ElseIf lbTel5.Text = "18" Then
            lb8a1.Text = "kool"
        ElseIf lbTel5.Text = "19" Then
            lb9a1.Text = "loop"
        ElseIf lbTel5.Text = "20" Then
            lb10a1.Text = "pook"
        End If
        ' Same index-to-label mapping as the chain above, filled from lbTel6's word list. For
        ' example, "13" writes "tol" into lb3a1 (13 minus 10 is 3).
        If lbTel6.Text = "2" Then
            lb2a1.Text = "pil"
        ElseIf lbTel6.Text = "3" Then
            lb3a1.Text = "mos"
        ElseIf lbTel6.Text = "4" Then
            lb4a1.Text = "nek"
        ElseIf lbTel6.Text = "5" Then
            lb5a1.Text = "gum"
        ElseIf lbTel6.Text = "6" Then
            lb6a1.Text = "kip"
        ElseIf lbTel6.Text = "7" Then
            lb7a1.Text = "tak"
        ElseIf lbTel6.Text = "8" Then
            lb8a1.Text = "let"
        ElseIf lbTel6.Text = "9" Then
            lb9a1.Text = "gil"
        ElseIf lbTel6.Text = "10" Then
            lb10a1.Text = "tem"

        ElseIf lbTel6.Text = "11" Then
            lb1a1.Text = "kil"
        ElseIf lbTel6.Text = "12" Then
            lb2a1.Text = "lef"
        ElseIf lbTel6.Text = "13" Then
            lb3a1.Text = "tol"
        ElseIf lbTel6.Text = "14" Then
            lb4a1.Text = "mat"
        ElseIf lbTel6.Text = "15" Then
            lb5a1.Text = "los"
        ElseIf lbTel6.Text = "16" Then
            lb6a1.Text = "lus"
        ElseIf lbTel6.Text = "17" Then
            lb7a1.Text = "mot"
        ElseIf lbTel6.Text = "18" Then
            lb8a1.Text = "kir"
        ElseIf lbTel6.Text = "19" Then
            lb9a1.Text = "rot"
        ElseIf lbTel6.Text = "20" Then
            lb10a1.Text = "lat"
        End If
        ' Same mapping for lbTel7. All four chains write into the same ten labels, so if two
        ' counters held an index at once, the chain that runs later would overwrite the earlier
        ' one's word.
        If lbTel7.Text = "2" Then
            lb2a1.Text = "poes"
        ElseIf lbTel7.Text = "3" Then
            lb3a1.Text = "keur"
        ElseIf lbTel7.Text = "4" Then
            lb4a1.Text = "muil"
        ElseIf lbTel7.Text = "5" Then
            lb5a1.Text = "koel"
        ElseIf lbTel7.Text = "6" Then
            lb6a1.Text = "geut"
        ElseIf lbTel7.Text = "7" Then
            lb7a1.Text = "roet"
        ElseIf lbTel7.Text = "8" Then
            lb8a1.Text = "tuig"
        ElseIf lbTel7.Text = "9" Then
            lb9a1.Text = "moer"
        ElseIf lbTel7.Text = "10" Then
            lb10a1.Text = "lijn"

        ElseIf lbTel7.Text = "11" Then
            lb1a1.Text = "poel"
        ElseIf lbTel7.Text = "12" Then
            lb2a1.Text = "luim"
        ElseIf lbTel7.Text = "13" Then
            lb3a1.Text = "loer"
        ElseIf lbTel7.Text = "14" Then
            lb4a1.Text = "reuk"
        ElseIf lbTel7.Text = "15" Then
            lb5a1.Text = "lijm"
        ElseIf lbTel7.Text = "16" Then
            lb6a1.Text = "teug"
        ElseIf lbTel7.Text = "17" Then
            lb7a1.Text = "soep"
        ElseIf lbTel7.Text = "18" Then
            lb8a1.Text = "luik"
        ElseIf lbTel7.Text = "19" Then
            lb9a1.Text = "toer"
        ElseIf lbTel7.Text = "20" Then
            lb10a1.Text = "guit"
        End If
        ' Last of the four chains, for lbTel8. For example, "20" writes "pook" into lb10a1; "11"
        ' writes "maar" into lb1a1, which the block for lbTel8 further down writes again.
        If lbTel8.Text = "2" Then
            lb2a1.Text = "toon"
        ElseIf lbTel8.Text = "3" Then
            lb3a1.Text = "mug"
        ElseIf lbTel8.Text = "4" Then
            lb4a1.Text = "pik"
        ElseIf lbTel8.Text = "5" Then
            lb5a1.Text = "teug"
        ElseIf lbTel8.Text = "6" Then
            lb6a1.Text = "guit"
        ElseIf lbTel8.Text = "7" Then
            lb7a1.Text = "lig"
        ElseIf lbTel8.Text = "8" Then
            lb8a1.Text = "luim"
        ElseIf lbTel8.Text = "9" Then
            lb9a1.Text = "tien"
        ElseIf lbTel8.Text = "10" Then
            lb10a1.Text = "roem"

        ElseIf lbTel8.Text = "11" Then
            lb1a1.Text = "maar"
        ElseIf lbTel8.Text = "12" Then
            lb2a1.Text = "lik"
        ElseIf lbTel8.Text = "13" Then
            lb3a1.Text = "mijl"
        ElseIf lbTel8.Text = "14" Then
            lb4a1.Text = "rot"
        ElseIf lbTel8.Text = "15" Then
            lb5a1.Text = "door"
        ElseIf lbTel8.Text = "16" Then
            lb6a1.Text = "loep"
        ElseIf lbTel8.Text = "17" Then
            lb7a1.Text = "meen"
        ElseIf lbTel8.Text = "18" Then
            lb8a1.Text = "kuil"
        ElseIf lbTel8.Text = "19" Then
            lb9a1.Text = "lus"
        ElseIf lbTel8.Text = "20" Then
            lb10a1.Text = "pook"
        End If
        ' Mid-way reset for whichever exercise just reached "11". It hides the guess and feedback
        ' controls and empties lb2a1 to lb10a1, lb1a2 and lb2a2 to lb10a2. lb1a1 is not in the
        ' list, so the word the chains just placed there stays on screen.
        If lbTel5.Text = "11" Or lbTel6.Text = "11" Or lbTel7.Text = "11" Or lbTel8.Text = "11" Then
            goed1a.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            lb1a2.Text = ""
            lb2a1.Text = ""
            lb3a1.Text = ""
            lb4a1.Text = ""
            lb5a1.Text = ""
            lb6a1.Text = ""
            lb7a1.Text = ""
            lb8a1.Text = ""
            lb9a1.Text = ""
            lb10a1.Text = ""
            lb2a2.Text = ""
            lb3a2.Text = ""
            lb4a2.Text = ""
            lb5a2.Text = ""
            lb6a2.Text = ""
            lb7a2.Text = ""
            lb8a2.Text = ""
            lb9a2.Text = ""
            lb10a2.Text = ""
        End If
        ' Loads a second set of sixteen words into lb1 to lb16 for lbTel5's second half. It also
        ' rewrites the counter to "11-", which matches neither "11" nor any chain index. On the
        ' next tick the reset therefore does not repeat and no chain writes a word until the
        ' counter is advanced to "12".
        If lbTel5.Text = "11" Then
            lbTel5.Text = "11-"
            lb1a1.Text = "reep"
            lb1.Text = "look"
            lb2.Text = "pier"
            lb3.Text = "peer"
            lb4.Text = "raam"
            lb5.Text = "room"
            lb6.Text = "koop"
            lb7.Text = "rook"
            lb8.Text = "raak"
            lb9.Text = "riem"
            lb10.Text = "neem"
            lb11.Text = "raad"
            lb12.Text = "maan"
            lb13.Text = "kier"
            lb14.Text = "keer"
            lb15.Text = "keel"
            lb16.Text = "pool"
        End If
        ' Same second-half setup for lbTel6, using its own sixteen words. Because the counter
        ' becomes "11-", this block and the reset above run only once.
        If lbTel6.Text = "11" Then
            lbTel6.Text = "11-"
            lb1a1.Text = "kil"
            lb1.Text = "tam"
            lb2.Text = "tem"
            lb3.Text = "lik"
            lb4.Text = "tom"
            lb5.Text = "wel"
            lb6.Text = "fel"
            lb7.Text = "tor"
            lb8.Text = "dor"
            lb9.Text = "lot"
            lb10.Text = "lok"
            lb11.Text = "sol"
            lb12.Text = "sul"
            lb13.Text = "les"
            lb14.Text = "rik"
            lb15.Text = "rek"
            lb16.Text = "tal"
        End If
        ' Second-half word set for lbTel7. lb1a1 gets "poel", the same word that lbTel7's chain
        ' wrote for "11" a few steps earlier.
        If lbTel7.Text = "11" Then
            lbTel7.Text = "11-"
            lb1a1.Text = "poel"
            lb1.Text = "keur"
            lb2.Text = "keer"
            lb3.Text = "loep"
            lb4.Text = "loop"
            lb5.Text = "mijl"
            lb6.Text = "meel"
            lb7.Text = "muil"
            lb8.Text = "geut"
            lb9.Text = "geit"
            lb10.Text = "roel"
            lb11.Text = "tuig"
            lb12.Text = "poes"
            lb13.Text = "naam"
            lb14.Text = "kuil"
            lb15.Text = "leuk"
            lb16.Text = "roet"
        End If
        ' Second-half word set for lbTel8, marked done with "11-" like the others.
        If lbTel8.Text = "11" Then
            lbTel8.Text = "11-"
            lb1a1.Text = "maar"
            lb1.Text = "poel"
            lb2.Text = "poes"
            lb3.Text = "raam"
            lb4.Text = "neem"
            lb5.Text = "naam"
            lb6.Text = "rood"
            lb7.Text = "raad"
            lb8.Text = "luik"
            lb9.Text = "tor"
            lb10.Text = "mor"
            lb11.Text = "sul"
            lb12.Text = "lijm"
            lb13.Text = "loom"
            lb14.Text = "koop"
            lb15.Text = "kil"
            lb16.Text = "wil"
        End If
        ' End of an exercise: a counter at "101" for exercises 1 to 4, or at "21" for 5 to 8. It
        ' opens evaluatiepanel and hides the playing controls. Timer4000 was already disabled at
        ' the top of the handler, so disabling it here has no extra effect.
        If lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "101" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Then
            evaluatiepanel.Visible = True
            goed1a.Visible = False
            klikX.Visible = False
            puz1x.Visible = False
            goed2.Visible = False
            Timer4000.Enabled = False
        End If
        ' In VB, And binds tighter than Or, so each clause reads as counter And Totaal = "20" And
        ' op >= "24". The sign is "-" only when all three hold for one exercise. Any other
        ' finished exercise, including one where Totaal is not "20", falls to the ElseIf and gets
        ' "+".
        If lbTel1.Text = "101" And Totaal = "20" And op >= "24" Or lbTel2.Text = "101" And Totaal = "20" And op >= "24" Or lbTel3.Text = "101" And Totaal = "20" And op >= "24" Or lbTel4.Text = "101" And Totaal = "20" And op >= "24" Or lbTel5.Text = "21" And Totaal = "20" And op >= "24" Or lbTel6.Text = "21" And Totaal = "20" And op >= "24" Or lbTel7.Text = "21" And Totaal = "20" And op >= "24" Or lbTel8.Text = "21" And Totaal = "20" And op >= "24" Then
            voldoende.Text = "-"
            ' The sign and the sound are set together, so the sound a player hears always matches
            ' the grade that is stored.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "101" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Then
            voldoende.Text = "+"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' Stores one result row per finish, only when Totaal is "20". The first counter that
        ' matches, checked from lbTel1 to lbTel8, picks the exercise label and its number from 1
        ' to 8. The call passes tbFam.Text, tbNaam.Text, Goed, Fout and the voldoende.Text just
        ' set above. A finish with another Totaal still shows the panel but stores nothing.
        If lbTel1.Text = "101" And Totaal = "20" Then
            resultaat_invoegen("1-SPIEGELBEELDWOORDEN VISUEEL - RAAM-MAAR--letters annklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "101" And Totaal = "20" Then
            resultaat_invoegen("2-SPIEGELBEELDWOORDEN VISUEEL - KAT-TAK--letters annklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "101" And Totaal = "20" Then
            resultaat_invoegen("3-SPIEGELBEELDWOORDEN VISUEEL - POES-SOEP--letters annklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "101" And Totaal = "20" Then
            resultaat_invoegen("4-SPIEGELBEELDWOORDEN VISUEEL - RAAM-MAAR-KAT-TAK-... letters annklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "21" And Totaal = "20" Then
            ' From exercise 5 on, the stored label changes from clicking letters to clicking the
            ' mirrored word, matching the switch in end value from "101" to "21".
            resultaat_invoegen("5-SPIEGELBEELDWOORDEN VISUEEL - RAAM--spiegelbeeldwoord aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("6-SPIEGELBEELDWOORDEN VISUEEL - KAT--spiegelbeeldwoord aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("7-SPIEGELBEELDWOORDEN VISUEEL - POES--spiegelbeeldwoord aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel8.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("8-SPIEGELBEELDWOORDEN VISUEEL - RAAM-KAT--...spiegelbeeldwoord aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If
        ' Picks the evaluation picture and two messages from op, once per exercise. "20" and "21"
        ' show picBlij, "22" and "23" show picFier, and ">= 24" shows picSip. For example,
        ' exercise 1 with op "22" shows picFier, "twee fou-ten ! goed ge-werkt," and directs the
        ' player to menu number 2. When Totaal is not "20", no branch matches and no picture or
        ' message is set.
        If lbTel1.Text = "101" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."
        ElseIf lbTel2.Text = "101" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."
        ElseIf lbTel3.Text = "101" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."
        ElseIf lbTel4.Text = "101" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."

        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 6."

        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 7."

        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 8."
        End If
    End Sub

End Class
