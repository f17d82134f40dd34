' Runs when Timer3000 fires in the hundred-square divisibility exercise, and moves the form to its
' next state. The choice depends on the text of lbTel1 to lbTel4 and on which feedback images are
' showing. When one of these counters holds 1 to 4 and goed3 is visible, it wipes all hundred lb
' cells, writes that step's target numbers into the cells with the same number, and hides the
' feedback and picture boxes. When a counter holds 6, it opens the evaluation panel, picks a
' sound, writes a result record through resultaat_invoegen and chooses a message from op compared
' with Totaal. The blocks run in a fixed order, and the earlier ones read goed3 before a later one
' hides it.
Imports System.Windows
Imports System.Data.SqlServerCe
Imports System.IO.Ports

Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads neither sender nor e; every decision comes from the visibility and text of form
    ''' controls and from the fields Totaal, op, Goed and Fout.
    ''' </summary>
    Private Sub Timer3000_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3000.Tick
        ' Disabled first so each enable gives exactly one tick; otherwise the same transition,
        ' including the result record written further down, would repeat on every interval while a
        ' counter stays at 6.
        Timer3000.Enabled = False


        ' correct
        If goed1.Visible = True Then
            ' goed1 and goed2 are tested with If/ElseIf, so when both are visible only goed1 and
            ' its hints lbRaad1 and lbRaad2 are hidden on this tick; zon is hidden in either
            ' branch.
            zon.Visible = False
            goed1.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
        ElseIf goed2.Visible = True Then
            ' Same cleanup for goed2 with lbRaad3 and lbRaad4; these two labels are hidden again
            ' further down when a new step starts.
            zon.Visible = False
            goed2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
        End If


        ' begininzet click
        If (lbTel1.Text = "1" And goed3.Visible = True) Or
            (lbTel1.Text = "2" And goed3.Visible = True) Or
            (lbTel1.Text = "3" And goed3.Visible = True) Or
            (lbTel1.Text = "4" And goed3.Visible = True) Or
            (lbTel2.Text = "1" And goed3.Visible = True) Or
            (lbTel2.Text = "2" And goed3.Visible = True) Or
            (lbTel2.Text = "3" And goed3.Visible = True) Or
            (lbTel2.Text = "4" And goed3.Visible = True) Or
            (lbTel3.Text = "1" And goed3.Visible = True) Or
            (lbTel3.Text = "2" And goed3.Visible = True) Or
            (lbTel3.Text = "3" And goed3.Visible = True) Or
            (lbTel3.Text = "4" And goed3.Visible = True) Or
            (lbTel4.Text = "1" And goed3.Visible = True) Or
            (lbTel4.Text = "2" And goed3.Visible = True) Or
            (lbTel4.Text = "3" And goed3.Visible = True) Or
            (lbTel4.Text = "4" And goed3.Visible = True) Then
            ' Blanks all hundred cells before a step is laid out, because the next block only
            ' writes the cells of the chosen step. Without the wipe, numbers from the previous
            ' step would stay, e.g. 30 from lbTel1 = 2 would still show during lbTel1 = 3, whose
            ' multiples of 4 skip 30. The test is the union of the next block's conditions, so the
            ' wipe happens exactly when a layout follows.
            lb1.Text = ""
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
            lb21.Text = ""
            lb22.Text = ""
            lb23.Text = ""
            lb24.Text = ""
            lb25.Text = ""
            lb26.Text = ""
            lb27.Text = ""
            lb28.Text = ""
            lb29.Text = ""
            lb30.Text = ""
            lb31.Text = ""
            lb32.Text = ""
            lb33.Text = ""
            lb34.Text = ""
            lb35.Text = ""
            lb36.Text = ""
            lb37.Text = ""
            lb38.Text = ""
            lb39.Text = ""
            lb40.Text = ""
            lb41.Text = ""
            lb42.Text = ""
            lb43.Text = ""
            lb44.Text = ""
            lb45.Text = ""
            lb46.Text = ""
            lb47.Text = ""
            lb48.Text = ""
            lb49.Text = ""
            lb50.Text = ""
            lb51.Text = ""
            lb52.Text = ""
            lb53.Text = ""
            lb54.Text = ""
            lb55.Text = ""
            lb56.Text = ""
            lb57.Text = ""
            lb58.Text = ""
            lb59.Text = ""
            lb60.Text = ""
            lb61.Text = ""
            lb62.Text = ""
            lb63.Text = ""
            lb64.Text = ""
            lb65.Text = ""
            lb66.Text = ""
            lb67.Text = ""
            lb68.Text = ""
            lb69.Text = ""
            lb70.Text = ""
            lb71.Text = ""
            lb72.Text = ""
            lb73.Text = ""
            lb74.Text = ""
            lb75.Text = ""
            lb76.Text = ""
            lb77.Text = ""
            lb78.Text = ""
            lb79.Text = ""
            lb80.Text = ""
            lb81.Text = ""
            lb82.Text = ""
            lb83.Text = ""
            lb84.Text = ""
            lb85.Text = ""
            lb86.Text = ""
            lb87.Text = ""
            lb88.Text = ""
            lb89.Text = ""
            lb90.Text = ""
            lb91.Text = ""
            lb92.Text = ""
            lb93.Text = ""
            lb94.Text = ""
            lb95.Text = ""
            lb96.Text = ""
            lb97.Text = ""
            lb98.Text = ""
            lb99.Text = ""
            lb100.Text = ""
        End If


        ' begininzet click
        If lbTel1.Text = "1" And goed3.Visible = True Then
            ' The chain is checked from lbTel1 to lbTel4 and stops at the first match, so if more
            ' than one counter holds 1 to 4, only the earliest one is laid out. Each lbTel1 branch
            ' writes the ten multiples k, 2k, ..., 10k of its divisor (here k = 2, giving 2 to 20)
            ' and puts the pupil's name from tbNaam in front of the instruction.
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 2 kan delen van klein naar groot en klik er telkens op."
            lb2.Text = "2"
            lb4.Text = "4"
            lb6.Text = "6"
            lb8.Text = "8"
            lb10.Text = "10"
            lb12.Text = "12"
            lb14.Text = "14"
            lb16.Text = "16"
            lb18.Text = "18"
            lb20.Text = "20"
        ElseIf lbTel1.Text = "2" And goed3.Visible = True Then
            ' The divisor grows by one with the counter value: 1 gives 2, 2 gives 3, 3 gives 4 and
            ' 4 gives 5, so the largest cell written for lbTel1 is 5 × 10 = 50.
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 3 kan delen van klein naar groot en klik er telkens op."
            lb3.Text = "3"
            lb6.Text = "6"
            lb9.Text = "9"
            lb12.Text = "12"
            lb15.Text = "15"
            lb18.Text = "18"
            lb21.Text = "21"
            lb24.Text = "24"
            lb27.Text = "27"
            lb30.Text = "30"
        ElseIf lbTel1.Text = "3" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 4 kan delen van klein naar groot en klik er telkens op."
            lb4.Text = "4"
            lb8.Text = "8"
            lb12.Text = "12"
            lb16.Text = "16"
            lb20.Text = "20"
            lb24.Text = "24"
            lb28.Text = "28"
            lb32.Text = "32"
            lb36.Text = "36"
            lb40.Text = "40"
        ElseIf lbTel1.Text = "4" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 5 kan delen van klein naar groot en klik er telkens op."
            lb5.Text = "5"
            lb10.Text = "10"
            lb15.Text = "15"
            lb20.Text = "20"
            lb25.Text = "25"
            lb30.Text = "30"
            lb35.Text = "35"
            lb40.Text = "40"
            lb45.Text = "45"
            lb50.Text = "50"
        ElseIf lbTel2.Text = "1" And goed3.Visible = True Then
            ' lbTel2 follows the same pattern with divisors 6 to 9, so its largest number is 9 ×
            ' 10 = 90 in the last branch.
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 6 kan delen van klein naar groot en klik er telkens op."
            lb6.Text = "6"
            lb12.Text = "12"
            lb18.Text = "18"
            lb24.Text = "24"
            lb30.Text = "30"
            lb36.Text = "36"
            lb42.Text = "42"
            lb48.Text = "48"
            lb54.Text = "54"
            lb60.Text = "60"
        ElseIf lbTel2.Text = "2" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 7 kan delen van klein naar groot en klik er telkens op."
            lb7.Text = "7"
            lb14.Text = "14"
            lb21.Text = "21"
            lb28.Text = "28"
            lb35.Text = "35"
            lb42.Text = "42"
            lb49.Text = "49"
            lb56.Text = "56"
            lb63.Text = "63"
            lb70.Text = "70"
        ElseIf lbTel2.Text = "3" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 8 kan delen van klein naar groot en klik er telkens op."
            lb8.Text = "8"
            lb16.Text = "16"
            lb24.Text = "24"
            lb32.Text = "32"
            lb40.Text = "40"
            lb48.Text = "48"
            lb56.Text = "56"
            lb64.Text = "64"
            lb72.Text = "72"
            lb80.Text = "80"
        ElseIf lbTel2.Text = "4" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 9 kan delen van klein naar groot en klik er telkens op."
            lb9.Text = "9"
            lb18.Text = "18"
            lb27.Text = "27"
            lb36.Text = "36"
            lb45.Text = "45"
            lb54.Text = "54"
            lb63.Text = "63"
            lb72.Text = "72"
            lb81.Text = "81"
            lb90.Text = "90"
        ElseIf lbTel3.Text = "1" And goed3.Visible = True Then
            ' lbTel3 steps write twenty numbers: the ten multiples of n and the ten numbers n·j +
            ' 1 for j from 0 to 9. For n = 3 that is 3 to 30 plus 1, 4, 7, ..., 28. The lbInfo1
            ' text names only the divisor.
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 3 kan delen van klein naar groot en klik er telkens op."
            lb3.Text = "3"
            lb6.Text = "6"
            lb9.Text = "9"
            lb12.Text = "12"
            lb15.Text = "15"
            lb18.Text = "18"
            lb21.Text = "21"
            lb24.Text = "24"
            lb27.Text = "27"
            lb30.Text = "30"
            ' Second group of this step: starts at 1 and climbs by 3. Since n is at least 3, none
            ' of these is a multiple of n, so no cell is written twice.
            lb1.Text = "1"
            lb4.Text = "4"
            lb7.Text = "7"
            lb10.Text = "10"
            lb13.Text = "13"
            lb16.Text = "16"
            lb19.Text = "19"
            lb22.Text = "22"
            lb25.Text = "25"
            lb28.Text = "28"
        ElseIf lbTel3.Text = "2" And goed3.Visible = True Then
            ' Divisor 4: multiples 4 to 40 plus 1, 5, 9, ..., 37, the numbers that leave remainder
            ' 1.
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 4 kan delen van klein naar groot en klik er telkens op."
            lb4.Text = "4"
            lb8.Text = "8"
            lb12.Text = "12"
            lb16.Text = "16"
            lb20.Text = "20"
            lb24.Text = "24"
            lb28.Text = "28"
            lb32.Text = "32"
            lb36.Text = "36"
            lb40.Text = "40"
            lb1.Text = "1"
            lb5.Text = "5"
            lb9.Text = "9"
            lb13.Text = "13"
            lb17.Text = "17"
            lb21.Text = "21"
            lb25.Text = "25"
            lb29.Text = "29"
            lb33.Text = "33"
            lb37.Text = "37"
        ElseIf lbTel3.Text = "3" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 5 kan delen van klein naar groot en klik er telkens op."
            lb5.Text = "5"
            lb10.Text = "10"
            lb15.Text = "15"
            lb20.Text = "20"
            lb25.Text = "25"
            lb30.Text = "30"
            lb35.Text = "35"
            lb40.Text = "40"
            lb45.Text = "45"
            lb50.Text = "50"
            lb1.Text = "1"
            lb6.Text = "6"
            lb11.Text = "11"
            lb16.Text = "16"
            lb21.Text = "21"
            lb26.Text = "26"
            lb31.Text = "31"
            lb36.Text = "36"
            lb41.Text = "41"
            lb46.Text = "46"
        ElseIf lbTel3.Text = "4" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 6 kan delen van klein naar groot en klik er telkens op."
            lb6.Text = "6"
            lb12.Text = "12"
            lb18.Text = "18"
            lb24.Text = "24"
            lb30.Text = "30"
            lb36.Text = "36"
            lb42.Text = "42"
            lb48.Text = "48"
            lb54.Text = "54"
            lb60.Text = "60"
            lb1.Text = "1"
            lb7.Text = "7"
            lb13.Text = "13"
            lb19.Text = "19"
            lb25.Text = "25"
            lb31.Text = "31"
            lb37.Text = "37"
            lb43.Text = "43"
            lb49.Text = "49"
            lb55.Text = "55"
        ElseIf lbTel4.Text = "1" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 7 kan delen van klein naar groot en klik er telkens op."
            ' lbTel4 steps add the ten numbers n·j + 3 for j from 0 to 9 beside the multiples; for
            ' n = 7 the extra group is 3, 10, 17, ..., 66. Because n is larger than 3, none of
            ' these is a multiple of n, so the two groups never share a cell.
            lb7.Text = "7"
            lb14.Text = "14"
            lb21.Text = "21"
            lb28.Text = "28"
            lb35.Text = "35"
            lb42.Text = "42"
            lb49.Text = "49"
            lb56.Text = "56"
            lb63.Text = "63"
            lb70.Text = "70"
            lb3.Text = "3"
            lb10.Text = "10"
            lb17.Text = "17"
            lb24.Text = "24"
            lb31.Text = "31"
            lb38.Text = "38"
            lb45.Text = "45"
            lb52.Text = "52"
            lb59.Text = "59"
            lb66.Text = "66"
        ElseIf lbTel4.Text = "2" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 8 kan delen van klein naar groot en klik er telkens op."
            lb8.Text = "8"
            lb16.Text = "16"
            lb24.Text = "24"
            lb32.Text = "32"
            lb40.Text = "40"
            lb48.Text = "48"
            lb56.Text = "56"
            lb64.Text = "64"
            lb72.Text = "72"
            lb80.Text = "80"
            ' For n = 8 the extra group starts at 3 and climbs by 8 to 75.
            lb3.Text = "3"
            lb11.Text = "11"
            lb19.Text = "19"
            lb27.Text = "27"
            lb35.Text = "35"
            lb43.Text = "43"
            lb51.Text = "51"
            lb59.Text = "59"
            lb67.Text = "67"
            lb75.Text = "75"
        ElseIf lbTel4.Text = "3" And goed3.Visible = True Then
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 9 kan delen van klein naar groot en klik er telkens op."
            lb9.Text = "9"
            lb18.Text = "18"
            lb27.Text = "27"
            lb36.Text = "36"
            lb45.Text = "45"
            lb54.Text = "54"
            lb63.Text = "63"
            lb72.Text = "72"
            lb81.Text = "81"
            lb90.Text = "90"
            lb3.Text = "3"
            lb12.Text = "12"
            lb21.Text = "21"
            lb30.Text = "30"
            lb39.Text = "39"
            lb48.Text = "48"
            lb57.Text = "57"
            lb66.Text = "66"
            lb75.Text = "75"
            lb84.Text = "84"
        ElseIf lbTel4.Text = "4" And goed3.Visible = True Then
            ' With n = 10 the multiples reach 100, making this the only branch that writes lb100;
            ' the extra group is 3, 13, ..., 93.
            lbInfo1.Text = tbNaam.Text + ", lees de getallen die je precies door 10 kan delen van klein naar groot en klik er telkens op."
            lb10.Text = "10"
            lb20.Text = "20"
            lb30.Text = "30"
            lb40.Text = "40"
            lb50.Text = "50"
            lb60.Text = "60"
            lb70.Text = "70"
            lb80.Text = "80"
            lb90.Text = "90"
            lb100.Text = "100"
            lb3.Text = "3"
            lb13.Text = "13"
            lb23.Text = "23"
            lb33.Text = "33"
            lb43.Text = "43"
            lb53.Text = "53"
            lb63.Text = "63"
            lb73.Text = "73"
            lb83.Text = "83"
            lb93.Text = "93"
        End If


        ' 10 doelgetallen verdwijnen aan begininzet
        If (lbTel1.Text = "1" And goed3.Visible = True) Or
            (lbTel1.Text = "2" And goed3.Visible = True) Or
            (lbTel1.Text = "3" And goed3.Visible = True) Or
            (lbTel1.Text = "4" And goed3.Visible = True) Or
            (lbTel2.Text = "1" And goed3.Visible = True) Or
            (lbTel2.Text = "2" And goed3.Visible = True) Or
            (lbTel2.Text = "3" And goed3.Visible = True) Or
            (lbTel2.Text = "4" And goed3.Visible = True) Or
            (lbTel3.Text = "1" And goed3.Visible = True) Or
            (lbTel3.Text = "2" And goed3.Visible = True) Or
            (lbTel3.Text = "3" And goed3.Visible = True) Or
            (lbTel3.Text = "4" And goed3.Visible = True) Or
            (lbTel4.Text = "1" And goed3.Visible = True) Or
            (lbTel4.Text = "2" And goed3.Visible = True) Or
            (lbTel4.Text = "3" And goed3.Visible = True) Or
            (lbTel4.Text = "4" And goed3.Visible = True) Then
            ' Same selection as the wipe and the layout above. This block must come after both
            ' because it hides goed3, and both earlier blocks require goed3 to be visible; moving
            ' it up would leave the grid blank on this tick.
            zon.Visible = False
            goed3.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbKlik.Visible = False
            ' lbInfo2 and lbKlik give way to lbInfo1, which now carries the instruction written in
            ' the chosen branch above.
            lbInfo2.Visible = False
            lbInfo1.Visible = True
            ' The same fixed list of picture boxes is hidden for every step. It skips some
            ' numbers, for instance pic34, pic44 and pic47, and has no pic100, so those boxes keep
            ' whatever visibility they had.
            pic1.Visible = False
            pic2.Visible = False
            pic3.Visible = False
            pic4.Visible = False
            pic5.Visible = False
            pic6.Visible = False
            pic7.Visible = False
            pic8.Visible = False
            pic9.Visible = False
            pic10.Visible = False
            pic11.Visible = False
            pic12.Visible = False
            pic13.Visible = False
            pic14.Visible = False
            pic15.Visible = False
            pic16.Visible = False
            pic17.Visible = False
            pic18.Visible = False
            pic19.Visible = False
            pic20.Visible = False
            pic21.Visible = False
            pic22.Visible = False
            pic23.Visible = False
            pic24.Visible = False
            pic25.Visible = False
            pic26.Visible = False
            pic27.Visible = False
            pic28.Visible = False
            pic29.Visible = False
            pic30.Visible = False
            pic31.Visible = False
            pic32.Visible = False
            pic33.Visible = False
            pic35.Visible = False
            pic36.Visible = False
            pic37.Visible = False
            pic38.Visible = False
            pic39.Visible = False
            pic40.Visible = False
            pic41.Visible = False
            pic42.Visible = False
            pic43.Visible = False
            pic45.Visible = False
            pic46.Visible = False
            pic48.Visible = False
            pic49.Visible = False
            pic50.Visible = False
            pic51.Visible = False
            pic52.Visible = False
            pic53.Visible = False
            pic54.Visible = False
            pic55.Visible = False
            pic56.Visible = False
            pic57.Visible = False
            pic59.Visible = False
            pic60.Visible = False
            pic63.Visible = False
            pic64.Visible = False
            pic66.Visible = False
            pic67.Visible = False
            pic70.Visible = False
            pic72.Visible = False
            pic73.Visible = False
            pic75.Visible = False
            pic80.Visible = False
            pic81.Visible = False
            pic83.Visible = False
            pic84.Visible = False
            pic90.Visible = False
            pic93.Visible = False
        End If


        ' finaal
        If (lbTel1.Text = "6" And Totaal = "40" And op >= "44") Or
           (lbTel2.Text = "6" And Totaal = "40" And op >= "44") Or
           (lbTel3.Text = "6" And Totaal = "40" And op >= "44") Or
           (lbTel4.Text = "6" And Totaal = "40" And op >= "44") Then
            ' Totaal and op are compared with text literals. This branch is taken when a counter
            ' is 6, Totaal equals "40" and op is at or above "44", the same threshold that gives
            ' the too-many-errors message further down; it marks the run with a minus and sets the
            ' logoff sound.
            voldoende.Text = "-"
            ' tempo and tijd are reset to "0" in both branches before the result record below
            ' reads them.
            tempo.Text = "0"
            tijd.Text = "0"
            zon.Visible = False
            goed3.Visible = False
            ' evaluatiepanel is opened in both branches; the picture and texts it shows are chosen
            ' in the message chain at the end of this handler.
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf (lbTel1.Text = "6" Or lbTel2.Text = "6" Or lbTel3.Text = "6" Or lbTel4.Text = "6") Then
            ' Any other finished run gets a plus and the clap sound, including a run where Totaal
            ' is not "40"; with Totaal "40" and op "40" to "43" this agrees with the praise
            ' messages below.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            zon.Visible = False
            goed3.Visible = False
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If


        '------------------------------------------------------------------------------------------------------------
        ' resultaatbestand
        If lbTel1.Text = "6" Then
            ' Writes one result record per finished step, chosen by the first counter that holds 6
            ' and independent of Totaal; the description text names the step and its divisors.
            ' Because this block follows the evaluation, voldoende.Text here is the "+" or "-"
            ' just set, and tijd and tempo carry the "0" written above.
            resultaat_invoegen("1-HONDERDVELD DEELTALLEN -- de getallen aanklikken die deelbaar zijn door 2, 3, 4 of 5", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "6" Then
            resultaat_invoegen("2-HONDERDVELD DEELTALLEN -- de getallen aanklikken die deelbaar zijn door 6, 7, 8 of 9", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "6" Then
            resultaat_invoegen("3-HONDERDVELD DEELTALLEN -- de getallen die 1 als rest hebben bij deling door 3, 4, 5 of 6", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "6" Then
            resultaat_invoegen("4-HONDERDVELD DEELTALLEN -- de getallen die 3 als rest hebben bij deling door 7, 8, 9 of 10", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If
        '------------------------------------------------------------------------------------------------------------


        ' dit moet pas als fin het laatste getal is.
        If (lbTel1.Text = "6" And Totaal = "40" And op = "40") Then
            ' Runs only when Totaal is "40"; otherwise none of these branches run and the lbEv
            ' labels keep their earlier text. The error count is op minus 40, e.g. op "42" gives
            ' "Twee fouten" with picFier. Zero or one error shows picBlij, two or three show
            ' picFier, and "44" or more shows picSip and sends the pupil back to the same menu
            ' number instead of the next.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "6" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "6" And Totaal = "40" And op = "42") Then
            ' Two errors still count as good work, so the pupil is sent on to menu number 2 like
            ' in the branches above.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "6" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "6" And Totaal = "40" And op >= "44") Then
            ' Only this step 1 branch repeats menu number 1; it matches the "-" branch chosen
            ' earlier for the same condition.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf (Totaal = "40" And op = "40" And lbTel2.Text = "6") Then
            ' Step 2 messages; the operands are in a different order than for step 1 but the tests
            ' are the same, and a run with at most three errors points to menu number 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (Totaal = "40" And op = "41" And lbTel2.Text = "6") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (Totaal = "40" And op = "42" And lbTel2.Text = "6") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (Totaal = "40" And op = "43" And lbTel2.Text = "6") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (Totaal = "40" And op >= "44" And lbTel2.Text = "6") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf (Totaal = "40" And op = "40" And lbTel3.Text = "6") Then
            ' Step 3 points on to menu number 4 when op is "40" to "43".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (Totaal = "40" And op = "41" And lbTel3.Text = "6") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (Totaal = "40" And op = "42" And lbTel3.Text = "6") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (Totaal = "40" And op = "43" And lbTel3.Text = "6") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (Totaal = "40" And op >= "44" And lbTel3.Text = "6") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf (Totaal = "40" And op = "40" And lbTel4.Text = "6") Then
            ' Step 4 is the last one: it also writes the pupil's name from tbNaam into lbEv2, and
            ' successful runs say the pupil may stop instead of naming a next menu entry.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo !"
            lbEv2.Text = tbNaam.Text
            lbEv3.Text = "Je mag stoppen."
        ElseIf (Totaal = "40" And op = "41" And lbTel4.Text = "6") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo !"
            lbEv2.Text = tbNaam.Text
            lbEv3.Text = "Je mag stoppen."
        ElseIf (Totaal = "40" And op = "42" And lbTel4.Text = "6") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt !"
            lbEv2.Text = tbNaam.Text
            lbEv3.Text = "Je mag stoppen."
        ElseIf (Totaal = "40" And op = "43" And lbTel4.Text = "6") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt !"
            lbEv2.Text = tbNaam.Text
            lbEv3.Text = "Je mag stoppen."
        ElseIf (Totaal = "40" And op >= "44" And lbTel4.Text = "6") Then
            ' With op at or above "44", the last step is repeated from menu number 4, and lbEv2
            ' still gets the name.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken!"
            lbEv2.Text = tbNaam.Text
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub


End Class
