' When Timer1200 fires, the form closes off the current feedback moment and, if one of seven
' exercises has been completed, grades it and records it. The label counters lbTel1 to lbTel7
' identify the exercise: the one whose text reads "120" is treated as finished. The fields Totaal
' and op decide between pass and fail and choose the feedback message. The steps run in a fixed
' order. First the visible feedback controls are reset. Then the evaluation panel gets its mark
' and a sound. Then resultaat_invoegen stores that mark with the texts of tbFam and tbNaam and the
' Goed and Fout values. Last, a picture and message send the user to the next menu number or back
' to the same one.
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    Private Sub Timer1200_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1200.Tick
        ' The timer is switched off first, so the handler runs once each time the timer is
        ' started, not on every interval.
        Timer1200.Enabled = False
        ' VB gives And priority over Or, so this reads as four pairs: goed1 is shown and one of
        ' lbTel1 to lbTel4 is not 0. Any pair makes Info visible. Each label text is compared with
        ' the number 0 numerically, so a counter reading "0" does not count. Counters 5 to 7 are
        ' not checked here.
        If goed1.Visible = True And lbTel1.Text <> 0 Or goed1.Visible = True And lbTel2.Text <> 0 Or goed1.Visible = True And lbTel3.Text <> 0 Or goed1.Visible = True And lbTel4.Text <> 0 Then Info.Visible = True
        ' While goed1 is still shown, these five controls go back to a start state in which raad0
        ' is the only one of them visible.
        If goed1.Visible = True Then
            raad0.Visible = True
            raad1.Visible = False
            raadx.Visible = False
            KlikX.Visible = False
            goed1.Visible = False
        End If
        'Evaluatie van volledige opdracht; cijfer (voldoende-onvoldoende) + tempo + tijd
        If lbTel1.Text = "120" And Totaal = "40" And op >= "44" Or lbTel2.Text = "120" And Totaal = "40" And op >= "44" Or lbTel3.Text = "120" And Totaal = "40" And op >= "44" Or lbTel4.Text = "120" And Totaal = "40" And op >= "44" Or lbTel5.Text = "120" And Totaal = "40" And op >= "44" Or lbTel6.Text = "120" And Totaal = "40" And op >= "44" Or lbTel7.Text = "120" And Totaal = "40" And op >= "44" Then
            ' This branch is reached when any of the seven counters reads "120", Totaal is "40"
            ' and op is at least "44". The feedback below treats this as too many errors. The mark
            ' becomes "-", tempo and tijd are set to "0", and the evaluation panel opens.
            voldoende.Text = "-" : tempo.Text = "0" : tijd.Text = "0"
            evaluatiepanel.Visible = True
            ' The failing case uses logoff.wav and the passing case below uses Clap.wav, both from
            ' a fixed absolute path on drive C.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "120" Or lbTel2.Text = "120" Or lbTel3.Text = "120" Or lbTel4.Text = "120" Or lbTel5.Text = "120" Or lbTel6.Text = "120" Or lbTel7.Text = "120" Then
            ' Any other finished exercise gets "+", and Totaal is not checked here. Example:
            ' lbTel3 reads "120", Totaal is "40" and op is "42". That fails the first test because
            ' 42 is below 44, so this branch shows "+" with the clap sound. If no counter reads
            ' "120", neither branch runs and the panel is left as it was.
            voldoende.Text = "+" : tempo.Text = "0" : tijd.Text = "0"
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' This must run after the mark is set, because voldoende.Text is passed to
        ' resultaat_invoegen. Moving it earlier would store whatever mark the label held before.
        ' The first counter at "120", checked from 1 to 7, picks the exercise description, so at
        ' most one result is written per tick. The tijd and tempo passed along have just been set
        ' to "0".
        If lbTel1.Text = "120" Then 'Invoegen resultaat 
            resultaat_invoegen("1-PRODUCTENVELD-1 -- tellen met sprongen van 5 en van 10 door op de juiste cijfers te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "120" Then
            resultaat_invoegen("2-PRODUCTENVELD-1 -- tellen met sprongen van 4 en van 8 door op de juiste cijfers te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "120" Then
            resultaat_invoegen("3-PRODUCTENVELD-1 -- tellen met sprongen van 3 en van 6 door op de juiste cijfers te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "120" Then
            resultaat_invoegen("4-PRODUCTENVELD-1 -- tellen met sprongen van 7 en van 9 door op de juiste cijfers te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "120" Then
            ' Exercises 5 to 7 are described as forming product numbers for given factors, while 1
            ' to 4 count in fixed steps.
            resultaat_invoegen("5-PRODUCTENVELD-1 -- bij producten met factor 2-4-8 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "120" Then
            resultaat_invoegen("6-PRODUCTENVELD-1 -- bij producten met factor 3-6-9 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "120" Then
            resultaat_invoegen("7-PRODUCTENVELD-1 -- bij producten met factor 5-10-7 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' Each exercise follows the same five-way pattern. Op "40" shows picBlij with "all
        ' correct" and "41" shows picBlij with one error. "42" and "43" show picFier with two or
        ' three errors. "44" or more shows picSip and asks to redo the same menu number. Passing
        ' cases name the next menu number, so exercise 1 leads to number 2. Totaal must be "40" in
        ' every case; otherwise no picture or message is set, even when the panel shows "+". This
        ' method only shows the pictures and never hides them.
        If lbTel1.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 1 - alle resultaten 
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "120" And Totaal = "40" And op >= "44" Then
            ' This condition is the same as the one that set the mark to "-" for exercise 1. So
            ' the picSip picture and the "-" mark appear together.
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 2 - alle resultaten 
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "120" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 3 - alle resultaten 
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "120" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 4 - alle resultaten 
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "120" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 5 - alle resultaten 
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "120" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 6 - alle resultaten 
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "120" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf lbTel7.Text = "120" And Totaal = "40" And op = "40" Then  'italiaans volgorde 1e blok - menustap 7 - alle resultaten 
            ' Exercise 7 is the last menu step. Passing results end with "Je mag stoppen." instead
            ' of a next number, while too many errors still sends the user back to number 7.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "120" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "120" And Totaal = "40" And op = "42" Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "120" And Totaal = "40" And op = "43" Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "120" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        End If
    End Sub
End Class
