' Handles the clicks of a ten-item choice exercise played in two rounds, plus the form's clear,
' close and author-menu buttons. The lbN and lbNa handlers read only the text of lbTel1. Each lbN
' handler reacts to a wrong pick at item N, and each lbNa handler to the right pick, which moves
' lbTel1 on by one step, so items must be answered in order from "1" to "10" and then "11-" to
' "20". A wrong pick shows a verb in raad4a and its ending in raad4b, the same pairs
' btVerbeter_Click expects in its lbTel2 and lbTel3 word lists. btWissen_Click reads lbTel4 first,
' then lbTel2 and lbTel3, to decide which single answer field to empty.
Imports System.Data.SqlServerCe

Partial Public Class deelwoord7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wrong choice for item 1 of either round. It marks lb1 blue and shows the verb and ending as
    ''' feedback, but it leaves lbTel1 unchanged, so the item stays open until lb1a is clicked.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb1.Click

        ' lbTel1 holds the progress as text and is compared exactly. "1" to "10" are round one and
        ' "11-" to "20" are round two. The second round's first item is keyed "11-" with a hyphen,
        ' not "11".
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            ' fout0 and foutx stay visible after this, because no handler here hides goed1, goed2,
            ' goedx, fout0 or foutx. A wrong pick followed by the right one can therefore leave
            ' both kinds of feedback on screen.
            fout0.Visible = True
            ' The verb and ending are the stem and ending that btVerbeter_Click expects for word 0
            ' of its lbTel2 list. Together they spell the participle: "vermoeien" + "de" =
            ' "vermoeiende".
            raad4a.Text = "vermoeien"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' Round two follows the lbTel3 word list in the same order, so item 1 shows "blaffen"
            ' + "de", the parts of "blaffende".
            raad4a.Text = "blaffen"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same scheme as lb1_Click_1 for item 2. Any lbTel1 value other than "2" or "12" leaves the
    ''' form unchanged, including a step already passed, so clicking an answered or a future item
    ''' gives no feedback.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "verwachten"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "terugkeren"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 3 pairs "beslissen" with "de" in round one and "razen" with "de" in round two.
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "beslissen"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "razen"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 4 is "vervelen" with "d" in round one and "juichen" with "de" in round two. For these
    ''' items btVerbeter_Click expects "vervelend" and "juichende" in tb4.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "vervelen"
            ' This item shows the ending "d" rather than "de", as do items 5 and 10 of round one.
            ' Every item of round two shows "de".
            raad4b.Text = "d"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "juichen"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 5 pairs "ontsnappen" with "d", which gives "ontsnappend" with no final e, while round
    ''' two's "aanmeren" takes "de".
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "ontsnappen"
            raad4b.Text = "d"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "aanmeren"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 6 shows "troosten" in round one and "doorstappen" in round two, both with "de".
    ''' </summary>
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "troosten"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "doorstappen"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 7 shows "redden" and "spelen", both with "de", so "redden" + "de" gives "reddende".
    ''' </summary>
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "redden"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "spelen"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 8 shows "vechten" in round one and "vertrekken" in round two, both with "de".
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "vechten"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "vertrekken"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 9 shows "slippen" in round one and "winnen" in round two, both with "de".
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "slippen"
            raad4b.Text = "de"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "winnen"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Item 10 ends each round. "niezen" + "d" gives "niezend", the text btVerbeter_Click expects
    ''' in tb10 at lbTel4 step "10".
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "niezen"
            raad4b.Text = "d"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "genieten"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Correct choice. It advances lbTel1 by one step and resets lb1 from the blue of an earlier
    ''' wrong click back to LemonChiffon. Changing lbTel1 inside a branch does not trigger the
    ''' ElseIf, so one click advances exactly one step.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Worked path: lbTel1 "1" becomes "2", after which only lb2_Click_1 and lb2a_Click react.
        ' A second click on lb1a then matches neither branch and does nothing.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            ' The red fore colour marks lb1a as chosen. No handler here sets it back, so it is
            ' still red when round two reaches item 1.
            lb1a.ForeColor = Color.Red
            ' Odd-numbered items show goed1 and even-numbered items show goed2. Keep that
            ' alternation when items are added or reordered.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' Round two resumes from "11-" and moves on to "12", so every later handler matches
            ' plain numbers.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' Item 1 is odd in both rounds, so round two shows goed1 here as well.
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' A click on lb2a while lbTel1 still holds "1" or "11-" matches neither branch. The right pick
    ''' for item 2 counts only once item 1 is done.
    ''' </summary>
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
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
            ' Here the fore colour is set before the back colour, the reverse of the other
            ' branches. Both assignments run, so the result is the same.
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
    ''' Last item of each round: "10" becomes "11" and "20" becomes "21". No lbN or lbNa handler in
    ''' this class matches "21", so clicks on these labels after round two leave the form unchanged.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' lbTel1 becomes "11", not "11-". Item 1's handlers test only "11-", so no lbN or lbNa
            ' handler in this class reacts while lbTel1 holds "11".
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        ' Clicking the stem field only enables Timer80 and changes no counter, text or colour. The
        ' handlers for uitgang1a, naamw1 and pv1a below do the same.
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub naamw1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles naamw1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Clears exactly one answer field per click. lbTel4 is tested first, and any match ends the
    ''' chain. lbTel2 and lbTel3 are consulted only when lbTel4 holds none of "1" to "10" or "11-"
    ''' to "20", so a set lbTel4 always takes precedence.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        ' Timer80 is enabled before any test, so it is switched on even when no field is cleared.
        Timer80.Enabled = True
        ' Example: with lbTel4 "3" and lbTel2 "12", only tb3 is emptied, and the lbTel2 tests are
        ' never reached.
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            ' Round two maps back onto the same ten boxes: "11-" clears tb1, "12" clears tb2, and
            ' so on up to "20" clearing tb10.
            tb10.Text = ""
        ElseIf lbTel4.Text = "11-" Then
            ' lbTel4 uses "11-" for the first sentence of round two, as btVerbeter_Click does. A
            ' plain "11", which btVerbeter_Click leaves after tb10 of round one, matches no lbTel4
            ' test here and falls through to the lbTel2 and lbTel3 tests.
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""
        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "11" Or lbTel3.Text = "11" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "21" Or lbTel3.Text = "21" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "31" Or lbTel3.Text = "31" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "41" Or lbTel3.Text = "41" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "51" Or lbTel3.Text = "51" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "52" Or lbTel3.Text = "52" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "53" Or lbTel3.Text = "53" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "54" Or lbTel3.Text = "54" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "61" Or lbTel3.Text = "61" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "62" Or lbTel3.Text = "62" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "63" Or lbTel3.Text = "63" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "64" Or lbTel3.Text = "64" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "71" Or lbTel3.Text = "71" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "72" Or lbTel3.Text = "72" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "73" Or lbTel3.Text = "73" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "74" Or lbTel3.Text = "74" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "81" Or lbTel3.Text = "81" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "82" Or lbTel3.Text = "82" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "83" Or lbTel3.Text = "83" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "84" Or lbTel3.Text = "84" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "91" Or lbTel3.Text = "91" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "92" Or lbTel3.Text = "92" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "93" Or lbTel3.Text = "93" Then
            naamw1.Text = ""
        ElseIf lbTel2.Text = "94" Or lbTel3.Text = "94" Then
            pv1a.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Opens the info and author panels only while naampanel or Panel1 is visible. With neither
    ''' visible, the menu click does nothing. Both branches set the same three controls.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            ' The menu shows the panels only from these two screens. btSluiten_Click hides the
            ' same three controls again.
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Hides the three controls that mnAuteur shows, and enables Timer80 like the other buttons.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a string comparison, not a numeric one. "2", "11-" and "21" all sort at or after
        ' "1", while "0" sorts before it, so only "0" reaches the second branch. Empty text, or
        ' any other text that sorts before "1" without being "0", matches neither branch and hides
        ' nothing.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub
End Class
