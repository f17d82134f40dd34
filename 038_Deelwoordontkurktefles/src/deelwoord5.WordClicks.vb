' Handles clicks for a sentence exercise on a Windows Forms form that runs in two rounds of ten
' sentences, using the text of lbTel1 as the only progress state that the sentence handlers read
' and write. The handlers for sentence labels lb1 to lb10 react to a wrong pick by colouring the
' label, showing fout0 and foutx, and filling raad4a and raad4b with an example phrase, without
' touching lbTel1. The handlers for right-word labels lb1a to lb10a move lbTel1 on to the next
' sentence number, so sentences must be answered in order, and each step enables only the next
' pair of handlers. The heading label handlers ignore lbTel1 and only switch on Timer80.
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

#Region "lb1 t/m lb10"
#Region "raad oefeningen"
    ''' <summary>
    ''' Clicking a sentence label in the current sentence counts as a wrong answer. It turns the
    ''' label light blue, shows fout0 and foutx, and puts an example phrase in raad4a and raad4b.
    ''' lbTel1 is not changed, so the pupil stays on the same sentence and can click again.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' Every lbN handler reacts only when lbTel1 holds its sentence number in either round,
        ' sentence N or N+10. Clicks on labels of other sentences do nothing.
        If lbTel1.Text = "1" Then
            ' No handler here sets lb1 back to its earlier colour, so the light blue stays until
            ' lb1a_Click paints the label lemon chiffon for a right answer.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' raad4a and raad4b are overwritten on every wrong click, so they hold the phrase of
            ' the sentence clicked most recently. For sentence 1 in the first round that is
            ' "verwachte" followed by "dag".
            raad4a.Text = "verwachte"
            raad4b.Text = "dag"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' The second-round branch runs the same five steps in the same order as the first, so
            ' the two branches differ only in the state they match and the two texts they write.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "gehoorde"
            raad4b.Text = "klacht"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Worked case: with lbTel1 at "2", a click on lb2 writes "verbrande" and "man"; at "12" it
    ''' writes "ingebeelde" and "ziekte". At any other value, such as "3" after the right word was
    ''' found, the click does nothing, so the lemon chiffon set by lb2a_Click is not turned back to
    ''' light blue.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "verbrande"
            raad4b.Text = "man"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "ingebeelde"
            raad4b.Text = "ziekte"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "gelukte"
            raad4b.Text = "goocheltruc"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "uitgebrande"
            raad4b.Text = "huis"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' As in every sentence-label handler, a wrong click can be repeated any number of times; each
    ''' repeat sets the same colour, visibility and texts again, so the result does not depend on
    ''' how often the pupil clicks.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "verbeterde"
            raad4b.Text = "huistaken"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "toegejuichte"
            raad4b.Text = "renner"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "doorweekte"
            raad4b.Text = "kleren"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "stukgegooide"
            raad4b.Text = "ruiten"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Only the exact strings "6" and "16" match here, because the comparison is plain string
    ''' equality on lbTel1.Text and not a numeric test.
    ''' </summary>
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "ontsnapte"
            raad4b.Text = "gevangene"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "neergestorte"
            raad4b.Text = "vliegtuig"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "ontkurkte"
            raad4b.Text = "fles"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "gebraden"
            raad4b.Text = "kippen"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The phrase pairs are fixed per sentence and round, so changing an exercise sentence means
    ''' editing the texts in both this handler and the matching lb8a handler's sentence.
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "geredde"
            raad4b.Text = "meisje"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "begonnen"
            raad4b.Text = "wedstrijd"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "gehaaste"
            raad4b.Text = "voetganger"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "gestolen"
            raad4b.Text = "goederen"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb10 covers the last sentence of each round, matched by "10" in the first round and "20" in
    ''' the second.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "geparkeerde"
            raad4b.Text = "wagens"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "overleden"
            raad4b.Text = "oma"
            foutx.Visible = True
        End If
    End Sub
#End Region
#Region "lb1a t/m lb10a"
    ''' <summary>
    ''' Clicking the right word advances lbTel1 by one sentence, for example "1" to "2" or "14" to
    ''' "15". It also turns the matching sentence label lemon chiffon and the clicked word red, and
    ''' shows the check images.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' A right-word label matches only its own sentence number. Clicking it again after the
        ' counter has moved on does nothing, so a sentence cannot be counted twice.
        If lbTel1.Text = "1" Then
            ' lbTel1 keeps the counter as text, and every handler compares it with an exact
            ' string, so any code that writes lbTel1 must use the same plain digits, since "02" or
            ' " 2" would match no handler.
            lbTel1.Text = "2"
            ' Setting the background here replaces the light blue left by any earlier wrong click
            ' on the same sentence.
            lb1.BackColor = Color.LemonChiffon
            ' The red foreground marks the word that was right, and no handler here resets it, so
            ' it stays visible as a record of the answered sentence.
            lb1a.ForeColor = Color.Red
            ' Odd sentences show goed1 and even sentences show goed2 in both rounds. Sentence 1
            ' and sentence 11 both use goed1.
            goed1.Visible = True
            ' goedx is shown for every right answer, next to whichever of goed1 or goed2 belongs
            ' to the sentence.
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' In the second round, sentence 1 moves the state from "11-" to "12". After that, the
            ' labels follow the plain numbers again, as in the first round.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            ' Trace: with lbTel1 at "2", this click sets it to "3", so the next click on lb2a or
            ' lb2 is ignored, and only lb3 and lb3a now react.
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            ' Even sentences show goed2 instead of goed1, matching the alternation started in
            ' lb1a_Click.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then
            ' Sentence 3 is odd, so goed1 is shown in both rounds, following the same alternation
            ' as sentences 1 and 5.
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
        End If
    End Sub
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' Here the foreground is set before the background, the reverse of the other branches;
            ' both only set independent properties, so the order has no effect.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then
            ' Each branch advances by exactly one, so a round can only finish by answering all ten
            ' sentences in sequence; there is no way to skip a sentence through these handlers.
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then
            ' "7" becomes "8" in the first round; the second-round branch below does the same step
            ' from "17" to "18".
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            ' From "9" the counter becomes "10", which is two characters long; the exact string
            ' match still works because the lb10 and lb10a handlers test for "10" literally.
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The last sentence of each round is handled here. The first round ends with "11".
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' The first-round end writes "11", per the summary above; the label colour and check
            ' images follow the same pattern as the earlier sentences.
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            ' Sentence 10 is even, so goed2 is shown here, as it is for sentence 20 in the branch
            ' below.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' "21" is not matched by any handler in this file. After this click, every sentence
            ' label and right-word label ignores further clicks.
            lbTel1.Text = "21"
            ' The final sentence gets the same visual feedback as every other sentence; only the
            ' counter value written above differs.
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
#End Region
#End Region
#Region "kopjes 1 t/m3"
    ''' <summary>
    ''' Each heading label in this region only sets Timer80.Enabled to True. None of them ever
    ''' disables it, so what follows depends on Timer80's Tick handler.
    ''' </summary>
    Private Sub stam1a_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles stam1a.Click
        ' The heading labels neither read nor change lbTel1, so they work at any point in either
        ' round and have no effect on sentence progress.
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub voor1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles voor1.Click
        ' The voor labels exist only in the "a" group; the "b" group below has no counterparts for
        ' voor1, voor2 and voor3.
        Timer80.Enabled = True
    End Sub
    Private Sub voor2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles voor2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub ge2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ge2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub stam2a_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang2a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub voor3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles voor3.Click
        ' Like every other heading handler, this one does not check which label was clicked; all
        ' of them lead to the same Timer80 state, so they cannot be told apart afterwards.
        Timer80.Enabled = True
    End Sub
    Private Sub ge3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ge3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub stam3a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles stam3a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang3a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uitgang3a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub naamw3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles naamw3.Click
        ' naamw3 and pv1a end the "a" group of thirteen heading handlers; adding a new heading
        ' label needs its own handler with the same single line.
        Timer80.Enabled = True
    End Sub
    Private Sub pv1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' The "b" labels work the same way as the "a" labels above: clicking any of them only enables
    ''' Timer80.
    ''' </summary>
    Private Sub stam1b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles stam1b.Click
        ' The ten "b" handlers share no state with each other or with the sentence handlers, apart
        ' from Timer80.
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang1b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uitgang1b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub ge2b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ge2b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub stam2b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles stam2b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang2b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uitgang2b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub ge3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ge3b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub stam3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles stam3b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uitgang3b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub naamw3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles naamw3b.Click
        Timer80.Enabled = True
    End Sub
    Private Sub pv1b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pv1b.Click
        ' This is the last of the twenty-three heading handlers; any of them can be clicked in any
        ' order with the same result.
        Timer80.Enabled = True
    End Sub
#End Region

End Class 'deelwoord5
