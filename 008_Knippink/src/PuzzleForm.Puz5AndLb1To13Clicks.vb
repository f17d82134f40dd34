' Handles clicks on one letter tile and thirteen clue labels of the puzzle form, deciding from the
' text of step counter labels whether a click is the awaited pick. The tile reads SeriesCounter5,
' SeriesCounter7 and SeriesCounter8, while the clue labels read SeriesCounter3, SeriesCounter6 and
' SeriesCounter9; these labels are the state shared by all handlers. A match rewrites the counter
' to the next step, writes a letter or word into a display label and sets the right/wrong markers,
' and the new counter text is what the next handler in the sequence tests. Because each handler
' runs its tests in a fixed order and stops at the first match, the exact texts the counters hold
' decide which handler, and which branch, takes a click. A click that matches nothing changes no
' counter and only shows error markers.
Partial Public Class PuzzleForm
    Inherits Form

    ''' <summary>
    ''' puz5 is a letter tile. A trailing "-" on a slot marks a step where this tile is awaited. A
    ''' match bumps the number, drops the "-" and writes one letter into a puzzle cell. The ElseIf
    ''' chain lets one click advance at most one slot, and SeriesCounter5 is tested before SeriesCounter7
    ''' and SeriesCounter8.
    ''' </summary>
    Private Sub puz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PuzzleLabel5.Click

        ' Each step is the slot text compared as a string. "26-" and "26" are different states,
        ' and any change to the exact text makes the step unmatchable.
        If SeriesCounter5.Text = "26-" Then
            ' Worked example: at "26-" a click sets "27" and puts "e" in PuzzleLabel3A. A second
            ' click finds "27", which no SeriesCounter5 branch tests, so it falls through to the
            ' SeriesCounter7 and SeriesCounter8 tests and then to the error branch.
            SeriesCounter5.Text = "27"
            PuzzleLabel3A.Text = "e"
            ' A right pick hides fout1 and raad3 but leaves foutx as it is.
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "31-" Then
            ' At "31-" the same tile fills Puzzle4bLabel instead of PuzzleLabel3A, so which cell
            ' gets the letter depends only on the step text.
            SeriesCounter5.Text = "32"
            Puzzle4bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "50-" Then
            SeriesCounter5.Text = "51"
            ' PuzzleLabel3A is written at several steps ("e" at "26-", "i" here, "e" at "90-"),
            ' and each write replaces the cell's text.
            PuzzleLabel3A.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "55-" Then
            SeriesCounter5.Text = "56"
            Puzzle4bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "90-" Then
            SeriesCounter5.Text = "91"
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "94-" Then
            SeriesCounter5.Text = "95"
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "107" Then
            ' Unlike the steps above, the plain "107" is matched and the click adds the dash,
            ' giving "107-". The same happens below for "111" and for SeriesCounter8 "114" and
            ' "119". No SeriesCounter5 branch tests "107-", so a second click does not match here.
            SeriesCounter5.Text = "107-"
            PuzzleLabel3A.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter5.Text = "111" Then
            SeriesCounter5.Text = "111-"
            Puzzle3bLabel.Text = "u"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter7.Text = "3-" Then
            ' SeriesCounter7 is reached only when SeriesCounter5 holds none of the eight values
            ' tested above. At "3-" it becomes "4" and PuzzleLabel4A gets "e".
            SeriesCounter7.Text = "4"
            PuzzleLabel4A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter7.Text = "6-" Then
            SeriesCounter7.Text = "7"
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "59-" Then
            ' SeriesCounter8 is tested last, so its steps are taken only when neither
            ' SeriesCounter5 nor SeriesCounter7 matches.
            SeriesCounter8.Text = "60"
            PuzzleLabel4A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "62-" Then
            SeriesCounter8.Text = "63"
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "83-" Then
            SeriesCounter8.Text = "84"
            PuzzleLabel4A.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "86-" Then
            SeriesCounter8.Text = "87"
            Puzzle3bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "98-" Then
            SeriesCounter8.Text = "99"
            PuzzleLabel3A.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "102-" Then
            SeriesCounter8.Text = "103"
            Puzzle3bLabel.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "107-" Then
            ' "107-" is an awaited state for SeriesCounter8, while for SeriesCounter5 it is a
            ' state this tile writes. Each counter is a separate label, so the two never affect
            ' each other.
            SeriesCounter8.Text = "108"
            PuzzleLabel4A.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "111-" Then
            SeriesCounter8.Text = "112"
            Puzzle4bLabel.Text = "i"
            fout1.Visible = False
            raad3.Visible = False

        ElseIf SeriesCounter8.Text = "114" Then
            ' Puzzle2aLabel is written only by this branch, where the plain "114" becomes "114-"
            ' and the cell gets "o".
            SeriesCounter8.Text = "114-"
            Puzzle2aLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf SeriesCounter8.Text = "119" Then
            SeriesCounter8.Text = "119-"
            Puzzle3bLabel.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' A wrong pick changes no slot text, so the same step can be retried any number of
            ' times.
            fout1.Visible = True
            foutx.Visible = True
        End If

        ' The sound check sits after the If, so it runs on a right and a wrong pick alike. Only
        ' OnPicture.Visible decides whether goed2.wav is played.
        If OnPicture.Visible = True Then
            ' The path is absolute, so the sound is found only when the file sits at exactly this
            ' location.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If
    End Sub

    ''' <summary>
    ''' ClueLabel1 is the right pick at SeriesCounter3 steps 5 and 19, SeriesCounter6 steps 4 and 20, and
    ''' SeriesCounter9 steps 14 and 18. Every other state shows the error.
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClueLabel1.Click

        ' Counters are tested in the order SeriesCounter3, SeriesCounter6, SeriesCounter9, and only the
        ' first match advances. A counter that is not in play must hold a value no branch here
        ' tests, or it takes the click from the others.
        If SeriesCounter3.Text = "5" Then
            ' Worked example: at "5" a click sets "6". A second click then finds "6", which this
            ' handler does not test, so it shows the error rather than advancing twice.
            SeriesCounter3.Text = "6"
            ' AnswerBottomLabel5 is also written at SeriesCounter6 "20" here, SeriesCounter9 "5"
            ' in ClueLabel2, SeriesCounter6 "5" and SeriesCounter9 "20" in ClueLabel10, and
            ' SeriesCounter3 "20" in ClueLabel13, so the last step reached sets its text.
            AnswerBottomLabel5.Text = "lost"
            ' The clue is blanked to show it is used, but the label still takes clicks and can
            ' match a later step, such as SeriesCounter3 "19" here.
            ClueLabel1.Text = ""
            ' Each right pick shows one of goed1a and goed2a and hides the other, so after any
            ' right pick exactly one of the pair is visible. Which one is set per step.
            goed2a.Visible = False
            goed1a.Visible = True
            ' CorrectImage is shown but never hidden in these handlers. A right pick also leaves
            ' fout1a and foutx visible if an earlier wrong pick showed them.
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "19" Then
            ' Step 19 is reached after ClueLabel11 moves SeriesCounter3 from "18" to "19". Here
            ' goed2a shows rather than goed1a.
            SeriesCounter3.Text = "20"
            AnswerBottomLabel4.Text = "slag"
            ClueLabel1.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "4" Then
            ' Worked example: with SeriesCounter3 at "0", as set when the exercise starts, and
            ' SeriesCounter6 at "4", the first two tests fail and this branch sets SeriesCounter6
            ' to "5" and writes "spaar".
            SeriesCounter6.Text = "5"
            AnswerBottomLabel4.Text = "spaar"
            ClueLabel1.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "20" Then
            SeriesCounter6.Text = "21"
            AnswerBottomLabel5.Text = "blut"
            ClueLabel1.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "14" Then
            ' SeriesCounter9 "14" follows ClueLabel11 at "13", and the "15" set here is taken next
            ' by ClueLabel4.
            SeriesCounter9.Text = "15"
            AnswerBottomLabel14.Text = "stok"
            ClueLabel1.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "18" Then
            SeriesCounter9.Text = "19"
            AnswerBottomLabel3.Text = "sleep"
            ClueLabel1.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            ' A wrong pick changes no counter or text, so the clue keeps its word and can be tried
            ' again.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' ClueLabel2 is the right pick at SeriesCounter3 steps 11 and 17, SeriesCounter6 steps 12 and 28,
    ''' and SeriesCounter9 steps 5 and 23.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel2.Click
        ' Steps 11 and 17 both land on this label. Blanking ClueLabel2 after the first does not
        ' stop the second, because only the counter text is tested.
        If SeriesCounter3.Text = "11" Then
            SeriesCounter3.Text = "12"
            AnswerBottomLabel11.Text = "kost"
            ClueLabel2.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "17" Then
            SeriesCounter3.Text = "18"
            ' AnswerBottomLabel2 already holds "post" from SeriesCounter3 step 2 in ClueLabel6,
            ' and step 17 replaces it with "drop".
            AnswerBottomLabel2.Text = "drop"
            ClueLabel2.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "12" Then
            SeriesCounter6.Text = "13"
            AnswerBottomLabel12.Text = "slag"
            ClueLabel2.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "28" Then
            SeriesCounter6.Text = "29"
            AnswerBottomLabel13.Text = "spel"
            ClueLabel2.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "5" Then
            SeriesCounter9.Text = "6"
            AnswerBottomLabel5.Text = "kurk"
            ClueLabel2.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "23" Then
            ' SeriesCounter9 "23" follows ClueLabel12 at "22", and the "24" set here is taken next
            ' by ClueLabel5.
            SeriesCounter9.Text = "24"
            AnswerBottomLabel8.Text = "roest"
            ClueLabel2.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            ' A miss shows fout1a and foutx but does not hide goed1a, goed2a or CorrectImage left
            ' by an earlier right pick.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' ClueLabel3 is the right pick at SeriesCounter3 steps 14 and 21, SeriesCounter6 steps 9 and 27, and
    ''' SeriesCounter9 steps 3 and 25.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel3.Click
        ' SeriesCounter3 "14" follows ClueLabel16 at "13", and the "15" set here is taken next by
        ' ClueLabel7.
        If SeriesCounter3.Text = "14" Then
            SeriesCounter3.Text = "15"
            AnswerBottomLabel14.Text = "mast"
            ClueLabel3.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "21" Then
            SeriesCounter3.Text = "22"
            AnswerBottomLabel6.Text = "plak"
            ClueLabel3.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "9" Then
            SeriesCounter6.Text = "10"
            AnswerBottomLabel9.Text = "snor"
            ClueLabel3.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "27" Then
            SeriesCounter6.Text = "28"
            AnswerBottomLabel12.Text = "niest"
            ClueLabel3.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "3" Then
            ' SeriesCounter9 "3" is what ClueLabel5 writes at "2", so picking ClueLabel5 and then
            ' ClueLabel3 advances SeriesCounter9 twice, as long as neither SeriesCounter3 nor
            ' SeriesCounter6 matches first.
            SeriesCounter9.Text = "4"
            AnswerBottomLabel3.Text = "tros"
            ClueLabel3.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "25" Then
            SeriesCounter9.Text = "26"
            AnswerBottomLabel10.Text = "kaart"
            ClueLabel3.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' ClueLabel4 is the right pick at SeriesCounter3 steps 10 and 28, SeriesCounter6 steps 11 and 24,
    ''' and SeriesCounter9 steps 15 and 27.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel4.Click
        ' Worked example: ClueLabel12 takes SeriesCounter3 "9" and writes "lens", making it "10".
        ' This branch then takes "10", writes "pens" and sets "11" for ClueLabel2.
        If SeriesCounter3.Text = "10" Then
            SeriesCounter3.Text = "11"
            AnswerBottomLabel10.Text = "pens"
            ClueLabel4.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "28" Then
            ' Step 28 follows ClueLabel7 at "27", and the "29" set here is taken next by
            ' ClueLabel10.
            SeriesCounter3.Text = "29"
            AnswerBottomLabel13.Text = "slik"
            ClueLabel4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "11" Then
            SeriesCounter6.Text = "12"
            AnswerBottomLabel11.Text = "eerst"
            ClueLabel4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "24" Then
            ' SeriesCounter6 "24" follows ClueLabel10 at "23", and the "25" set here is taken next
            ' by ClueLabel8.
            SeriesCounter6.Text = "25"
            AnswerBottomLabel9.Text = "trof"
            ClueLabel4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "15" Then
            SeriesCounter9.Text = "16"
            AnswerBottomLabel15.Text = "stam"
            ClueLabel4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "27" Then
            ' AnswerBottomLabel12 is written at several steps ("prik", "molk", "slag", "niest",
            ' "kast" and "steel" here), so its text reflects the last matching step.
            SeriesCounter9.Text = "28"
            AnswerBottomLabel12.Text = "steel"
            ClueLabel4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' ClueLabel5 is the right pick at SeriesCounter3 steps 7 and 24, SeriesCounter6 steps 3 and 17, and
    ''' SeriesCounter9 steps 2 and 24.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel5.Click
        If SeriesCounter3.Text = "7" Then
            ' SeriesCounter3 "7" follows ClueLabel9 at "6", and the "8" set here is taken next by
            ' ClueLabel13.
            SeriesCounter3.Text = "8"
            AnswerBottomLabel7.Text = "rasp"
            ClueLabel5.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "24" Then
            SeriesCounter3.Text = "25"
            AnswerBottomLabel9.Text = "melk"
            ClueLabel5.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "3" Then
            ' The SeriesCounter6 run opens with ClueLabel12 at "1", then ClueLabel13 at "2", then
            ' this branch at "3", which sets "4" for ClueLabel1.
            SeriesCounter6.Text = "4"
            AnswerBottomLabel3.Text = "plek"
            ClueLabel5.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "17" Then
            SeriesCounter6.Text = "18"
            AnswerBottomLabel2.Text = "bijl"
            ClueLabel5.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "2" Then
            ' SeriesCounter9 "2" follows ClueLabel13 at "1".
            SeriesCounter9.Text = "3"
            AnswerBottomLabel2.Text = "merk"
            ClueLabel5.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "24" Then
            SeriesCounter9.Text = "25"
            AnswerBottomLabel9.Text = "kreet"
            ClueLabel5.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True

        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' ClueLabel6 is the right pick at SeriesCounter3 step 2 only, SeriesCounter6 steps 14 and 21, and
    ''' SeriesCounter9 steps 7 and 26.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel6.Click
        If SeriesCounter3.Text = "2" Then
            ' Worked example: ClueLabel15 at step 1 sets SeriesCounter3 to "2". This branch takes
            ' "2" and sets "3", which ClueLabel11 takes next.
            SeriesCounter3.Text = "3"
            AnswerBottomLabel2.Text = "post"
            ClueLabel6.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "14" Then
            SeriesCounter6.Text = "15"
            AnswerBottomLabel14.Text = "traag"
            ClueLabel6.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "21" Then
            SeriesCounter6.Text = "22"
            AnswerBottomLabel6.Text = "keert"
            ClueLabel6.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "7" Then
            ' SeriesCounter9 "7" follows ClueLabel8 at "6", and the "8" set here is taken next by
            ' ClueLabel10.
            SeriesCounter9.Text = "8"
            AnswerBottomLabel7.Text = "step"
            ClueLabel6.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "26" Then
            SeriesCounter9.Text = "27"
            AnswerBottomLabel11.Text = "ruikt"
            ClueLabel6.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ClueLabel7 is the right pick at SeriesCounter3 steps 15 and 27 and SeriesCounter9 steps 9 and
    ''' "16-". No SeriesCounter6 step is tested, so this label never advances SeriesCounter6.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel7.Click
        If SeriesCounter3.Text = "15" Then
            ' This branch sets the plain "16", but the next SeriesCounter3 state the clue handlers
            ' test is "16-" in ClueLabel9. No clue handler tests "16", so while SeriesCounter3
            ' holds it, clicks do not advance SeriesCounter3.
            SeriesCounter3.Text = "16"
            AnswerBottomLabel15.Text = "spil"
            ClueLabel7.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "27" Then
            SeriesCounter3.Text = "28"
            AnswerBottomLabel12.Text = "molk"
            ClueLabel7.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "9" Then
            SeriesCounter9.Text = "10"
            AnswerBottomLabel9.Text = "lost"
            ClueLabel7.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "16-" Then
            ' "16-" is the only dashed state the clue handlers test, and it is used at step 16 of
            ' each counter: SeriesCounter3 in ClueLabel9, SeriesCounter6 in ClueLabel12 and
            ' SeriesCounter9 here.
            SeriesCounter9.Text = "17"
            AnswerBottomLabel1.Text = "paars"
            ClueLabel7.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' ClueLabel8 is the right pick at SeriesCounter3 steps 12 and 23, SeriesCounter6 steps 6 and 25, and
    ''' SeriesCounter9 steps 6 and 28.
    ''' </summary>
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel8.Click
        If SeriesCounter3.Text = "12" Then
            ' SeriesCounter3 "12" follows ClueLabel2 at "11", and the "13" set here is taken next
            ' by ClueLabel16.
            SeriesCounter3.Text = "13"
            AnswerBottomLabel12.Text = "prik"
            ClueLabel8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "23" Then
            SeriesCounter3.Text = "24"
            AnswerBottomLabel8.Text = "slap"
            ClueLabel8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "6" Then
            SeriesCounter6.Text = "7"
            AnswerBottomLabel6.Text = "stal"
            ClueLabel8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "25" Then
            ' SeriesCounter6 "25" follows ClueLabel4 at "24", and the "26" set here is taken next
            ' by ClueLabel11.
            SeriesCounter6.Text = "26"
            AnswerBottomLabel10.Text = "trek"
            ClueLabel8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "6" Then
            SeriesCounter9.Text = "7"
            AnswerBottomLabel6.Text = "moord"
            ClueLabel8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "28" Then
            ' SeriesCounter9 "28" follows ClueLabel4 at "27", and the "29" set here is taken next
            ' by ClueLabel9.
            SeriesCounter9.Text = "29"
            AnswerBottomLabel13.Text = "niets"
            ClueLabel8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ClueLabel9 is the right pick at SeriesCounter3 steps 6 and "16-", SeriesCounter6 steps 13 and 19,
    ''' and SeriesCounter9 step 29 only.
    ''' </summary>
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel9.Click
        ' SeriesCounter3 "6" is what ClueLabel1 writes at "5".
        If SeriesCounter3.Text = "6" Then
            SeriesCounter3.Text = "7"
            AnswerBottomLabel6.Text = "spit"
            ClueLabel9.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "16-" Then
            ' A match on "16-" sets the plain "17", so the dash appears only on the awaited state.
            ' ClueLabel2 takes "17" next.
            SeriesCounter3.Text = "17"
            AnswerBottomLabel1.Text = "krab"
            ClueLabel9.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "13" Then
            SeriesCounter6.Text = "14"
            AnswerBottomLabel13.Text = "tros"
            ClueLabel9.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "19" Then
            ' SeriesCounter6 "19" follows ClueLabel14 at "18", and the "20" set here is taken next
            ' by ClueLabel1.
            SeriesCounter6.Text = "20"
            AnswerBottomLabel4.Text = "stoer"
            ClueLabel9.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "29" Then
            ' This is the only SeriesCounter9 step this label accepts, and the "30" set here is
            ' taken next by ClueLabel11.
            SeriesCounter9.Text = "30"
            AnswerBottomLabel14.Text = "kruip"
            ClueLabel9.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' ClueLabel10 is the right pick at SeriesCounter3 steps 4 and 29, SeriesCounter6 steps 5 and 23, and
    ''' SeriesCounter9 steps 8 and 20.
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel10.Click
        If SeriesCounter3.Text = "4" Then
            ' SeriesCounter3 "4" follows ClueLabel11 at "3", and the "5" set here is taken next by
            ' ClueLabel1.
            SeriesCounter3.Text = "5"
            AnswerBottomLabel4.Text = "mest"
            ClueLabel10.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "29" Then
            ' Step 29 follows ClueLabel4 at "28", and the "30" set here is taken next by
            ' ClueLabel16.
            SeriesCounter3.Text = "30"
            AnswerBottomLabel14.Text = "kist"
            ClueLabel10.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "5" Then
            SeriesCounter6.Text = "6"
            AnswerBottomLabel5.Text = "snee"
            ClueLabel10.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "23" Then
            SeriesCounter6.Text = "24"
            AnswerBottomLabel8.Text = "leest"
            ClueLabel10.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "8" Then
            ' SeriesCounter9 "8" follows ClueLabel6 at "7", and the "9" set here is taken next by
            ' ClueLabel7.
            SeriesCounter9.Text = "9"
            AnswerBottomLabel8.Text = "stap"
            ClueLabel10.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "20" Then
            SeriesCounter9.Text = "21"
            AnswerBottomLabel5.Text = "trees"
            ClueLabel10.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' ClueLabel11 is the right pick at SeriesCounter3 steps 3 and 18, SeriesCounter6 steps 7 and 26, and
    ''' SeriesCounter9 steps 13 and 30.
    ''' </summary>
    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel11.Click
        If SeriesCounter3.Text = "3" Then
            SeriesCounter3.Text = "4"
            AnswerBottomLabel3.Text = "spul"
            ClueLabel11.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "18" Then
            ' Steps 3 and 18 both write AnswerBottomLabel3, so "kast" replaces "spul" once step 18
            ' is reached.
            SeriesCounter3.Text = "19"
            AnswerBottomLabel3.Text = "kast"
            ClueLabel11.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "7" Then
            SeriesCounter6.Text = "8"
            AnswerBottomLabel7.Text = "stuur"
            ClueLabel11.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "26" Then
            SeriesCounter6.Text = "27"
            AnswerBottomLabel11.Text = "tril"
            ClueLabel11.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "13" Then
            SeriesCounter9.Text = "14"
            AnswerBottomLabel13.Text = "knip"
            ClueLabel11.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "30" Then
            ' No clue handler tests "31" for any counter, so once SeriesCounter9 reaches it, as
            ' SeriesCounter3 does in ClueLabel16 and SeriesCounter6 in ClueLabel13, clicks no
            ' longer advance that counter.
            SeriesCounter9.Text = "31"
            AnswerBottomLabel15.Text = "stoep"
            ClueLabel11.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ClueLabel12 is the right pick at SeriesCounter3 steps 9 and 22, SeriesCounter6 steps 1 and "16-",
    ''' and SeriesCounter9 steps 10 and 22.
    ''' </summary>
    Private Sub lb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel12.Click
        ' SeriesCounter3 "9" follows ClueLabel13 at "8".
        If SeriesCounter3.Text = "9" Then
            SeriesCounter3.Text = "10"
            AnswerBottomLabel9.Text = "lens"
            ClueLabel12.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "22" Then
            SeriesCounter3.Text = "23"
            AnswerBottomLabel7.Text = "mark"
            ClueLabel12.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "1" Then
            ' "1" is the lowest step any clue handler tests. "0", which the counters hold once the
            ' exercise starts, matches no branch.
            SeriesCounter6.Text = "2"
            AnswerBottomLabel1.Text = "speel"
            ClueLabel12.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "16-" Then
            ' The "17" set here is taken next by ClueLabel5.
            SeriesCounter6.Text = "17"
            AnswerBottomLabel1.Text = "raakt"
            ClueLabel12.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "10" Then
            SeriesCounter9.Text = "11"
            AnswerBottomLabel10.Text = "lest"
            ClueLabel12.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "22" Then
            ' SeriesCounter9 "22" follows ClueLabel14 at "21", and the "23" set here is taken next
            ' by ClueLabel2.
            SeriesCounter9.Text = "23"
            AnswerBottomLabel7.Text = "weet"
            ClueLabel12.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' ClueLabel13 is the right pick at SeriesCounter3 steps 8 and 20, SeriesCounter6 steps 2 and 30, and
    ''' SeriesCounter9 steps 1 and 17.
    ''' </summary>
    Private Sub lb13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel13.Click
        ' SeriesCounter3 "8" follows ClueLabel5 at "7".
        If SeriesCounter3.Text = "8" Then
            SeriesCounter3.Text = "9"
            AnswerBottomLabel8.Text = "past"
            ClueLabel13.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "20" Then
            SeriesCounter3.Text = "21"
            AnswerBottomLabel5.Text = "trog"
            ClueLabel13.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "2" Then
            SeriesCounter6.Text = "3"
            AnswerBottomLabel2.Text = "slok"
            ClueLabel13.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "30" Then
            ' SeriesCounter6 "30" follows ClueLabel16 at "29", and "31" ends the SeriesCounter6
            ' steps the clue handlers test.
            SeriesCounter6.Text = "31"
            AnswerBottomLabel15.Text = "rest"
            ClueLabel13.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True

        ElseIf SeriesCounter9.Text = "1" Then
            ' Only this label accepts SeriesCounter9 "1", so ClueLabel13 opens the SeriesCounter9
            ' run and hands "2" to ClueLabel5.
            SeriesCounter9.Text = "2"
            AnswerBottomLabel1.Text = "poets"
            ClueLabel13.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "17" Then
            ' SeriesCounter9 "17" follows ClueLabel7 at "16-", and the "18" set here is taken next
            ' by ClueLabel1.
            SeriesCounter9.Text = "18"
            AnswerBottomLabel2.Text = "truus"
            ClueLabel13.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If



    End Sub

End Class
