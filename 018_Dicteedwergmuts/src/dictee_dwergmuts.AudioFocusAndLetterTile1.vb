' Handles two events of the dictation form: entering the audio control passes focus on to one of
' thirty word boxes, and a click on the puz1 tile advances a letter puzzle by one step. Both
' methods keep their state as strings in label Text and compare it by exact string match, so a
' value such as "01" or " 1" matches no branch. The word box to focus is picked from lbTel7,
' lbTel8 and lbTel9. The puzzle's position is held in the counters lbTel1, lbTel2 and lbTel3,
' which puz1_Click compares and raises by one. A matched step writes one letter into a puz tile
' and updates the feedback controls fout1, raad3, goed1 and goedx, while an unmatched step shows
' fout1 and foutx and leaves every counter as it was.
Imports System.Data.SqlServerCe
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the audio control receives focus and moves focus to the word box whose position, 1
    ''' to 30, is held in lbTel7, lbTel8 or lbTel9.
    ''' </summary>
    Private Sub audio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles audio.Enter
        ' Timer80 is enabled first and unconditionally, so it starts even when none of the three
        ' labels holds a value in range.
        Timer80.Enabled = True
        ' Positions 1 to 20 alternate between plain and "a" boxes: an odd n goes to woord((n+1)/2)
        ' and an even n to woord(n/2)a. Positions 21 to 30 go to woord1b up to woord10b in order.
        ' For example, "7" focuses woord4, "14" focuses woord7a and "25" focuses woord5b.
        If lbTel7.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel7.Text = "2" Then
            woord1a.Focus()
        ElseIf lbTel7.Text = "3" Then
            woord2.Focus()
        ElseIf lbTel7.Text = "4" Then
            woord2a.Focus()
        ElseIf lbTel7.Text = "5" Then
            woord3.Focus()
        ElseIf lbTel7.Text = "6" Then
            woord3a.Focus()
        ElseIf lbTel7.Text = "7" Then
            woord4.Focus()
        ElseIf lbTel7.Text = "8" Then
            woord4a.Focus()
        ElseIf lbTel7.Text = "9" Then
            woord5.Focus()
        ElseIf lbTel7.Text = "10" Then
            woord5a.Focus()
        ElseIf lbTel7.Text = "11" Then
            woord6.Focus()
        ElseIf lbTel7.Text = "12" Then
            woord6a.Focus()
        ElseIf lbTel7.Text = "13" Then
            woord7.Focus()
        ElseIf lbTel7.Text = "14" Then
            woord7a.Focus()
        ElseIf lbTel7.Text = "15" Then
            woord8.Focus()
        ElseIf lbTel7.Text = "16" Then
            woord8a.Focus()
        ElseIf lbTel7.Text = "17" Then
            woord9.Focus()
        ElseIf lbTel7.Text = "18" Then
            woord9a.Focus()
        ElseIf lbTel7.Text = "19" Then
            woord10.Focus()
        ElseIf lbTel7.Text = "20" Then
            woord10a.Focus()
        ElseIf lbTel7.Text = "21" Then
            woord1b.Focus()
        ElseIf lbTel7.Text = "22" Then
            woord2b.Focus()
        ElseIf lbTel7.Text = "23" Then
            woord3b.Focus()
        ElseIf lbTel7.Text = "24" Then
            woord4b.Focus()
        ElseIf lbTel7.Text = "25" Then
            woord5b.Focus()
        ElseIf lbTel7.Text = "26" Then
            woord6b.Focus()
        ElseIf lbTel7.Text = "27" Then
            woord7b.Focus()
        ElseIf lbTel7.Text = "28" Then
            woord8b.Focus()
        ElseIf lbTel7.Text = "29" Then
            woord9b.Focus()
        ElseIf lbTel7.Text = "30" Then
            woord10b.Focus()
        End If
        ' The three chains are separate If blocks, not one ElseIf chain, so every label that
        ' matches calls Focus in turn. With lbTel7 at "3" and lbTel8 at "12", woord2 gets focus
        ' first and woord6a then keeps it.
        If lbTel8.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel8.Text = "2" Then
            woord1a.Focus()
        ElseIf lbTel8.Text = "3" Then
            woord2.Focus()
        ElseIf lbTel8.Text = "4" Then
            woord2a.Focus()
        ElseIf lbTel8.Text = "5" Then
            woord3.Focus()
        ElseIf lbTel8.Text = "6" Then
            woord3a.Focus()
        ElseIf lbTel8.Text = "7" Then
            woord4.Focus()
        ElseIf lbTel8.Text = "8" Then
            woord4a.Focus()
        ElseIf lbTel8.Text = "9" Then
            woord5.Focus()
        ElseIf lbTel8.Text = "10" Then
            woord5a.Focus()
        ElseIf lbTel8.Text = "11" Then
            woord6.Focus()
        ElseIf lbTel8.Text = "12" Then
            woord6a.Focus()
        ElseIf lbTel8.Text = "13" Then
            woord7.Focus()
        ElseIf lbTel8.Text = "14" Then
            woord7a.Focus()
        ElseIf lbTel8.Text = "15" Then
            woord8.Focus()
        ElseIf lbTel8.Text = "16" Then
            woord8a.Focus()
        ElseIf lbTel8.Text = "17" Then
            woord9.Focus()
        ElseIf lbTel8.Text = "18" Then
            woord9a.Focus()
        ElseIf lbTel8.Text = "19" Then
            woord10.Focus()
        ElseIf lbTel8.Text = "20" Then
            woord10a.Focus()
        ElseIf lbTel8.Text = "21" Then
            woord1b.Focus()
        ElseIf lbTel8.Text = "22" Then
            woord2b.Focus()
        ElseIf lbTel8.Text = "23" Then
            woord3b.Focus()
        ElseIf lbTel8.Text = "24" Then
            woord4b.Focus()
        ElseIf lbTel8.Text = "25" Then
            woord5b.Focus()
        ElseIf lbTel8.Text = "26" Then
            woord6b.Focus()
        ElseIf lbTel8.Text = "27" Then
            woord7b.Focus()
        ElseIf lbTel8.Text = "28" Then
            woord8b.Focus()
        ElseIf lbTel8.Text = "29" Then
            woord9b.Focus()
        ElseIf lbTel8.Text = "30" Then
            woord10b.Focus()
        End If
        ' lbTel9 is checked last, so its box wins over the other two. If none of the three labels
        ' holds "1" to "30", no Focus call is made and focus stays where the Enter event left it.
        If lbTel9.Text = "1" Then
            woord1.Focus()
        ElseIf lbTel9.Text = "2" Then
            woord1a.Focus()
        ElseIf lbTel9.Text = "3" Then
            woord2.Focus()
        ElseIf lbTel9.Text = "4" Then
            woord2a.Focus()
        ElseIf lbTel9.Text = "5" Then
            woord3.Focus()
        ElseIf lbTel9.Text = "6" Then
            woord3a.Focus()
        ElseIf lbTel9.Text = "7" Then
            woord4.Focus()
        ElseIf lbTel9.Text = "8" Then
            woord4a.Focus()
        ElseIf lbTel9.Text = "9" Then
            woord5.Focus()
        ElseIf lbTel9.Text = "10" Then
            woord5a.Focus()
        ElseIf lbTel9.Text = "11" Then
            woord6.Focus()
        ElseIf lbTel9.Text = "12" Then
            woord6a.Focus()
        ElseIf lbTel9.Text = "13" Then
            woord7.Focus()
        ElseIf lbTel9.Text = "14" Then
            woord7a.Focus()
        ElseIf lbTel9.Text = "15" Then
            woord8.Focus()
        ElseIf lbTel9.Text = "16" Then
            woord8a.Focus()
        ElseIf lbTel9.Text = "17" Then
            woord9.Focus()
        ElseIf lbTel9.Text = "18" Then
            woord9a.Focus()
        ElseIf lbTel9.Text = "19" Then
            woord10.Focus()
        ElseIf lbTel9.Text = "20" Then
            woord10a.Focus()
        ElseIf lbTel9.Text = "21" Then
            woord1b.Focus()
        ElseIf lbTel9.Text = "22" Then
            woord2b.Focus()
        ElseIf lbTel9.Text = "23" Then
            woord3b.Focus()
        ElseIf lbTel9.Text = "24" Then
            woord4b.Focus()
        ElseIf lbTel9.Text = "25" Then
            woord5b.Focus()
        ElseIf lbTel9.Text = "26" Then
            woord6b.Focus()
        ElseIf lbTel9.Text = "27" Then
            woord7b.Focus()
        ElseIf lbTel9.Text = "28" Then
            woord8b.Focus()
        ElseIf lbTel9.Text = "29" Then
            woord9b.Focus()
        ElseIf lbTel9.Text = "30" Then
            woord10b.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The whole handler is a single ElseIf chain over three counters: lbTel1 is tested first, then
    ''' lbTel2, then lbTel3, and only the first match runs. Each match sets its counter to the next
    ''' number, so one click advances exactly one step. For example, with lbTel1 at "23" a click
    ''' sets it to "24", writes "e" into puz3a and hides fout1 and raad3.
    ''' </summary>
    Private Sub puz1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles puz1.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            puz4a.Text = "k"
            ' This step shows goed1 and goedx instead of hiding fout1 and raad3, as do lbTel3 "44"
            ' and "64". fout1 is therefore left as it was, so an error mark from an earlier wrong
            ' click stays visible here.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            puz6a.Text = "m"
            ' Hiding fout1 clears the mark that the Else branch shows after a wrong click. foutx,
            ' which that branch also shows, is not hidden by any step in this handler.
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "59"
            puz8a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            puz5a.Text = "k"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            puz2a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            puz7a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "92" Then
            ' "92-" equals none of the tested values, so after this step lbTel1 stops matching and
            ' later clicks are judged only by lbTel2 and lbTel3.
            lbTel1.Text = "92-"
            puz3a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "96"
            puz9a.Text = "h"
            fout1.Visible = False
            raad3.Visible = False
            'tweede woord'
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "20" Then
            ' As with "92-" for lbTel1, the trailing "-" takes lbTel2 out of every later
            ' comparison, so following clicks fall through to the lbTel3 section.
            lbTel2.Text = "20-"
            puz10a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            puz8a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            puz2a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            puz8a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            puz3a.Text = "c"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
            'derde woord'
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            puz2a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            puz4a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            puz8a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "44" Then
            ' Here the step that shows goed1 and goedx is immediately followed by a step on "45"
            ' that hides fout1 and raad3. The pair "64" and "65" below follows the same pattern.
            lbTel3.Text = "45"
            puz4a.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            puz5a.Text = "d"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            puz3a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            puz4a.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            puz5a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            puz3a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "78"
            puz7a.Text = "i"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            puz3a.Text = "u"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            puz2a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' The Else branch is reached when no counter holds a listed value, including after
            ' lbTel1 or lbTel2 has been given its "-" ending. Because no counter changes, the next
            ' click is tested against the same step again.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The sound depends on aan being visible and is only reached after a matched step. A
        ' wrong click leaves the handler above without setting it.
        If aan.Visible = True Then
            ' The same fixed file path is assigned after a matched step of any of the three
            ' counters. When aan is hidden, a correct step still updates the tiles and counters,
            ' but without this assignment.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        End If
    End Sub


End Class
