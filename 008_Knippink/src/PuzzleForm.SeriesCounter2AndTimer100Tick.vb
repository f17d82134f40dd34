' Each Timer100 tick re-pins the panel and evaluation-label layout, turns a "1+" mark in any of
' nine series counter labels into a full game reset followed by loading one puzzle, and then turns
' the visibility of result images and marker controls into sounds, score labels, feedback text and
' started timers. A Panel1 puzzle shows a word with its letters shuffled across single-letter
' labels and sets a sound file. A Panel2 puzzle shows a target word above sixteen candidate words.
' The handler takes all its input from control texts and Visible flags, so its blocks must run in
' this order: reset, load, sound, scoring, follow-up.
Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label whose Text triggers the second puzzle ("brak"): "1+" asks for a reset and load, and
    ''' the handler lowers it to "1" once the puzzle is loaded.
    ''' </summary>
    Friend WithEvents SeriesCounter2 As System.Windows.Forms.Label

    ''' <summary>
    ''' The "1+" marks, CorrectImage and foutx are cleared in the same tick they are acted on, so
    ''' each acts once. goed1 to goed2a are not cleared here, so their branch repeats every tick
    ''' while they stay visible.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Layout is reapplied on every tick, so any other move or resize of these panels and
        ' labels lasts at most one tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three evaluation labels stack at x 599: the first spans y 2 to 302, the second 302
        ' to 429 and the third 423 to 598.
        EvaluationLabel1.Location = New Point(599, 2)
        EvaluationLabel2.Location = New Point(599, 302)
        EvaluationLabel3.Location = New Point(599, 423)
        EvaluationLabel1.Size = New Size(379, 300)
        EvaluationLabel2.Size = New Size(379, 127)
        EvaluationLabel3.Size = New Size(379, 175)
        'naamcontrole
        If NameTextBox.Text = "" Then
            ' While the name is empty, focus moves back to the name box every tick, so focus given
            ' to any other control is lost within a tick.
            NameTextBox.Focus()
        End If
        'einde naamcontrole

        '-----------
        'reset puzzel
        If SeriesCounter1.Text = "1+" Or SeriesCounter2.Text = "1+" Or SeriesCounter3.Text = "1+" Or SeriesCounter4.Text = "1+" Or
            SeriesCounter5.Text = "1+" Or SeriesCounter6.Text = "1+" Or SeriesCounter7.Text = "1+" Or SeriesCounter8.Text = "1+" Or
            SeriesCounter9.Text = "1+" Then 'af aan keuzeva
            ' Any of the nine counters holding "1+" triggers this reset, but the chain below
            ' lowers only the first matching counter to "1". A second counter left at "1+"
            ' therefore repeats the reset on the next tick and then loads its own puzzle. The name
            ' is read here and into the raad texts at load time, so later edits to NameTextBox
            ' only show after the next load.
            InfoLabel.Text = NameTextBox.Text + ", klik op het woord met dezelfde  letters  als  het woord links."
            OnButton.Visible = True
            OnPicture.Visible = True
            OffButton.Visible = False
            OffLabel.Visible = False
            mnAudio.Visible = True
            '-----------
            Panel1.Visible = False
            Panel2.Visible = False
            mnInfo.Visible = False
            klikX.Visible = False
            klikY.Visible = False
            PuzzleHintLabel.Visible = False
            PuzzleWordLabel.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed together, so
            ' labels and fields restart from the same count.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            TotalCountLabel.Text = "0"
            OperationCountLabel.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ExerciseButton.Visible = False
            ' AnswerTopLabel1 is left out here; only the Panel2 branches below write it.
            AnswerTopLabel2.Text = ""
            AnswerTopLabel3.Text = ""
            AnswerTopLabel4.Text = ""
            AnswerTopLabel5.Text = ""
            AnswerTopLabel6.Text = ""
            AnswerTopLabel7.Text = ""
            AnswerTopLabel8.Text = ""
            AnswerTopLabel9.Text = ""
            AnswerTopLabel10.Text = ""
            AnswerTopLabel11.Text = ""
            AnswerTopLabel12.Text = ""
            AnswerTopLabel13.Text = ""
            AnswerTopLabel14.Text = ""
            AnswerTopLabel15.Text = ""

            AnswerBottomLabel1.Text = ""
            AnswerBottomLabel2.Text = ""
            AnswerBottomLabel3.Text = ""
            AnswerBottomLabel4.Text = ""
            AnswerBottomLabel5.Text = ""
            AnswerBottomLabel6.Text = ""
            AnswerBottomLabel7.Text = ""
            AnswerBottomLabel8.Text = ""
            AnswerBottomLabel9.Text = ""
            AnswerBottomLabel10.Text = ""
            AnswerBottomLabel11.Text = ""
            AnswerBottomLabel12.Text = ""
            AnswerBottomLabel13.Text = ""
            AnswerBottomLabel14.Text = ""
            AnswerBottomLabel15.Text = ""

            PuzzleHintLabel.Text = ""
            Puzzle1aLabel.Text = ""
            Puzzle2aLabel.Text = ""
            PuzzleLabel3A.Text = ""
            PuzzleLabel4A.Text = ""
            PuzzleLabel5A.Text = ""
            Puzzle1bLabel.Text = ""
            Puzzle2bLabel.Text = ""
            Puzzle3bLabel.Text = ""
            Puzzle4bLabel.Text = ""
            PuzzleLabel5B.Text = ""
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If
        'reset puzzel bij toetsen opnieuw doen
        'puzzel in orde zetten
        If SeriesCounter1.Text = "1+" Then 'af aan keuzeknip
            ' Lowering "1+" to "1" consumes the trigger, so this puzzle loads once. Because of the
            ' ElseIf chain, only the lowest-numbered counter holding "1+" is handled per tick.
            SeriesCounter1.Text = "1"
            '-----------
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " + NameTextBox.Text + "."
            raad1.Text = "Juist, " + NameTextBox.Text + " !  Lees het woord."
            raad2.Text = "Goed, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", kijk goed naar het woord bovenaan."
            ' Panel1 puzzles point the audio control at the word's sound file; Panel2 puzzles set
            ' none and hide mnAudio instead.
            audio.URL = "C:\Cyrono-cd\Geluiden\knip.mp3"
            ' Only this first branch shows mnInfo again after the reset hid it.
            mnInfo.Visible = True
            Panel1.Visible = True
            'panel1 items
            PuzzleWordLabel.Text = "knip"
            ' The letter labels hold the word's letters in shuffled order: "knip" appears as i, k,
            ' p, n. PuzzleLabel5 stays empty unless a fifth distinct letter is needed.
            Puzzle1Label.Text = "i"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "p"
            Puzzle4Label.Text = "n"
            PuzzleLabel5.Text = ""
        ElseIf SeriesCounter2.Text = "1+" Then 'af aan keuzebrak
            SeriesCounter2.Text = "1"
            '-----------
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " + NameTextBox.Text + "."
            raad1.Text = "Knap, " + NameTextBox.Text + " !  Lees het woord."
            raad2.Text = "Mooi, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", kijk goed naar het woord bovenaan."
            audio.URL = "C:\Cyrono-cd\Geluiden\brak.mp3"
            Panel1.Visible = True
            PuzzleWordLabel.Text = "brak"
            Puzzle1Label.Text = "a"
            Puzzle2Label.Text = "r"
            Puzzle3Label.Text = "b"
            Puzzle4Label.Text = "k"
            PuzzleLabel5.Text = ""
        ElseIf SeriesCounter3.Text = "1+" Then 'af aan keuzewoord
            SeriesCounter3.Text = "1"
            '-----------
            mnAudio.Visible = False
            raad0.Text = "Woorden met dezelfde letters.  Bekijk ze goed, " + NameTextBox.Text + " !"
            raad1.Text = "Goed zo, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad2.Text = "Fijn zo, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", het moeten dezelfde letters zijn."
            Panel2.Visible = True
            'panel2 items
            AnswerTopLabel1.Text = "knip"

            ClueLabel1.Text = "lost"
            ClueLabel2.Text = "kost"
            ClueLabel3.Text = "mast"
            ClueLabel4.Text = "pens"
            ClueLabel5.Text = "rasp"
            ClueLabel6.Text = "post"
            ClueLabel7.Text = "spil"
            ClueLabel8.Text = "prik"
            ClueLabel9.Text = "spit"
            ClueLabel10.Text = "mest"
            ClueLabel11.Text = "spul"
            ClueLabel12.Text = "lens"
            ClueLabel13.Text = "past"
            ClueLabel14.Text = "mist"
            ClueLabel15.Text = "pink"
            ClueLabel16.Text = "kust"
        ElseIf SeriesCounter4.Text = "1+" Then 'af aan keuzesleep
            SeriesCounter4.Text = "1"
            '-----------
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " + NameTextBox.Text + "."
            raad1.Text = "Prima, " + NameTextBox.Text + " !  Lees het woord."
            raad2.Text = "Bravo, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", kijk goed naar het woord bovenaan."
            audio.URL = "C:\Cyrono-cd\Geluiden\sleep.mp3"
            Panel1.Visible = True
            ' A repeated letter is shown once, so "sleep" uses only l, p, s, e and leaves
            ' PuzzleLabel5 empty; "kaart" and "spaar" work the same way.
            PuzzleWordLabel.Text = "sleep"
            Puzzle1Label.Text = "l"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "e"
            PuzzleLabel5.Text = ""
        ElseIf SeriesCounter5.Text = "1+" Then 'af aan keuzekaart
            SeriesCounter5.Text = "1"
            '-----------
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " + NameTextBox.Text + "."
            raad1.Text = "Goed gezien, " + NameTextBox.Text + " !  Lees het woord."
            raad2.Text = "Knap gedaan, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", kijk goed naar het woord bovenaan."
            audio.URL = "C:\Cyrono-cd\Geluiden\kaart.mp3"
            Panel1.Visible = True
            PuzzleWordLabel.Text = "kaart"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "k"
            Puzzle3Label.Text = "t"
            Puzzle4Label.Text = "a"
            PuzzleLabel5.Text = ""
        ElseIf SeriesCounter6.Text = "1+" Then 'af aan keuzewoord
            SeriesCounter6.Text = "1"
            '-----------
            mnAudio.Visible = False
            raad0.Text = "Woorden met dezelfde letters.  Bekijk ze goed, " + NameTextBox.Text + " !"
            raad1.Text = "Flink zo, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad2.Text = "Zeer goed, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", het moeten dezelfde letters zijn."
            Panel2.Visible = True
            'panel2 items
            AnswerTopLabel1.Text = "sleep"

            ClueLabel1.Text = "spaar"
            ClueLabel2.Text = "slag"
            ClueLabel3.Text = "snor"
            ClueLabel4.Text = "eerst"
            ClueLabel5.Text = "plek"
            ClueLabel6.Text = "traag"
            ClueLabel7.Text = "graag"
            ClueLabel8.Text = "stal"
            ClueLabel9.Text = "tros"
            ClueLabel10.Text = "snee"
            ClueLabel11.Text = "stuur"
            ClueLabel12.Text = "speel"
            ClueLabel13.Text = "slok"
            ClueLabel14.Text = "stoet"
            ClueLabel15.Text = "slak"
            ClueLabel16.Text = "lamp"
        ElseIf SeriesCounter7.Text = "1+" Then 'af aan keuzestoep
            SeriesCounter7.Text = "1"
            '-----------
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " + NameTextBox.Text + "."
            raad1.Text = "Proficiat, " + NameTextBox.Text + " !  Lees het woord."
            raad2.Text = "Prachtig, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", kijk goed naar het woord bovenaan."
            audio.URL = "C:\Cyrono-cd\Geluiden\stoep.mp3"
            Panel1.Visible = True
            PuzzleWordLabel.Text = "stoep"
            Puzzle1Label.Text = "t"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "o"
            Puzzle4Label.Text = "s"
            ' "stoep" has five distinct letters, so it is the one puzzle that fills PuzzleLabel5.
            PuzzleLabel5.Text = "e"
        ElseIf SeriesCounter8.Text = "1+" Then 'af aan keuzespaar
            SeriesCounter8.Text = "1"
            '-----------
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " + NameTextBox.Text + "."
            raad1.Text = "Uitstekend, " + NameTextBox.Text + " !  Lees het woord."
            raad2.Text = "Schitterend, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", kijk goed naar het woord bovenaan."
            audio.URL = "C:\Cyrono-cd\Geluiden\spaar.mp3"
            Panel1.Visible = True
            PuzzleWordLabel.Text = "spaar"
            Puzzle1Label.Text = "r"
            Puzzle2Label.Text = "p"
            Puzzle3Label.Text = "s"
            Puzzle4Label.Text = "a"
            PuzzleLabel5.Text = ""
        ElseIf SeriesCounter9.Text = "1+" Then 'af aan keuzewoord
            SeriesCounter9.Text = "1"
            '-----------
            mnAudio.Visible = False
            raad0.Text = "Woorden met dezelfde letters.  Bekijk ze goed, " + NameTextBox.Text + " !"
            raad1.Text = "Fantastisch, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad2.Text = "Formidabel, " + NameTextBox.Text + " !  Lees de twee woorden."
            raad3.Text = "Fout, " + NameTextBox.Text + ", het moeten dezelfde letters zijn."
            Panel2.Visible = True
            'panel2 items
            AnswerTopLabel1.Text = "stoep"

            ClueLabel1.Text = "stok"
            ClueLabel2.Text = "kurk"
            ClueLabel3.Text = "tros"
            ClueLabel4.Text = "stam"
            ClueLabel5.Text = "merk"
            ClueLabel6.Text = "step"
            ClueLabel7.Text = "lost"
            ClueLabel8.Text = "moord"
            ClueLabel9.Text = "woord"
            ClueLabel10.Text = "stap"
            ClueLabel11.Text = "knip"
            ClueLabel12.Text = "lest"
            ClueLabel13.Text = "poets"
            ClueLabel14.Text = "part"
            ClueLabel15.Text = "nipt"
            ClueLabel16.Text = "kast"
        End If
        'einde puzzel in orde zetten
        'af aan goed of fout
        If CorrectImage.Visible And OnPicture.Visible = True Then
            ' "=" binds tighter than And, so this reads CorrectImage.Visible And
            ' (OnPicture.Visible = True): the sound plays only while OnPicture is shown. The block
            ' runs before the next one hides CorrectImage and foutx, so both see the same tick's
            ' state.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible And OnPicture.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If
        If CorrectImage.Visible = True Then
            ' Hiding CorrectImage at once consumes the result, so GoedScore, TotaalScore and
            ' OpScore are called once per showing, not once per tick. Their return values fill the
            ' score labels.
            CorrectImage.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            lbGoed.Text = GoedScore()
            TotalCountLabel.Text = TotaalScore()
            OperationCountLabel.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong result likewise is consumed by hiding foutx. It shows the raad3 message and
            ' hides every goed marker, so the follow-up chain below falls through to the fout or
            ' hint branches.
            foutx.Visible = False
            raad3.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            lbFout.Text = FoutScore()
            TotalCountLabel.Text = TotaalScore()
            OperationCountLabel.Text = OpScore()
        End If
        'goed1 tot en met fout1
        If goed1.Visible = True Then
            ' Only the first visible marker applies, in the order goed1, goed2, goed1a, goed2a.
            ' goed1 and goed2 also blank PuzzleWordLabel and show klikX or klikY; the "a" variants
            ' keep the word. goed1 starts Timer2000, the others Timer4000.
            klikX.Visible = True
            raad1.Visible = True
            raad3.Visible = False
            PuzzleWordLabel.Text = ""
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then
            klikY.Visible = True
            raad2.Visible = True
            raad3.Visible = False
            PuzzleWordLabel.Text = ""
            Timer4000.Enabled = True
        ElseIf goed1a.Visible = True Then
            raad1.Visible = True
            raad3.Visible = False
            Timer4000.Enabled = True
        ElseIf goed2a.Visible = True Then
            raad2.Visible = True
            raad3.Visible = False
            Timer4000.Enabled = True
        ElseIf SeriesCounter10.Text = "1" And Puzzle1bLabel.Text = "" Then
            ' Reached only when no goed marker is visible. The hint stays hidden while
            ' SeriesCounter10 is "1" and Puzzle1bLabel is empty, even if Puzzle1aLabel already has
            ' text.
            PuzzleHintLabel.Visible = False 'gunstig
        ElseIf fout1.Visible = True Or fout1a.Visible = True Then
            ' Either fout marker being visible keeps the hint hidden, and this check comes before
            ' the text checks below.
            PuzzleHintLabel.Visible = False 'ongunstig
        ElseIf Puzzle1aLabel.Text <> "" And fout1.Visible = False Or 'goed1 te schrijven
            Puzzle1bLabel.Text <> "" And fout1.Visible = False Then
            ' And binds tighter than Or, so this runs when fout1 is hidden and either
            ' Puzzle1aLabel or Puzzle1bLabel has text. Setting SeriesCounter10 to "0" keeps the
            ' branch for "1" above from hiding the hint on later ticks. Example: Puzzle1aLabel
            ' "k", Puzzle1bLabel "" and SeriesCounter10 "0" land here and show the hint.
            SeriesCounter10.Text = "0"
            PuzzleHintLabel.Visible = True
        End If

    End Sub

End Class
