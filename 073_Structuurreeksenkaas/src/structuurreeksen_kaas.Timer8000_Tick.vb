' Runs the rhyme-word exercise forward one step each time the one-shot timer fires. It hides the
' last right-answer marker and puts the matching prompt back. When a series counter reaches a
' start value, it loads eight candidate first letters with their spaced word endings, the target
' word and, for listening series, its sound file. The counters lbTel1 to lbTel6 select the series:
' the stored results call 1 to 3 "look at the word" and 4 to 6 "listen to the word", and the pairs
' 1/4, 2/5 and 3/6 share word lists. A counter reading "101" ends the series, and the handler then
' grades it from Totaal and op, stores the result and shows feedback.
Partial Public Class structuurreeksen_kaas
    Inherits System.Windows.Forms.Form

    Private Sub Timer8000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8000.Tick
        ' Disabling the timer first makes each tick a single delayed step. The timer stays off
        ' until code elsewhere sets Enabled again, so it works as a pause after feedback and not
        ' as a repeating clock.
        Timer8000.Enabled = False
        ' At most one marker is handled per tick, and goed3 wins if both are visible. The goed3
        ' path restores the prompt to look at the word and pick the first letter. The goed4 path
        ' gives the listening form of the prompt instead.
        If goed3.Visible = True Then
            goed3.Visible = False
            ' The pupil's name from tbNaam is spliced into the sentence, and the hyphens split
            ' words into syllables like every other on-screen text here.
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " + tbNaam.Text + " !"
        ElseIf goed4.Visible = True Then
            goed4.Visible = False
            ' The audio player is made visible only on the goed4 path, because this prompt asks
            ' for a click on its white play triangle.
            audio.Visible = True
            raad0.Text = tbNaam.Text + ", klik  op  de  wit-te  drie-hoek."
        End If
        ' A counter value from 11 to 91 in steps of ten, in any of the six series, marks the start
        ' of a new item. The answer fields b1 to b8 are blanked before new letters load, so they
        ' start empty. Values 61 to 91 clear these fields, but no letter block below reacts to
        ' them, so lb and r keep their earlier contents for those values.
        If lbTel1.Text = "11" Or lbTel1.Text = "21" Or lbTel1.Text = "31" _
         Or lbTel1.Text = "41" Or lbTel1.Text = "51" Or lbTel1.Text = "61" Or lbTel1.Text = "71" _
         Or lbTel1.Text = "81" Or lbTel1.Text = "91" Or lbTel2.Text = "11" _
         Or lbTel2.Text = "21" Or lbTel2.Text = "31" Or lbTel2.Text = "41" Or lbTel2.Text = "51" _
         Or lbTel2.Text = "61" Or lbTel2.Text = "71" Or lbTel2.Text = "81" Or lbTel2.Text = "91" _
         Or lbTel3.Text = "11" Or lbTel3.Text = "21" Or lbTel3.Text = "31" Or lbTel3.Text = "41" _
         Or lbTel3.Text = "51" Or lbTel3.Text = "61" Or lbTel3.Text = "71" Or lbTel3.Text = "81" _
         Or lbTel3.Text = "91" Or lbTel4.Text = "11" Or lbTel4.Text = "21" Or lbTel4.Text = "31" _
         Or lbTel4.Text = "41" Or lbTel4.Text = "51" Or lbTel4.Text = "61" Or lbTel4.Text = "71" _
         Or lbTel4.Text = "81" Or lbTel4.Text = "91" Or lbTel5.Text = "11" Or lbTel5.Text = "21" _
         Or lbTel5.Text = "31" Or lbTel5.Text = "41" Or lbTel5.Text = "51" Or lbTel5.Text = "61" _
         Or lbTel5.Text = "71" Or lbTel5.Text = "81" Or lbTel5.Text = "91" Or lbTel6.Text = "11" _
         Or lbTel6.Text = "21" Or lbTel6.Text = "31" Or lbTel6.Text = "41" Or lbTel6.Text = "51" _
         Or lbTel6.Text = "61" Or lbTel6.Text = "71" Or lbTel6.Text = "81" Or lbTel6.Text = "91" Then
            b1.Text = ""
            b2.Text = ""
            b3.Text = ""
            b4.Text = ""
            b5.Text = ""
            b6.Text = ""
            b7.Text = ""
            b8.Text = ""
        End If
        ' Series 1 and 4 share a list of four items (11, 21, 31, 41). lb1 to lb8 get eight
        ' candidate first letters, and r1 to r8 all get one spaced ending, so each lb and r pair
        ' reads as a possible word. For 11 the ending is "a a s" and woord becomes "h a a s", so
        ' the matching candidate is lb4 with "h".
        If lbTel1.Text = "11" Or lbTel4.Text = "11" Then
            lb1.Text = "w"
            lb2.Text = "b"
            lb3.Text = "m"
            lb4.Text = "h"
            lb5.Text = "k"
            lb6.Text = "r"
            lb7.Text = "g"
            lb8.Text = "v"
            r1.Text = "a a s"
            r2.Text = "a a s"
            r3.Text = "a a s"
            r4.Text = "a a s"
            r5.Text = "a a s"
            r6.Text = "a a s"
            r7.Text = "a a s"
            r8.Text = "a a s"
        ElseIf lbTel1.Text = "21" Or lbTel4.Text = "21" Then
            lb1.Text = "b"
            lb2.Text = "p"
            lb3.Text = "m"
            lb4.Text = "k"
            lb5.Text = "v"
            lb6.Text = "l"
            lb7.Text = "z"
            lb8.Text = "w"
            r1.Text = "e e r"
            r2.Text = "e e r"
            r3.Text = "e e r"
            r4.Text = "e e r"
            r5.Text = "e e r"
            r6.Text = "e e r"
            r7.Text = "e e r"
            r8.Text = "e e r"
        ElseIf lbTel1.Text = "31" Or lbTel4.Text = "31" Then
            lb1.Text = "d"
            lb2.Text = "t"
            lb3.Text = "m"
            lb4.Text = "k"
            lb5.Text = "v"
            lb6.Text = "g"
            lb7.Text = "z"
            lb8.Text = "h"
            r1.Text = "e e l"
            r2.Text = "e e l"
            r3.Text = "e e l"
            r4.Text = "e e l"
            r5.Text = "e e l"
            r6.Text = "e e l"
            r7.Text = "e e l"
            r8.Text = "e e l"
        ElseIf lbTel1.Text = "41" Or lbTel4.Text = "41" Then
            lb1.Text = "m"
            lb2.Text = "k"
            lb3.Text = "n"
            lb4.Text = "h"
            lb5.Text = "f"
            lb6.Text = "b"
            lb7.Text = "d"
            lb8.Text = "v"
            r1.Text = "o o r"
            r2.Text = "o o r"
            r3.Text = "o o r"
            r4.Text = "o o r"
            r5.Text = "o o r"
            r6.Text = "o o r"
            r7.Text = "o o r"
            r8.Text = "o o r"
        End If
        ' Series 2 and 5 use five items (11 to 51). These letter blocks are separate If
        ' statements, not one ElseIf chain. If counters from two series matched on one tick, the
        ' later block would overwrite lb and r.
        If lbTel2.Text = "11" Or lbTel5.Text = "11" Then
            lb1.Text = "g"
            lb2.Text = "k"
            lb3.Text = "m"
            lb4.Text = "h"
            lb5.Text = "l"
            lb6.Text = "f"
            lb7.Text = "d"
            lb8.Text = "b"
            r1.Text = "i e r"
            r2.Text = "i e r"
            r3.Text = "i e r"
            r4.Text = "i e r"
            r5.Text = "i e r"
            r6.Text = "i e r"
            r7.Text = "i e r"
            r8.Text = "i e r"
        ElseIf lbTel2.Text = "21" Or lbTel5.Text = "21" Then
            lb1.Text = "w"
            lb2.Text = "l"
            lb3.Text = "m"
            lb4.Text = "h"
            lb5.Text = "j"
            lb6.Text = "z"
            lb7.Text = "d"
            lb8.Text = "v"
            r1.Text = "a a g"
            r2.Text = "a a g"
            r3.Text = "a a g"
            r4.Text = "a a g"
            r5.Text = "a a g"
            r6.Text = "a a g"
            r7.Text = "a a g"
            r8.Text = "a a g"
        ElseIf lbTel2.Text = "31" Or lbTel5.Text = "31" Then
            lb1.Text = "g"
            lb2.Text = "m"
            lb3.Text = "n"
            lb4.Text = "p"
            lb5.Text = "l"
            lb6.Text = "r"
            lb7.Text = "z"
            lb8.Text = "b"
            r1.Text = "i e t"
            r2.Text = "i e t"
            r3.Text = "i e t"
            r4.Text = "i e t"
            r5.Text = "i e t"
            r6.Text = "i e t"
            r7.Text = "i e t"
            r8.Text = "i e t"
        ElseIf lbTel2.Text = "41" Or lbTel5.Text = "41" Then
            lb1.Text = "t"
            lb2.Text = "f"
            lb3.Text = "m"
            lb4.Text = "h"
            lb5.Text = "p"
            lb6.Text = "z"
            lb7.Text = "d"
            lb8.Text = "k"
            r1.Text = "a a l"
            r2.Text = "a a l"
            r3.Text = "a a l"
            r4.Text = "a a l"
            r5.Text = "a a l"
            r6.Text = "a a l"
            r7.Text = "a a l"
            r8.Text = "a a l"
        ElseIf lbTel2.Text = "51" Or lbTel5.Text = "51" Then
            lb1.Text = "w"
            lb2.Text = "p"
            lb3.Text = "m"
            lb4.Text = "h"
            lb5.Text = "j"
            lb6.Text = "r"
            lb7.Text = "d"
            lb8.Text = "v"
            r1.Text = "a a r"
            r2.Text = "a a r"
            r3.Text = "a a r"
            r4.Text = "a a r"
            r5.Text = "a a r"
            r6.Text = "a a r"
            r7.Text = "a a r"
            r8.Text = "a a r"
        End If
        ' Series 3 and 6 split the endings into two rhyme groups on one screen: r1 to r4 share one
        ' ending and r5 to r8 another. For 11, the letters z, n, r and l pair with "a a d", and d,
        ' j, v and c pair with "o o d".
        If lbTel3.Text = "11" Or lbTel6.Text = "11" Then
            lb1.Text = "z"
            lb2.Text = "n"
            lb3.Text = "r"
            lb4.Text = "l"
            lb5.Text = "d"
            lb6.Text = "j"
            lb7.Text = "v"
            lb8.Text = "c"
            r1.Text = "a a d"
            r2.Text = "a a d"
            r3.Text = "a a d"
            r4.Text = "a a d"
            r5.Text = "o o d"
            r6.Text = "o o d"
            r7.Text = "o o d"
            r8.Text = "o o d"
        ElseIf lbTel3.Text = "21" Or lbTel6.Text = "21" Then
            lb1.Text = "r"
            lb2.Text = "w"
            lb3.Text = "b"
            lb4.Text = "l"
            lb5.Text = "h"
            lb6.Text = "p"
            lb7.Text = "t"
            lb8.Text = "k"
            r1.Text = "o o g"
            r2.Text = "o o g"
            r3.Text = "o o g"
            r4.Text = "o o g"
            r5.Text = "o o k"
            r6.Text = "o o k"
            r7.Text = "o o k"
            r8.Text = "o o k"
        ElseIf lbTel3.Text = "31" Or lbTel6.Text = "31" Then
            lb1.Text = "z"
            lb2.Text = "v"
            lb3.Text = "m"
            lb4.Text = "l"
            lb5.Text = "d"
            lb6.Text = "n"
            lb7.Text = "t"
            lb8.Text = "k"
            r1.Text = "i e n"
            r2.Text = "i e n"
            r3.Text = "i e n"
            r4.Text = "i e n"
            r5.Text = "i e s"
            r6.Text = "i e s"
            r7.Text = "i e s"
            r8.Text = "i e s"
        ElseIf lbTel3.Text = "41" Or lbTel6.Text = "41" Then
            lb1.Text = "z"
            lb2.Text = "b"
            lb3.Text = "r"
            lb4.Text = "l"
            lb5.Text = "t"
            lb6.Text = "w"
            lb7.Text = "g"
            lb8.Text = "n"
            r1.Text = "o o n"
            r2.Text = "o o n"
            r3.Text = "o o n"
            r4.Text = "o o n"
            r5.Text = "o o m"
            r6.Text = "o o m"
            r7.Text = "o o m"
            r8.Text = "o o m"
        ElseIf lbTel3.Text = "51" Or lbTel6.Text = "51" Then
            lb1.Text = "d"
            lb2.Text = "b"
            lb3.Text = "r"
            lb4.Text = "p"
            lb5.Text = "g"
            lb6.Text = "n"
            lb7.Text = "k"
            lb8.Text = "s"
            r1.Text = "o o s"
            r2.Text = "o o s"
            r3.Text = "o o s"
            r4.Text = "o o s"
            r5.Text = "o o t"
            r6.Text = "o o t"
            r7.Text = "o o t"
            r8.Text = "o o t"
        End If
        ' The target word comes from one ElseIf chain in the order 1/4, 2/5, 3/6, so here the
        ' first matching counter wins, unlike the letter blocks above. Words are spaced letter by
        ' letter like the r endings. For example, "b o o g" ends in the "o o g" shown in r1 to r4.
        If lbTel1.Text = "11" Or lbTel4.Text = "11" Then
            woord.Text = "h a a s"
        ElseIf lbTel1.Text = "21" Or lbTel4.Text = "21" Then
            woord.Text = "p e e r"
        ElseIf lbTel1.Text = "31" Or lbTel4.Text = "31" Then
            woord.Text = "d e e l"
        ElseIf lbTel1.Text = "41" Or lbTel4.Text = "41" Then
            woord.Text = "b o o r"
        ElseIf lbTel2.Text = "11" Or lbTel5.Text = "11" Then
            woord.Text = "b i e r"
        ElseIf lbTel2.Text = "21" Or lbTel5.Text = "21" Then
            woord.Text = "j a a g"
        ElseIf lbTel2.Text = "31" Or lbTel5.Text = "31" Then
            woord.Text = "b i e t"
        ElseIf lbTel2.Text = "41" Or lbTel5.Text = "41" Then
            woord.Text = "k a a l"
        ElseIf lbTel2.Text = "51" Or lbTel5.Text = "51" Then
            woord.Text = "h a a r"
        ElseIf lbTel3.Text = "11" Or lbTel6.Text = "11" Then
            woord.Text = "r a a d"
        ElseIf lbTel3.Text = "21" Or lbTel6.Text = "21" Then
            woord.Text = "b o o g"
        ElseIf lbTel3.Text = "31" Or lbTel6.Text = "31" Then
            woord.Text = "d i e n"
        ElseIf lbTel3.Text = "41" Or lbTel6.Text = "41" Then
            woord.Text = "b o o n"
        ElseIf lbTel3.Text = "51" Or lbTel6.Text = "51" Then
            woord.Text = "b o o s"
        End If
        ' Only the listening series 4 to 6 load a sound file into audio, named after the target
        ' word; series 1 to 3 leave audio.URL as it was. The same counter values pick both the
        ' file and woord, so for lbTel5 = "41" the word "k a a l" and the kaal recording go
        ' together.
        If lbTel4.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\haas.mp3"
        ElseIf lbTel4.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\peer.mp3"
        ElseIf lbTel4.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\deel.mp3"
        ElseIf lbTel4.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boor.mp3"
        ElseIf lbTel5.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bier.mp3"
        ElseIf lbTel5.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\jaag.mp3"
        ElseIf lbTel5.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\biet.mp3"
        ElseIf lbTel5.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kaal.mp3"
        ElseIf lbTel5.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\haar.mp3"
        ElseIf lbTel6.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raad.mp3"
        ElseIf lbTel6.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boog.mp3"
        ElseIf lbTel6.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dien.mp3"
        ElseIf lbTel6.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boon.mp3"
        ElseIf lbTel6.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boos.mp3"
        End If
        ' A counter reading "101" means the series is complete. And binds tighter than Or in
        ' Visual Basic, so each series forms its own counter, Totaal and op triple. The feedback
        ' texts below treat op above Totaal as the mistake count. Series 1 fails at 4 mistakes (op
        ' >= 44 of 40), series 2 and 3 at 5 (53 of 48), series 4 at 5 (45 of 40), and series 5 and
        ' 6 at 6 (54 of 48).
        If lbTel1.Text = "101" And Totaal = 40 And op >= 44 Or lbTel2.Text = "101" And Totaal = 48 And op >= 53 _
         Or lbTel3.Text = "101" And Totaal = 48 And op >= 53 Or lbTel4.Text = "101" And Totaal = 40 And op >= 45 Or lbTel5.Text = "101" And Totaal = 48 And op >= 54 Or lbTel6.Text = "101" And Totaal = 48 And op >= 54 Then
            ' "-" marks a fail. It is written before the result is stored, because voldoende.Text
            ' is passed on below as the pass or fail mark.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' The result is stored only when Totaal equals the series size: 40 for series 1 and 4, 48
        ' for the others. The first argument names the series number, its word list, and whether
        ' the word was seen or heard. Family name, first name, Goed, Fout and the "+" or "-" mark
        ' go along as they stand at this moment.
        If lbTel1.Text = "101" And Totaal = 40 Then
            resultaat_invoegen("1-STRUCTUURREEKSEN-2-BAAS-KAAS-...--beginletter invullen na bekijken woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "101" And Totaal = 48 Then
            resultaat_invoegen("2-STRUCTUURREEKSEN-2-BIET-GIET-...--beginletter invullen na bekijken woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "101" And Totaal = 48 Then
            resultaat_invoegen("3-STRUCTUURREEKSEN-2-BOOG-HOOG-...--beginletter invullen na bekijken woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "101" And Totaal = 40 Then
            resultaat_invoegen("4-STRUCTUURREEKSEN-2-BAAS-KAAS-...--beginletter invullen na beluisteren woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "101" And Totaal = 48 Then
            resultaat_invoegen("5-STRUCTUURREEKSEN-2-BIET-GIET-...--beginletter invullen na beluisteren woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "101" And Totaal = 48 Then
            resultaat_invoegen("6-STRUCTUURREEKSEN-2-BOOG-HOOG-...--beginletter invullen na beluisteren woord", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If
        ' The mistake count op minus Totaal picks the picture. picBlij shows for zero or one
        ' mistake, picFier from two up to one below the fail limit, and picSip at the limit. lbEv3
        ' sends a pass to the next menu number and a fail back to the same number. Example: series
        ' 1 with op = 42 has two mistakes, so it shows picFier, "twee fouten" and menu number 2.
        If lbTel1.Text = "101" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."
        ElseIf lbTel1.Text = "101" And Totaal = 40 And op >= 44 Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."
        ElseIf lbTel2.Text = "101" And Totaal = 48 And op = 48 Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = 48 And op = 49 Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = 48 And op = 50 Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = 48 And op = 51 Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = 48 And op = 52 Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."
        ElseIf lbTel2.Text = "101" And Totaal = 48 And op >= 53 Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."
        ElseIf lbTel3.Text = "101" And Totaal = 48 And op = 48 Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = 48 And op = 49 Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = 48 And op = 50 Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = 48 And op = 51 Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = 48 And op = 52 Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."
        ElseIf lbTel3.Text = "101" And Totaal = 48 And op >= 53 Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."
        ElseIf lbTel4.Text = "101" And Totaal = 40 And op = 40 Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = 40 And op = 42 Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = 40 And op = 43 Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = 40 And op = 44 Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."
        ElseIf lbTel4.Text = "101" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op = 48 Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op = 49 Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op = 50 Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op = 51 Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op = 52 Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op = 53 Then
            picFier.Visible = True
            lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."
        ElseIf lbTel5.Text = "101" And Totaal = 48 And op >= 54 Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op = 48 Then
            picBlij.Visible = True
            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op = 49 Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op = 50 Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op = 51 Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op = 52 Then
            picFier.Visible = True
            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op = 53 Then
            picFier.Visible = True
            lbEv1.Text = "vijf    fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."
        ElseIf lbTel6.Text = "101" And Totaal = 48 And op >= 54 Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 6."
        End If
    End Sub
End Class
