' Judges answer clicks by step counters kept as label text. Klik0_Click advances the first of
' lbTel1 to lbTel5 whose text is listed for it. Each of lb1 to lb10 advances lbTel7 or, failing
' that, lbTel8, so a counter's value names the one button that is correct at that step. A correct
' click writes the next number, shows goed markers (nearly always with goedx) and, while aan is
' visible, sets audio.URL to goed3.wav. A wrong click shows fout markers and foutx and changes no
' counter. mnAuteur and btSluiten open and close the author panel.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks lbTel1, lbTel2, lbTel3, lbTel4 and lbTel5 in that order. Only the first label whose
    ''' text is a listed value moves, by exactly one step. If two labels hold matching values at the
    ''' same time, only the earlier one advances and the later one waits for the next click.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' lbTel1 accepts this click at 6 and 12, and again every 20 after each, up to 112. For
        ' example, 46 becomes 47 and 52 becomes 53.
        If lbTel1.Text = ("6") Then
            ' Each test is an exact string comparison, so a value such as "06" or " 6" matches no
            ' branch and the click counts as wrong. A correct step writes the next number as text
            ' and never parses the label.
            lbTel1.Text = ("7")
            ' The marker shows which label moved: goed2a for lbTel1 and lbTel2, goed2b for lbTel4
            ' and the 2-run of lbTel3, goed1b for the other lbTel3 runs, and goed2c for lbTel5. No
            ' line in this file hides any of these markers again.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("12") Then
            lbTel1.Text = ("13")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("26") Then
            ' Between listed values this button does not move lbTel1. While it reads, say, 13 or
            ' 20, the click falls through to the lbTel2 checks and beyond, and it is wrong unless
            ' one of those labels is due.
            lbTel1.Text = ("27")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("32") Then
            lbTel1.Text = ("33")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("46") Then
            lbTel1.Text = ("47")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("52") Then
            lbTel1.Text = ("53")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("66") Then
            lbTel1.Text = ("67")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("72") Then
            lbTel1.Text = ("73")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("86") Then
            lbTel1.Text = ("87")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("92") Then
            lbTel1.Text = ("93")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("106") Then
            lbTel1.Text = ("107")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = ("112") Then
            ' 113 is the last lbTel1 value this button produces. From 113 upward lbTel1 matches
            ' nothing here, and every click is judged on the other labels.
            lbTel1.Text = ("113")
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("6") Then
            ' This is reached only when lbTel1 matched nothing. lbTel2 accepts at 6 and every 20
            ' after it, up to 146, so 126 becomes 127.
            lbTel2.Text = ("7")
            ' A click that lbTel1 does not want can advance lbTel2 here. With lbTel1 at 13 and
            ' lbTel2 at 26, lbTel2 ends at 27 and lbTel1 is unchanged.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("26") Then
            lbTel2.Text = ("27")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("46") Then
            lbTel2.Text = ("47")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("66") Then
            lbTel2.Text = ("67")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("86") Then
            lbTel2.Text = ("87")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("106") Then
            lbTel2.Text = ("107")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("126") Then
            lbTel2.Text = ("127")
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = ("146") Then
            ' 147 is past the last listed lbTel2 value, so after this step lbTel2 no longer reacts
            ' to this button.
            lbTel2.Text = ("147")
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("2") Then
            ' lbTel3 has three runs, each repeating every 20. From 2 up to 142 it shows goed2b,
            ' from 9 up to 149 it shows goed1b, and from 11 up to 151 it also shows goed1b.
            lbTel3.Text = ("3")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("9") Then
            ' Within each block of 20, lbTel3 is due at three offsets (2, 9 and 11), for example
            ' 22, 29 and 31 in the second block. The value 10 between 9 and 11 is not listed, so
            ' this button never makes the step from 10 to 11.
            lbTel3.Text = ("10")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("11") Then
            ' The 11, 31, 51 to 151 steps show goed1b without goedx, unlike every other correct
            ' step in this method.
            lbTel3.Text = ("12")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("22") Then
            lbTel3.Text = ("23")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("42") Then
            lbTel3.Text = ("43")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("62") Then
            lbTel3.Text = ("63")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("82") Then
            lbTel3.Text = ("83")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("102") Then
            lbTel3.Text = ("103")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("122") Then
            lbTel3.Text = ("123")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("142") Then
            lbTel3.Text = ("143")
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = ("29") Then
            ' The values tested for any one label are all different, so reordering the branches
            ' within lbTel3 changes nothing. Only the order between labels decides which label
            ' moves.
            lbTel3.Text = ("30")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("49") Then
            lbTel3.Text = ("50")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("69") Then
            lbTel3.Text = ("70")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("89") Then
            lbTel3.Text = ("90")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("109") Then
            lbTel3.Text = ("110")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("129") Then
            lbTel3.Text = ("130")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("149") Then
            lbTel3.Text = ("150")
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = ("31") Then
            lbTel3.Text = ("32")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("51") Then
            lbTel3.Text = ("52")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("71") Then
            lbTel3.Text = ("72")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("91") Then
            lbTel3.Text = ("92")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("111") Then
            lbTel3.Text = ("112")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("131") Then
            lbTel3.Text = ("132")
            goed1b.Visible = True
        ElseIf lbTel3.Text = ("151") Then
            lbTel3.Text = ("152")
            goed1b.Visible = True
        ElseIf lbTel4.Text = ("2") Then
            ' lbTel4 is checked only when no lbTel1, lbTel2 or lbTel3 branch matched. It accepts 2
            ' and every 20 after it, up to 182.
            lbTel4.Text = ("3")
            ' lbTel4 uses the same offset 2 as the lbTel3 2-run but goes up to 182 instead of 142.
            ' With lbTel3 and lbTel4 both at 22 and lbTel1 and lbTel2 unmatched, only lbTel3 moves
            ' to 23.
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("22") Then
            lbTel4.Text = ("23")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("42") Then
            lbTel4.Text = ("43")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("62") Then
            lbTel4.Text = ("63")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("82") Then
            lbTel4.Text = ("83")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("102") Then
            lbTel4.Text = ("103")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("122") Then
            lbTel4.Text = ("123")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("142") Then
            lbTel4.Text = ("143")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("162") Then
            lbTel4.Text = ("163")
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = ("182") Then
            lbTel4.Text = ("183")
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = ("4") Then
            ' lbTel5 accepts 4 and every 10 after it, so 34 becomes 35. From 95 upward it never
            ' matches again.
            lbTel5.Text = ("5")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("14") Then
            lbTel5.Text = ("15")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("24") Then
            lbTel5.Text = ("25")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("34") Then
            lbTel5.Text = ("35")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("44") Then
            lbTel5.Text = ("45")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("54") Then
            lbTel5.Text = ("55")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("64") Then
            lbTel5.Text = ("65")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("74") Then
            lbTel5.Text = ("75")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("84") Then
            lbTel5.Text = ("85")
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = ("94") Then
            lbTel5.Text = ("95")
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' A wrong click changes no label, so the exercise stays at the same step and the same
            ' correct click is still needed.
            fout1a.Visible = True
            ' All four fout1 markers and foutx are shown on every wrong click, whichever label was
            ' due, so the display does not say which label the click missed.
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            ' Leaving here skips the sound line at the end, so a wrong click on this button sets
            ' no audio URL.
            Exit Sub
        End If

        ' This runs after a correct click only (a wrong click leaves the Sub first).
        ' The path is absolute, so it only resolves where that folder exists.
        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    ''' <summary>
    ''' Each of lb1 to lb10 checks lbTel7 first and falls back to lbTel8 only when lbTel7 matches
    ''' none of its values.
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        'Buurvrouw1
        If lbTel7.Text = ("1") Then
            ' For both lbTel7 and lbTel8, every value from 1 to 9, 11 to 19 and 21 to 29 is
            ' matched by exactly one of lb1 to lb10. The value therefore decides which single item
            ' counts as correct at that step. No handler here matches 10, 20 or 30, and while
            ' lbTel7 holds such a value, clicks are judged against lbTel8.
            lbTel7.Text = ("2")
            ' From 1 to 9 both counters want the same order: lb1 (1), lb3 (2), lb5 (3), lb2 (4),
            ' lb9 (5), lb8 (6), lb10 (7), lb6 (8) and lb7 (9, ending at 10). Those nine clicks in
            ' that order carry either counter from 1 to 10.
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("12") Then
            lbTel7.Text = ("13")
            ' The marker depends on the branch, not the item: lb1 shows goed1 at steps 1 and 21
            ' but goed2 at step 12.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("21") Then
            lbTel7.Text = ("22")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("1") Then
            ' These lbTel8 branches run only when lbTel7 holds none of 1, 12 and 21. With lbTel7
            ' at 12 and lbTel8 at 1, a click here moves lbTel7 to 13 and leaves lbTel8 at 1.
            lbTel8.Text = ("2")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("17") Then
            ' After 10 the two counters differ. At 17, lbTel8 wants lb1 while lbTel7 wants lb4.
            lbTel8.Text = ("18")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("23") Then
            lbTel8.Text = ("24")
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")

    End Sub

    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        'Brievenbus
        If lbTel7.Text = ("4") Then
            lbTel7.Text = ("5")
            ' lbTel7 runs 11 to 19 in the order lb10, lb1, lb5, lb3, lb7, lb2, lb4, lb8, lb6, and
            ' 21 to 29 in the order lb1, lb8, lb4, lb2, lb5, lb3, lb10, lb6, lb7.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("16") Then
            lbTel7.Text = ("17")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("24") Then
            lbTel7.Text = ("25")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("4") Then
            lbTel8.Text = ("5")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("12") Then
            ' lbTel8 runs 11 to 19 in the order lb10, lb2, lb5, lb3, lb7, lb4, lb1, lb8, lb6, and
            ' 21 to 29 in the order lb3, lb8, lb1, lb4, lb7, lb2, lb10, lb5, lb6.
            lbTel8.Text = ("13")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("26") Then
            lbTel8.Text = ("27")
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        'Buurvrouw2
        If lbTel7.Text = ("2") Then
            lbTel7.Text = ("3")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("14") Then
            lbTel7.Text = ("15")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("26") Then
            lbTel7.Text = ("27")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("2") Then
            lbTel8.Text = ("3")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("14") Then
            lbTel8.Text = ("15")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("21") Then
            lbTel8.Text = ("22")
            ' This is the only lb3 branch that shows goed1 instead of goed2.
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        'Deur
        If lbTel7.Text = ("17") Then
            ' lb4 is listed for neither counter between 1 and 9, so while both counters are in
            ' that range a click on it is always wrong.
            lbTel7.Text = ("18")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("23") Then
            lbTel7.Text = ("24")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("16") Then
            lbTel8.Text = ("17")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("24") Then
            lbTel8.Text = ("25")
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        'Buurvrouw3
        If lbTel7.Text = ("3") Then
            lbTel7.Text = ("4")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("13") Then
            lbTel7.Text = ("14")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("25") Then
            lbTel7.Text = ("26")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("3") Then
            lbTel8.Text = ("4")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("13") Then
            lbTel8.Text = ("14")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("28") Then
            lbTel8.Text = ("29")
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        'Jo
        If lbTel7.Text = ("8") Then
            lbTel7.Text = ("9")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("19") Then
            lbTel7.Text = ("20")
            ' goed3 marks only the step that ends a run: 9 to 10, 19 to 20 and 29 to 31 on each
            ' counter. No other step in these handlers shows it.
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("28") Then
            lbTel7.Text = ("29")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("8") Then
            lbTel8.Text = ("9")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("19") Then
            lbTel8.Text = ("20")
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("29") Then
            ' This step goes from 29 straight to 31. No lb handler matches 31, so once lbTel8
            ' reaches it, a click on any of them counts as wrong unless lbTel7 matches.
            lbTel8.Text = ("31")
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        'Henk
        If lbTel7.Text = ("9") Then
            ' lb7 closes the first run of both counters and the last run of lbTel7, while lb6
            ' closes the middle run of both counters and the last run of lbTel8.
            lbTel7.Text = ("10")
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("15") Then
            lbTel7.Text = ("16")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("29") Then
            ' This step goes from 29 straight to 31, so these handlers never leave lbTel7 at 30.
            ' No lb handler matches 31, which leaves every later click to the lbTel8 checks.
            lbTel7.Text = ("31")
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("9") Then
            lbTel8.Text = ("10")
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("15") Then
            lbTel8.Text = ("16")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("25") Then
            lbTel8.Text = ("26")
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")

    End Sub

    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        'Untersocher
        If lbTel7.Text = ("6") Then
            ' lb8, lb9 and lb10 list the same values for both counters (6, 18 and 22; 5; 7, 11 and
            ' 27). In the other items, at least one value differs between lbTel7 and lbTel8.
            lbTel7.Text = ("7")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("18") Then
            lbTel7.Text = ("19")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("22") Then
            lbTel7.Text = ("23")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("6") Then
            lbTel8.Text = ("7")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("18") Then
            lbTel8.Text = ("19")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("22") Then
            lbTel8.Text = ("23")
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")

    End Sub

    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        'Buurman
        If lbTel7.Text = ("5") Then
            ' Only step 5 of either label counts here. In the 11 to 19 and 21 to 29 runs, a click
            ' on this item is always wrong.
            lbTel7.Text = ("6")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("5") Then
            lbTel8.Text = ("6")
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        'Bloemenvrouw1
        If lbTel7.Text = ("7") Then
            lbTel7.Text = ("8")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("11") Then
            lbTel7.Text = ("12")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = ("27") Then
            lbTel7.Text = ("28")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("7") Then
            lbTel8.Text = ("8")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("11") Then
            lbTel8.Text = ("12")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = ("27") Then
            lbTel8.Text = ("28")
            goed1.Visible = True
            goedx.Visible = True

        Else
            ' A wrong click here shows only fout1 and foutx. As in Klik0_Click, it leaves both
            ' counters unchanged and sets no sound.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The close button is shown and hidden together with the panel, so it can only be clicked
        ' while the panel is open.
        btSluiten.Visible = True
        ' Both lines only assign Visible, so clicking mnAuteur again while the panel is open
        ' changes nothing.
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' This hides the button along with the panel, so mnAuteur is the only way to open the
        ' panel again.
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

End Class
