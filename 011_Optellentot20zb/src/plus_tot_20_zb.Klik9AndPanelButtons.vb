' Handles the 9 digit button and the form's panel and menu buttons. Each exercise's progress is
' kept as text in the labels lbTel1 to lbTel6, and the digit handlers here and for 7 and 8 all
' read and advance these same labels, so a state one button leaves can be the state another button
' matches next. The name panel writes "1+" into lbTel1, and that is where exercises begin. The
' visibility of aan is the sound switch: btAan and btUit set it, and every digit handler checks it
' before setting audio.URL. The other handlers only show or hide panels, start navigation in
' Cyrono, or start ProcessRapport.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The digit 9 button. A click is accepted only when some counter is at a step whose answer is
    ''' 9. Only the first matching ElseIf runs, so lbTel1 is tested before lbTel2 and so on. One
    ''' click moves one counter by one step.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' In lbTel1 the units digit is the step. An x6 moves to x7 and fills som1b. An x8 jumps to
        ' the next tens plus one, e.g. "18" becomes "21", which starts the next exercise.
        If lbTel1.Text = "16" Then
            ' The tens digit of lbTel1 picks the exercise, and each exercise has its own button.
            ' Exercise 3 ("36" and "38") is handled by the 7 button and exercise 1 by the 8
            ' button. A 9 clicked at "36" therefore finds no branch here and lands in the
            ' wrong-answer Else.
            lbTel1.Text = "17"
            som1b.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' The x8 branches put the digit in somE1a1 rather than som1b and show goed3a rather
            ' than goed2a. No branch in this handler matches the x7 state left by the x6 branch,
            ' so a second 9 goes on to test lbTel2 and the later counters.
            lbTel1.Text = "21"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "26" Then
            ' This is the same pair for exercise 2. "26" fills som1b and "28" jumps to "31".
            ' Exercises 4 and 5 below follow the same pattern.
            lbTel1.Text = "27"
            som1b.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "31"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            som1b.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "51"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            som1b.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "61"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True


            '________________________________________________________________
            '________________________________________________________________

        ElseIf lbTel2.Text = "17" Then
            ' lbTel2 is offset by one step from lbTel1. Here x7 fills som1b and x9 fills somE1a1
            ' and jumps to the next tens plus one, for example "19" to "21". It shows goed1a where
            ' lbTel1 shows goed2a.
            lbTel2.Text = "18"
            som1b.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            ' This is the same "+1 into the next tens" jump as lbTel1. The 9 goes into somE1a1
            ' with goed3a.
            lbTel2.Text = "21"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            som1b.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "31"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            som1b.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "51"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            som1b.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "59" Then
            lbTel2.Text = "61"
            somE1a1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True


            '________________________________________________________________
            '________________________________________________________________


        ElseIf lbTel3.Text = "11" Then
            ' In lbTel3 the x1 state places the 9 in splits2a0. Then x6 fills som2a1 and x8 fills
            ' somE2a1. Unlike lbTel1 and lbTel2, the x8 step only moves to x9 and does not jump to
            ' the next tens.
            lbTel3.Text = "12"
            splits2a0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            som2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            somE2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            ' For exercise 2 the spl27 label is hidden as splits2a0 is filled. Exercise 1, at
            ' "11", hides no spl label.
            spl27.Visible = False
            splits2a0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            som2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            somE2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            ' For exercise 4 the spl45 label is hidden in the same way.
            spl45.Visible = False
            splits2a0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            som2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            somE2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
            '_____________________________________________________
        ElseIf lbTel4.Text = "46" Then
            ' lbTel4 reuses the same som2a1 and somE2a1 labels as lbTel3, so these two counters
            ' write to the same places. Here only exercise 4 answers with 9: "46" becomes "47" and
            ' "48" becomes "49".
            lbTel4.Text = "47"
            som2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            somE2a1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True


            '________________________________________________________________
            '________________________________________________________________

        ElseIf lbTel5.Text = "153" Then
            ' lbTel5 holds three digits, the exercise number followed by the step. In x3 the 9
            ' goes into som3a1. In x8 it goes into somE3a1 and the counter jumps to the next tens
            ' plus one.
            lbTel5.Text = "154"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "158" Then
            ' The exercise number after the jump names the result label. For example, "158"
            ' becomes "161" and v16 gets "19". The lbTel6 "16-" branch below fills v16 too, so
            ' either route finishes that exercise.
            lbTel5.Text = "161"
            somE3a1.Text = "9"
            v16.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "193" Then
            lbTel5.Text = "194"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "198" Then
            lbTel5.Text = "201"
            somE3a1.Text = "9"
            v20.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "213" Then
            lbTel5.Text = "214"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "218" Then
            lbTel5.Text = "221"
            somE3a1.Text = "9"
            v22.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "223" Then
            lbTel5.Text = "224"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "228" Then
            ' A jump can land on a state that another button handles. "228" becomes "231", and the
            ' 7 button's branch for "231" then places the first digit in term3a1.
            lbTel5.Text = "231"
            somE3a1.Text = "9"
            v23.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "233" Then
            lbTel5.Text = "234"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "238" Then
            lbTel5.Text = "241"
            somE3a1.Text = "9"
            v24.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True
            '_______________________________________________________
        ElseIf lbTel5.Text = "293" Then
            lbTel5.Text = "294"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "298" Then
            ' The same jump rule gives "298" to "301", with the sum written into v30.
            lbTel5.Text = "301"
            somE3a1.Text = "9"
            v30.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "313" Then
            lbTel5.Text = "314"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "318" Then
            lbTel5.Text = "321"
            somE3a1.Text = "9"
            v32.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "333" Then
            lbTel5.Text = "334"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "338" Then
            lbTel5.Text = "341"
            somE3a1.Text = "9"
            v34.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "353" Then
            lbTel5.Text = "354"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "358" Then
            lbTel5.Text = "361"
            somE3a1.Text = "9"
            v36.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "383" Then
            lbTel5.Text = "384"
            som3a1.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "388" Then
            ' "388" becomes "391" and v39 gets "19". This is the highest lbTel5 state handled in
            ' this method.
            lbTel5.Text = "391"
            somE3a1.Text = "9"
            v39.Text = "19"
            goed3c.Visible = True
            goedx.Visible = True

            '_____________________________________________________
        ElseIf lbTel6.Text = "16-" Then
            ' The lbTel6 states carry a trailing dash. The 9 goes into somE3b1 and the v label for
            ' the same exercise number. The counter then drops the dash and adds one, for example
            ' "16-" to "17", so a second 9 no longer matches.
            lbTel6.Text = "17"
            somE3b1.Text = "9"
            v16.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" Then
            lbTel6.Text = "21"
            somE3b1.Text = "9"
            v20.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True

            '_____________________________________________________
        ElseIf lbTel6.Text = "22-" Then
            lbTel6.Text = "23"
            somE3b1.Text = "9"
            v22.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23-" Then
            lbTel6.Text = "24"
            somE3b1.Text = "9"
            v23.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True

            '_____________________________________________________
        ElseIf lbTel6.Text = "24-" Then
            lbTel6.Text = "25"
            somE3b1.Text = "9"
            v24.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30-" Then
            ' "30-" becomes "31" and completes v30. This is the same label the lbTel5 "298" branch
            ' fills.
            lbTel6.Text = "31"
            somE3b1.Text = "9"
            v30.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True

            '_____________________________________________________
        ElseIf lbTel6.Text = "32-" Then
            lbTel6.Text = "33"
            somE3b1.Text = "9"
            v32.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34-" Then
            lbTel6.Text = "35"
            somE3b1.Text = "9"
            v34.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True

            '_____________________________________________________
        ElseIf lbTel6.Text = "36-" Then
            lbTel6.Text = "37"
            somE3b1.Text = "9"
            v36.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "39-" Then
            lbTel6.Text = "40"
            somE3b1.Text = "9"
            v39.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' All four wrong marks are shown at once. This handler never hides them again. Exit
            ' Sub also skips the sound check, so a wrong answer plays nothing.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The sound depends only on aan being visible, which btAan and btUit toggle. It runs only
        ' after a right branch, and it uses an absolute path.
        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed2.wav")
    End Sub

    ''' <summary>
    ''' The close button is shown together with the author panel, because btSluiten_Click is the
    ''' only handler here that hides the panel again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' This hides both again. It is the reverse of mnAuteur_Click and does not change any counter.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' The name is accepted only when tbNaam is not empty, is none of the listed words, and tbFam
    ''' is not empty. The comparison is exact and case-sensitive, so any spelling not listed passes.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' The fields are compared as plain strings with no trimming. A name with an added space,
        ' such as " gek", or a variant such as "Geit", passes. tbFam only has to be non-empty, and
        ' its content is not checked.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And _
           tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And _
           tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And _
           tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And _
           tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And _
           tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And _
           tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And _
           tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And _
           tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then


            ' Hiding naampanel and its button ends name entry. The exercises only start because of
            ' the counter value set next.
            btSluit.Visible = False
            naampanel.Visible = False
            ' "1+" is the starting value of lbTel1. No Klik9 branch matches it, so a 9 clicked
            ' straight after this counts as wrong.
            lbTel1.Text = "1+"
            ' lbEv2 and Ev2 keep a copy of the name taken at this moment. The raad0 messages in
            ' the digit handlers read tbNaam directly, so a later edit of tbNaam changes those
            ' messages but not these labels.
            lbEv2.Text = (tbNaam.Text & " !")
            Ev2.Text = (tbNaam.Text & " !")
        Else
            ' On a rejected name the panel stays open, no counter is set, and the hint is shown
            ' instead.
            btOK.Visible = True
            ' btOK and Raad stay visible until btOK_Click hides them. Each failed try shows them
            ' again.
            Raad.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Focus moves to tbFam only when tbNaam has text. Otherwise focus stays where it was.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' The hint and its button are hidden first. Focus then moves to tbFam only if a name was
        ' typed. For example, if tbNaam holds text but tbFam is empty, the cursor lands in tbFam.
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub
    ''' <summary>
    ''' Navigates to whatever text tbCyrono holds, passing empty or malformed text to Navigate
    ''' unchanged. webstek_Click does exactly the same.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The text in tbCyrono is handed to Navigate, and the panel is shown right after the call
        ' without waiting for any result.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' This only hides the web panel and its button. Cyrono itself gets no new call here.
    ''' </summary>
    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' This has the same three steps as mnWebstek_Click, so the menu item and this button open the
    ''' web panel the same way.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hiding aan switches the sound in Klik9 off. The two buttons swap so that only one of them is
    ''' visible at a time.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Klik7 and Klik8 test aan.Visible as well, so hiding aan silences the success sound for
        ' all three digit buttons. The uit label is shown in its place.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Showing aan again switches the sound in Klik9 back on.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        ' This restores all four flags to the state before btAan_Click, so the success sound plays
        ' again on the next right answer.
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Uses the StartInfo set on the ProcessRapport component. Every click starts another process,
    ''' and Start throws if StartInfo has no file name.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub
End Class
