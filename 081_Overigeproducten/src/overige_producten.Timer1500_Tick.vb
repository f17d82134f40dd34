' Runs the step after each answer on a four-exercise multiplication drill form. When Timer1500
' fires, the handler hides the feedback for the last answer, puts the next question or product on
' screen, and at the end of a run shows and records an evaluation. Each exercise keeps its
' progress as text in its own counter label, lbTel1 to lbTel4. The handler reads those counters,
' and at restart points rewrites them. Four separate chains, one per counter, run in turn on every
' tick, and counter values a chain does not match leave the screen as it is. Totaal and op decide
' the pass mark, the sound, the message and the values handed to resultaat_invoegen.
Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Partial Public Class overige_producten

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer1500 tick as six stages in a fixed order: clear feedback, advance each
    ''' exercise's display, reset the labels after a restart, detect the end of a run, record the
    ''' result and write the evaluation text. The later stages read label texts that earlier stages
    ''' may have just rewritten. For example, the reset stage relies on a counter that was changed
    ''' to "21" a few lines before.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is switched off before anything else, so each enabling of Timer1500 gives
        ' exactly one tick and therefore one step of progress.
        Timer1500.Enabled = False
        ' Only the first visible feedback control in the order goed1a, goed2a, goed3a, goed1,
        ' goed2, goed3 is handled. If two were visible together, the later one would stay on
        ' screen until a further tick.
        If goed1a.Visible = True Then
            goed1a.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
            ' The new prompt ends with the current contents of tbNaam, so an empty name box leaves
            ' just the comma before the full stop.
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed2a.Visible = True Then
            goed2a.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Vul het volgende vakje in, " & tbNaam.Text & "."
        ElseIf goed3a.Visible = True Then
            goed3a.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' fac2d gets the "?" marker, and fac3d to fac8d and both product boxes are emptied.
            ' fac1d and fac5d are left alone here; the lbTel3 chain further down refills one of
            ' them, together with one product box, on the values it matches.
            fac2d.Text = "?"
            fac3d.Text = ""
            fac4d.Text = ""
            fac5d.Text = ""
            fac6d.Text = ""
            fac7d.Text = ""
            fac8d.Text = ""
            prod1d1.Text = ""
            prod1d2.Text = ""
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
        ElseIf goed1.Visible = True Then
            ' In the goed1 case only the feedback controls are hidden; no prompt text or input box
            ' is changed.
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            ' t0 and e0 are emptied only in the goed2 and goed3 cases, so they are blank before
            ' the next item of those states.
            t0.Text = ""
            e0.Text = ""
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        End If
        ' Exercise 1 counter: the values "2" to "20" each fill the question label with the same
        ' number. For example, "5" puts "7 x 2" into lb5. lb1 is written only at the restart
        ' values below.
        If lbTel1.Text = "2" Then
            lb2.Text = "1 x 5"
        ElseIf lbTel1.Text = "3" Then
            lb3.Text = "2 x 7"
        ElseIf lbTel1.Text = "4" Then
            lb4.Text = "2 x 1"
        ElseIf lbTel1.Text = "5" Then
            lb5.Text = "7 x 2"
        ElseIf lbTel1.Text = "6" Then
            lb6.Text = "5 x 1"
        ElseIf lbTel1.Text = "7" Then
            lb7.Text = "1 x 1"
        ElseIf lbTel1.Text = "8" Then
            lb8.Text = "1 x 7"
        ElseIf lbTel1.Text = "9" Then
            lb9.Text = "4 x 7"
        ElseIf lbTel1.Text = "10" Then
            lb10.Text = "3 x 5"
        ElseIf lbTel1.Text = "11" Then
            lb11.Text = "0 x 7"
        ElseIf lbTel1.Text = "12" Then
            lb12.Text = "9 x 3"
        ElseIf lbTel1.Text = "13" Then
            lb13.Text = "5 x 3"
        ElseIf lbTel1.Text = "14" Then
            lb14.Text = "9 x 0"
        ElseIf lbTel1.Text = "15" Then
            lb15.Text = "3 x 7"
        ElseIf lbTel1.Text = "16" Then
            lb16.Text = "1 x 2"
        ElseIf lbTel1.Text = "17" Then
            lb17.Text = "7 x 3"
        ElseIf lbTel1.Text = "18" Then
            lb18.Text = "5 x 5"
        ElseIf lbTel1.Text = "19" Then
            lb19.Text = "3 x 9"
        ElseIf lbTel1.Text = "20" Then
            lb20.Text = "7 x 4"
        ElseIf lbTel1.Text = "70" Then 'Herstart tafels van 8
            lbTel1.Text = "21"
            lb1.Text = "8 x 8"
            Klik0.Text = "32"
            Klik1.Text = "35"
            Klik2.Text = "42"
            Klik3.Text = "45"
            Klik4.Text = "48"
            Klik5.Text = "49"
            Klik6.Text = "50"
            Klik7.Text = "54"
            Klik8.Text = "56"
            Klik9.Text = "60"
            klik10.Text = "63"
            klik11.Text = "64"
            klik12.Text = "70"
        ElseIf lbTel1.Text = "22" Then
            lb2.Text = "9 x 5"
        ElseIf lbTel1.Text = "23" Then
            lb3.Text = "7 x 7"
        ElseIf lbTel1.Text = "24" Then
            lb4.Text = "6 x 7"
        ElseIf lbTel1.Text = "25" Then
            lb5.Text = "5 x 9"
        ElseIf lbTel1.Text = "26" Then
            lb6.Text = "7 x 6"
        ElseIf lbTel1.Text = "27" Then
            lb7.Text = "4 x 8"
        ElseIf lbTel1.Text = "28" Then
            lb8.Text = "5 x 7"
        ElseIf lbTel1.Text = "29" Then
            lb9.Text = "6 x 8"
        ElseIf lbTel1.Text = "30" Then
            lb10.Text = "8 x 4"
        ElseIf lbTel1.Text = "31" Then
            lb11.Text = "7 x 5"
        ElseIf lbTel1.Text = "32" Then
            lb12.Text = "10 x 5"
        ElseIf lbTel1.Text = "33" Then
            lb13.Text = "6 x 9"
        ElseIf lbTel1.Text = "34" Then
            lb14.Text = "7 x 8"
        ElseIf lbTel1.Text = "35" Then
            lb15.Text = "8 x 6"
        ElseIf lbTel1.Text = "36" Then
            lb16.Text = "10 x 6"
        ElseIf lbTel1.Text = "37" Then
            lb17.Text = "5 x 10"
        ElseIf lbTel1.Text = "38" Then
            lb18.Text = "6 x 10"
        ElseIf lbTel1.Text = "39" Then
            lb19.Text = "8 x 7"
        ElseIf lbTel1.Text = "40" Then
            lb20.Text = "9 x 6"
        ElseIf lbTel1.Text = "80" Then 'Herstart tafels van 9
            lbTel1.Text = "41"
            lb1.Text = "9 x 7"
            Klik0.Text = "49"
            Klik1.Text = "50"
            Klik2.Text = "54"
            Klik3.Text = "56"
            Klik4.Text = "60"
            Klik5.Text = "63"
            Klik6.Text = "64"
            Klik7.Text = "70"
            Klik8.Text = "72"
            Klik9.Text = "80"
            klik10.Text = "81"
            klik11.Text = "90"
            klik12.Text = "99"
        ElseIf lbTel1.Text = "42" Then
            lb2.Text = "8 x 9"
        ElseIf lbTel1.Text = "43" Then
            lb3.Text = "7 x 7"
        ElseIf lbTel1.Text = "44" Then
            lb4.Text = "7 x 10"
        ElseIf lbTel1.Text = "45" Then
            lb5.Text = "9 x 9"
        ElseIf lbTel1.Text = "46" Then
            lb6.Text = "9 x 8"
        ElseIf lbTel1.Text = "47" Then
            lb7.Text = "10 x 7"
        ElseIf lbTel1.Text = "48" Then
            lb8.Text = "7 x 9"
        ElseIf lbTel1.Text = "49" Then
            lb9.Text = "10 x 8"
        ElseIf lbTel1.Text = "50" Then
            lb10.Text = "8 x 8"
        ElseIf lbTel1.Text = "51" Then
            lb11.Text = "8 x 10"
        ElseIf lbTel1.Text = "52" Then
            lb12.Text = "10 x 9"
        ElseIf lbTel1.Text = "53" Then
            lb13.Text = "9 x 10"
        ElseIf lbTel1.Text = "54" Then
            lb14.Text = "6 x 9"
        ElseIf lbTel1.Text = "55" Then
            lb15.Text = "7 x 8"
        ElseIf lbTel1.Text = "56" Then
            lb16.Text = "9 x 6"
        ElseIf lbTel1.Text = "57" Then
            lb17.Text = "8 x 7"
        ElseIf lbTel1.Text = "58" Then
            lb18.Text = "9 x 8"
        ElseIf lbTel1.Text = "59" Then
            lb19.Text = "9 x 9"
        ElseIf lbTel1.Text = "60" Then
            lb20.Text = "8 x 9"
        End If

        ' Exercise 2 counter: only odd values are matched. In the first half lbN is filled at
        ' 2N-1, so "3" fills lb2 and "19" fills lb10.
        If lbTel2.Text = "3" Then
            lb2.Text = "3 x 5"
        ElseIf lbTel2.Text = "5" Then
            lb3.Text = "9 x 3"
        ElseIf lbTel2.Text = "7" Then
            lb4.Text = "3 x 7"
        ElseIf lbTel2.Text = "9" Then
            lb5.Text = "5 x 5"
        ElseIf lbTel2.Text = "11" Then
            lb6.Text = "7 x 2"
        ElseIf lbTel2.Text = "13" Then
            lb7.Text = "3 x 9"
        ElseIf lbTel2.Text = "15" Then
            lb8.Text = "5 x 3"
        ElseIf lbTel2.Text = "17" Then
            lb9.Text = "9 x 5"
        ElseIf lbTel2.Text = "19" Then
            lb10.Text = "4 x 7"
        ElseIf lbTel2.Text = "21" Then
            lb11.Text = "5 x 9"
        ElseIf lbTel2.Text = "23" Then
            lb12.Text = "7 x 3"
        ElseIf lbTel2.Text = "25" Then
            lb13.Text = "7 x 6"
        ElseIf lbTel2.Text = "27" Then
            lb14.Text = "4 x 8"
        ElseIf lbTel2.Text = "29" Then
            lb15.Text = "7 x 4"
        ElseIf lbTel2.Text = "31" Then
            lb16.Text = "5 x 7"
        ElseIf lbTel2.Text = "33" Then
            lb17.Text = "6 x 7"
        ElseIf lbTel2.Text = "35" Then
            lb18.Text = "8 x 4"
        ElseIf lbTel2.Text = "37" Then
            lb19.Text = "7 x 7"
        ElseIf lbTel2.Text = "39" Then
            lb20.Text = "6 x 8"
        ElseIf lbTel2.Text = "40-" Then 'Herstart tafels van 9
            lbTel2.Text = "41"
            lb1.Text = "8 x 4"
        ElseIf lbTel2.Text = "43" Then
            lb2.Text = "7 x 5"
        ElseIf lbTel2.Text = "45" Then
            lb3.Text = "8 x 6"
        ElseIf lbTel2.Text = "47" Then
            lb4.Text = "6 x 9"
        ElseIf lbTel2.Text = "49" Then
            lb5.Text = "7 x 8"
        ElseIf lbTel2.Text = "51" Then
            lb6.Text = "6 x 8"
        ElseIf lbTel2.Text = "53" Then
            lb7.Text = "9 x 7"
        ElseIf lbTel2.Text = "55" Then
            lb8.Text = "8 x 9"
        ElseIf lbTel2.Text = "57" Then
            lb9.Text = "9 x 6"
        ElseIf lbTel2.Text = "59" Then
            lb10.Text = "7 x 9"
        ElseIf lbTel2.Text = "61" Then
            lb11.Text = "8 x 7"
        ElseIf lbTel2.Text = "63" Then
            lb12.Text = "6 x 9"
        ElseIf lbTel2.Text = "65" Then
            lb13.Text = "7 x 8"
        ElseIf lbTel2.Text = "67" Then
            lb14.Text = "9 x 9"
        ElseIf lbTel2.Text = "69" Then
            lb15.Text = "8 x 9"
        ElseIf lbTel2.Text = "71" Then
            lb16.Text = "9 x 8"
        ElseIf lbTel2.Text = "73" Then
            lb17.Text = "8 x 7"
        ElseIf lbTel2.Text = "75" Then
            lb18.Text = "9 x 8"
        ElseIf lbTel2.Text = "77" Then
            lb19.Text = "8 x 8"
        ElseIf lbTel2.Text = "79" Then
            lb20.Text = "9 x 9"
        End If

        ' Exercise 3 counter: values ending in 1 write prod1d1 and fac1d, and values ending in 4
        ' write prod1d2 and fac5d. For example, "31" shows 35 with given factor 5, and "34" shows
        ' 42 with given factor 6. The run ends at "101".
        If lbTel3.Text = "4" Then
            prod1d2.Text = "15"
            fac5d.Text = "3"
        ElseIf lbTel3.Text = "11" Then
            prod1d1.Text = "21"
            fac1d.Text = "3"
        ElseIf lbTel3.Text = "14" Then
            prod1d2.Text = "27"
            fac5d.Text = "3"
        ElseIf lbTel3.Text = "21" Then
            prod1d1.Text = "28"
            fac1d.Text = "4"
        ElseIf lbTel3.Text = "24" Then
            prod1d2.Text = "32"
            fac5d.Text = "4"
        ElseIf lbTel3.Text = "31" Then
            prod1d1.Text = "35"
            fac1d.Text = "5"
        ElseIf lbTel3.Text = "34" Then
            prod1d2.Text = "42"
            fac5d.Text = "6"
        ElseIf lbTel3.Text = "41" Then
            prod1d1.Text = "45"
            fac1d.Text = "5"
        ElseIf lbTel3.Text = "44" Then
            prod1d2.Text = "48"
            fac5d.Text = "6"
        ElseIf lbTel3.Text = "51" Then
            prod1d1.Text = "50"
            fac1d.Text = "5"
        ElseIf lbTel3.Text = "54" Then
            prod1d2.Text = "54"
            fac5d.Text = "6"
        ElseIf lbTel3.Text = "61" Then
            prod1d1.Text = "56"
            fac1d.Text = "7"
        ElseIf lbTel3.Text = "64" Then
            prod1d2.Text = "60"
            fac5d.Text = "6"
        ElseIf lbTel3.Text = "71" Then
            prod1d1.Text = "63"
            fac1d.Text = "7"
        ElseIf lbTel3.Text = "74" Then
            prod1d2.Text = "70"
            fac5d.Text = "7"
        ElseIf lbTel3.Text = "81" Then
            prod1d1.Text = "72"
            fac1d.Text = "8"
        ElseIf lbTel3.Text = "84" Then
            prod1d2.Text = "90"
            fac5d.Text = "9"
        ElseIf lbTel3.Text = "91" Then
            prod1d1.Text = "54"
            fac1d.Text = "9"
        ElseIf lbTel3.Text = "94" Then
            prod1d2.Text = "56"
            fac5d.Text = "8"
        End If


        ' Exercise 4 counter: the positions match exercise 1 ("2" to "20", restart at "70", "22"
        ' to "40", restart at "80", "42" to "60", end at "61"). Each label shows a full equation
        ' with the missing factor as "?", and the answer is still chosen with the Klik buttons.
        If lbTel4.Text = "2" Then
            lb2.Text = "? x 5 =   5"
        ElseIf lbTel4.Text = "3" Then
            lb3.Text = "? x 7 = 14"
        ElseIf lbTel4.Text = "4" Then
            lb4.Text = "? x 1 =   2"
        ElseIf lbTel4.Text = "5" Then
            lb5.Text = "? x 2 = 14"
        ElseIf lbTel4.Text = "6" Then
            lb6.Text = "? x 1 =   5"
        ElseIf lbTel4.Text = "7" Then
            lb7.Text = "? x 1 =   1"
        ElseIf lbTel4.Text = "8" Then
            lb8.Text = "? x 7 =   7"
        ElseIf lbTel4.Text = "9" Then
            lb9.Text = "? x 7 = 28"
        ElseIf lbTel4.Text = "10" Then
            lb10.Text = "? x 5 = 15"
        ElseIf lbTel4.Text = "11" Then
            lb11.Text = "? x 7 =   0"
        ElseIf lbTel4.Text = "12" Then
            lb12.Text = "9 x ? = 27"
        ElseIf lbTel4.Text = "13" Then
            lb13.Text = "5 x ? = 15"
        ElseIf lbTel4.Text = "14" Then
            lb14.Text = "9 x ? =   0"
        ElseIf lbTel4.Text = "15" Then
            lb15.Text = "3 x ? = 21"
        ElseIf lbTel4.Text = "16" Then
            lb16.Text = "1 x ? =   2"
        ElseIf lbTel4.Text = "17" Then
            lb17.Text = "7 x ? = 21"
        ElseIf lbTel4.Text = "18" Then
            lb18.Text = "5 x ? = 25"
        ElseIf lbTel4.Text = "19" Then
            lb19.Text = "3 x ? = 27"
        ElseIf lbTel4.Text = "20" Then
            lb20.Text = "7 x ? = 28"
        ElseIf lbTel4.Text = "70" Then 'Herstart tafels van 8
            lbTel4.Text = "21"
            lb1.Text = "? x 8 = 64"
        ElseIf lbTel4.Text = "22" Then
            lb2.Text = "? x 5 = 45"
        ElseIf lbTel4.Text = "23" Then
            lb3.Text = "? x 7 = 49"
        ElseIf lbTel4.Text = "24" Then
            lb4.Text = "? x 7 = 42"
        ElseIf lbTel4.Text = "25" Then
            lb5.Text = "? x 9 = 45"
        ElseIf lbTel4.Text = "26" Then
            lb6.Text = "7 x ? = 42"
        ElseIf lbTel4.Text = "27" Then
            lb7.Text = "4 x ? = 32"
        ElseIf lbTel4.Text = "28" Then
            lb8.Text = "5 x ? = 35"
        ElseIf lbTel4.Text = "29" Then
            lb9.Text = "6 x ? = 48"
        ElseIf lbTel4.Text = "30" Then
            lb10.Text = "8 x ? = 32"
        ElseIf lbTel4.Text = "31" Then
            lb11.Text = "? x 5 = 35"
        ElseIf lbTel4.Text = "32" Then
            lb12.Text = "? x 5 = 50"
        ElseIf lbTel4.Text = "33" Then
            lb13.Text = "? x 9 = 54"
        ElseIf lbTel4.Text = "34" Then
            lb14.Text = "? x 8 = 56"
        ElseIf lbTel4.Text = "35" Then
            lb15.Text = "? x 6 = 48"
        ElseIf lbTel4.Text = "36" Then
            ' Where a factor is 10 a space is dropped, so "10x ? = 60", "?x10 = 100" and "? x10 =
            ' 70" stay ten characters long, like "7 x ? = 42".
            lb16.Text = "10x ? = 60"
        ElseIf lbTel4.Text = "37" Then
            lb17.Text = "5 x ? = 50"
        ElseIf lbTel4.Text = "38" Then
            lb18.Text = "6 x ? = 60"
        ElseIf lbTel4.Text = "39" Then
            lb19.Text = "8 x ? = 56"
        ElseIf lbTel4.Text = "40" Then
            lb20.Text = "9 x ? = 54"
        ElseIf lbTel4.Text = "80" Then 'Herstart tafels van 9
            lbTel4.Text = "41"
            lb1.Text = "? x 7 = 63"
        ElseIf lbTel4.Text = "42" Then
            lb2.Text = "? x 9 = 72"
        ElseIf lbTel4.Text = "43" Then
            lb3.Text = "?x10 = 100"
        ElseIf lbTel4.Text = "44" Then
            lb4.Text = "? x10 = 70"
        ElseIf lbTel4.Text = "45" Then
            lb5.Text = "? x 9 = 81"
        ElseIf lbTel4.Text = "46" Then
            lb6.Text = "9 x ? = 72"
        ElseIf lbTel4.Text = "47" Then
            lb7.Text = "10x ? = 70"
        ElseIf lbTel4.Text = "48" Then
            lb8.Text = "7 x ? = 63"
        ElseIf lbTel4.Text = "49" Then
            lb9.Text = "10x ? = 80"
        ElseIf lbTel4.Text = "50" Then
            lb10.Text = "8 x ? = 64"
        ElseIf lbTel4.Text = "51" Then
            lb11.Text = "? x10 = 80"
        ElseIf lbTel4.Text = "52" Then
            lb12.Text = "? x 9 = 90"
        ElseIf lbTel4.Text = "53" Then
            lb13.Text = "? x10 = 90"
        ElseIf lbTel4.Text = "54" Then
            lb14.Text = "? x 9 = 54"
        ElseIf lbTel4.Text = "55" Then
            lb15.Text = "? x 8 = 56"
        ElseIf lbTel4.Text = "56" Then
            lb16.Text = "9 x ? = 54"
        ElseIf lbTel4.Text = "57" Then
            lb17.Text = "8 x ? = 56"
        ElseIf lbTel4.Text = "58" Then
            lb18.Text = "9 x ? = 72"
        ElseIf lbTel4.Text = "59" Then
            lb19.Text = "9 x ? = 81"
        ElseIf lbTel4.Text = "60" Then
            lb20.Text = "8 x ? = 72"
        End If

        ' This test matches just after a restart, when a counter reads "21" or "41". It empties
        ' every question label except lb1, which keeps the question just written, and resets all
        ' twenty labels to blue on LemonChiffon. lbTel3 has no restart and is not tested. For
        ' lbTel2, only "41" counts.
        If lbTel1.Text = "21" Or lbTel1.Text = "41" Or lbTel2.Text = "41" Or lbTel4.Text = "21" Or lbTel4.Text = "41" Then
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""

            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon

            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue

        End If

        ' The end values are one past each exercise's last item: "61" for exercises 1 and 4, "81"
        ' for exercise 2 and "101" for exercise 3. Reaching one hides the work panels and the
        ' goed3 feedback and brings up evaluatiepanel.
        If lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "101" Or lbTel4.Text = "61" Then
            Panel1.Visible = False
            Panel1a.Visible = False
            Panel2.Visible = False
            goed3.Visible = False
            goed3a.Visible = False
            evaluatiepanel.Visible = True
        End If

        ' VB gives And priority over Or, so this reads as four tests joined by Or, each meaning
        ' "this exercise finished with too many mistakes". The cut-off is op at Totaal plus five,
        ' "65" against "60" or "85" against "80". For example, lbTel2 "81", Totaal "80" and op
        ' "85" sets "-" and the log-off sound. With op "84" the code falls through to the ElseIf
        ' and gets "+" and the clap sound.
        If lbTel1.Text = "61" And Totaal = "60" And op >= "65" Or lbTel2.Text = "81" And Totaal = "80" And op >= "85" Or lbTel3.Text = "101" And Totaal = "60" And op >= "65" Or lbTel4.Text = "61" And Totaal = "60" And op >= "65" Then
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" in both outcomes. These label texts are what
            ' resultaat_invoegen receives a few lines down.
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "61" Or lbTel2.Text = "81" Or lbTel3.Text = "101" Or lbTel4.Text = "61" Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' At most one result is passed per tick, with the ElseIf order giving exercise 1 first
        ' claim, and the leading text says which exercise finished. The call reads voldoende, tijd
        ' and tempo as set just above, so it must stay after that block.
        If lbTel1.Text = "61" Then
            resultaat_invoegen("1-OVERIGE PRODUCTEN -- bij 52 producten op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "81" Then
            resultaat_invoegen("2-OVERIGE PRODUCTEN -- bij 52 producten de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "101" Then
            resultaat_invoegen("3-OVERIGE PRODUCTEN -- bij oefn zoals 28=4x? = ?x? de ontbrekende factoren invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "61" Then
            resultaat_invoegen("4-OVERIGE PRODUCTEN -- bij 52 producten de ontbrekende factor aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ' The message depends on how far op is above Totaal. Zero or one over shows picBlij, two
        ' to four over shows picFier, and five or more shows picSip. For example, Totaal "60" with
        ' op "63" gives exercise 1 the three-mistakes text and points to menu item 2. At the
        ' cut-off, lbEv3 sends the pupil back to the same item.
        If lbTel1.Text = "61" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "61" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "80" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op = "84" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "81" And Totaal = "80" And op >= "85" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "101" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "101" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "61" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "61" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "61" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "61" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "61" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "61" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
    End Sub


End Class
