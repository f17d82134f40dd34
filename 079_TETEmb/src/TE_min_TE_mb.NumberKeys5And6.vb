' Handles the digit 5 and digit 6 buttons of an exercise form by comparing label texts, used as
' step counters, against fixed values. Each handler walks one ElseIf chain in fixed label order
' (lbTel1 to lbTel6, then lbTel9) and acts on the first match only. A match writes its digit into
' one answer field, shows tick pictures and replaces the counter text with the next step. With no
' match, error pictures appear and every counter stays as it was. Both handlers read and write the
' same counters, so mixed clicks of 5 and 6 walk one counter through its steps.
Imports AxWMPLib.AxWindowsMediaPlayer
Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the digit 5 button. The Label texts lbTel1 to lbTel9 hold the exercise position as text. Each
    ''' branch accepts 5 as the answer for one exact counter value, writes 5 into that step's field,
    ''' shows the tick pictures, and moves the counter on.
    ''' </summary>
    Private Sub Klik5_Click(sender As Object, e As EventArgs) Handles Klik5.Click
        ' Counters are compared as text, so a value must match exactly: "013" would not match
        ' "13". The chain stops at the first match, so lbTel1 wins over every later label. With
        ' lbTel1 at "13" and lbTel3 at "3", one click of 5 only moves lbTel1 to "14" and fills
        ' spl3; lbTel3 waits for a later click.
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            spl3.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            ' The counter jumps from "15" to "21", skipping 16 to 20. The very next branch matches
            ' "21", so a further click of 5 moves it to "22" and writes t1.
            lbTel1.Text = "21"
            som3b.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            t1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            t1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            ' Two consecutive steps both expect 5. From "82", one click fills e1 and gives "83",
            ' and a second click fills t2 and gives "84". Only one branch runs per click, so a
            ' single click never takes both steps.
            lbTel1.Text = "83"
            e1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            t2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            ' This is reached after the digit 6 handler has moved lbTel1 from "84" to "85".
            ' Starting at "83", the clicks 5, 6, 5 fill t2, e2 and stap1a in turn and leave "86".
            lbTel1.Text = "86"
            stap1a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "107" Then
            lbTel1.Text = "108"
            som1a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "89"
            som1b.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            som2a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "114"
            spl3.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "115" Then
            ' Same kind of jump as at "15": "115" goes straight to "121". Neither handler has an
            ' lbTel1 branch for "121", so a further click only counts if a later label matches;
            ' otherwise the error pictures show.
            lbTel1.Text = "121"
            som3b.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "90" Then
            lbTel1.Text = "91"
            spl2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            t1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            e1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            e2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "124" Then
            lbTel2.Text = "125"
            e2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            som2a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "108" Then
            lbTel2.Text = "109"
            som2b.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            spl1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "129" Then
            lbTel2.Text = "130"
            spl1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            spl3.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "130" Then
            lbTel2.Text = "131"
            spl3.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            som3a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            stap1a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            t3a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            ' This branch shows only goed1b and leaves goedx as it is. So do lbTel3 "6", "10",
            ' "46" and "106", and lbTel4 "5", "6" and "185".
            lbTel3.Text = "6"
            t1b.Text = "5"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            e1b.Text = "5"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            t3b.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            t1c.Text = "5"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "101" Then
            lbTel3.Text = "102"
            t2a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "104" Then
            lbTel3.Text = "105"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            e1b.Text = "5"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "106" Then
            lbTel3.Text = "107"
            e1b.Text = "5"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "107" Then
            lbTel3.Text = "108"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            t3c.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            t3d.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            t3a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            t1b.Text = "5"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            e1b.Text = "5"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            t3b.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            t3d.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            t2a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "183" Then
            lbTel4.Text = "184"
            t3a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "185" Then
            lbTel4.Text = "186"
            t1b.Text = "5"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "127" Then
            lbTel4.Text = "128"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "188" Then
            lbTel4.Text = "189"
            t3b.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "190" Then
            lbTel4.Text = "191"
            t3d.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            fase1c.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            fase1a.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            fase1a.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            fase1b.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            fase1b.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            fase1c.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            ' Filling fase2c moves the counter past several values: "26" becomes "31", and "66"
            ' becomes "71". The lbTel6 branches below jump the same way from "24" and "64".
            lbTel5.Text = "31"
            fase2c.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "71"
            fase2c.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            fase1a.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            fase1c.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            fase1a.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "72" Then
            lbTel6.Text = "73"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "74"
            fase1c.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "31"
            fase2c.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "64" Then
            lbTel6.Text = "71"
            fase2c.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" Then
            lbTel9.Text = "5-"
            tien.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8" Then
            lbTel9.Text = "8-"
            tien.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "12-"
            tien.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39" Then
            lbTel9.Text = "39-"
            tien.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9-" Then
            ' This is the other half of the lbTel9 scheme: a counter ending in "-" is completed by
            ' filling een and set to the next plain number. So "9-" becomes "10", and "27-"
            ' becomes "28".
            lbTel9.Text = "10"
            een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27-" Then
            lbTel9.Text = "28"
            een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' No branch matched, so all five error pictures are shown and no counter or answer
            ' field changes; the same step can be answered again. Tick pictures shown by earlier
            ' clicks stay visible, because nothing here hides them.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This runs after the If chain only for a right answer; a wrong one leaves the Sub first.
        ' The sound plays only while the aan picture is visible. Setting URL on the Windows Media
        ' Player control loads that file and starts playing it when autoStart is on. The path is
        ' absolute, so the file must exist at exactly that location.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If

    End Sub
    ''' <summary>
    ''' Handler for the digit 6 button. It follows the same scheme as Klik5_Click over the same
    ''' counters. A counter value accepted here must not also be accepted in Klik5_Click, or the
    ''' button earlier in the click sequence would take the step.
    ''' </summary>
    Private Sub Klik6_Click(sender As Object, e As EventArgs) Handles Klik6.Click
        ' The text "61" is also a 5 step in the other handler, but there it belongs to lbTel5.
        ' Values only clash within one label, so both counters may hold "61" at once.
        If lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            t1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            ' This continues a step from the digit 5 handler: there "41" becomes "42" with t1 set
            ' to 5, and here "42" becomes "43" with e1 set to 6.
            lbTel1.Text = "43"
            e1.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            e2.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            som1b.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "90"
            spl1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            ' Like the lbTel1 jumps in the digit 5 handler, "75" goes straight to "81". Neither
            ' handler has an lbTel1 branch for "81".
            lbTel1.Text = "81"
            som3b.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            spl2.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            t1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143"
            e1.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            t2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "105"
            e2.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "148" Then
            lbTel2.Text = "149"
            som2b.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            t3a.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            t1b.Text = "6"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            t3b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            t1c.Text = "6"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            e3c.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            ' Filling e3d moves lbTel3 from "76" to "81" and shows goed3b. This is the only place
            ' in the two handlers that uses goed3b.
            lbTel3.Text = "81"
            e3d.Text = "6"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            t2a.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            e3a.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            e1b.Text = "6"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            e2b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            fase1a.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            fase1b.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72"
            fase1a.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            fase1b.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "92" Then
            lbTel6.Text = "93"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "6-"
            tien.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "11-"
            tien.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "33" Then
            lbTel9.Text = "33-"
            tien.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29-" Then
            lbTel9.Text = "30"
            een.Text = "6"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "32-" Then
            ' Starting at "32-", two clicks of 6 walk lbTel9 through two steps. The first fills
            ' een and gives "33", and the second hits the "33" branch above, fills tien and gives
            ' "33-". Only one branch runs per click, even though "33" sits earlier in the chain.
            lbTel9.Text = "33"
            een.Text = "6"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' This is the same failure path as in the digit 5 handler. Counters stay untouched,
            ' and Exit Sub skips the sound below.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The sound rule is the same as in Klik5_Click: it plays on every right click while aan is
        ' visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If


    End Sub
End Class
