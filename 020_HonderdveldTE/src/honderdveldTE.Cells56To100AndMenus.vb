' Handles clicks on cells 56 to 100 of a hundred-field number grid and on the form's menus and
' buttons. The cell handlers keep all their state in control text: lbTel2 and lbTel5 hold the
' current step of two exercise series, a handler accepts a click only when one counter holds a
' step value written into it, and a cell label's own Text, empty until then, records that the cell
' was found. A right click writes the number into the cell, spells it in Dutch across Getal1,
' Getal2 and Getal3, and shows zon and goedx. Every lbTel2 answer also advances that counter so
' that the next cell in its series becomes the right one, while lbTel5 answers also fill Som1 and
' Som2. A wrong click shows fout1 and foutx and changes nothing else. The remaining handlers open
' and close the author, name, Raad and web panels, swap the btAan and btUit pair, and start the
' report process.
Imports AxWMPLib
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each lbNN handler follows one pattern. A cell whose Text is already set was found before and
    ''' only shows pic0, so a counter can never advance twice for the same cell. An empty cell is
    ''' checked against the exercise counters lbTel2 and lbTel5, which are compared as text, so a
    ''' counter must read exactly "22", not a number equal to it.
    ''' </summary>
    Private Sub lb56_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb56.Click
        ' The test reads the cell label's own Text, which only the right-answer branches below
        ' write; it is the only per-cell record of progress these handlers keep.
        If lb56.Text <> "" Then
            ' pic0 is only ever made visible in these handlers and none of them hides it, so once
            ' a done cell has been clicked the sign stays up through later right or wrong answers.
            pic0.Visible = True
        Else
            ' lbTel2 is tested before lbTel5, so when both counters ask for this cell at once the
            ' lbTel2 step wins and the lbTel5 branch does not run on that click.
            If lbTel2.Text = "22" Then
                ' A right answer in the lbTel2 series moves it one step, here from 22 to 23; the
                ' next cell asked for is the one whose handler tests for "23", which is lb87.
                lbTel2.Text = "23"
                ' The cell text is the same in both branches, so a cell filled in one series also
                ' counts as done for the other; if 56 was found with lbTel2 at 22, a later click
                ' when lbTel5 reads 31 goes to pic0 and the lbTel5 branch never runs.
                lb56.Text = "56"
                ' zon and goedx are only ever set visible, and none of these handlers hides them
                ' or fout1 and foutx, so a right answer after a wrong one leaves both sets of
                ' signs on screen.
                zon.Visible = True
                ' Dutch reads the units before the tens, so 56 is spelled across the three labels
                ' as "zes", "en", "vijftig".
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "31" Then
                ' This branch leaves lbTel5 at 31, so after it a second click on 56 takes the pic0
                ' path, and a click on 57, which needs 32, shows the error signs.
                lb56.Text = "56"
                zon.Visible = True
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                ' Only the lbTel5 branches write the tens digit to Som1 and the units digit to
                ' Som2; the lbTel2 branches leave both untouched, so after an lbTel2 answer they
                ' still show the digits from whatever set them last.
                Som1.Text = "5"
                Som2.Text = "6"
                goedx.Visible = True
            Else
                ' Only the error signs are shown; no counter or cell text changes, so the same
                ' step stays open for another try.
                fout1.Visible = True
                ' For an empty 56 this branch runs whenever lbTel2 is not "22" and lbTel5 is not
                ' "31", for example with lbTel2 at "23" and lbTel5 at "32", when 87 and 57 are the
                ' cells being asked for.
                foutx.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' lb57 depends on lbTel5 alone, whatever lbTel2 holds: at "32" an empty cell is filled, and at
    ''' any other value the error signs are shown.
    ''' </summary>
    Private Sub lb57_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb57.Click
        If lb57.Text <> "" Then
            pic0.Visible = True
        Else
            ' lb57 answers only the lbTel5 series; lbTel2 never selects it.
            If lbTel5.Text = "32" Then
                lb57.Text = "57"
                zon.Visible = True
                Getal1.Text = "zeven"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                Som1.Text = "5"
                Som2.Text = "7"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb58_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb58.Click
        If lb58.Text <> "" Then
            pic0.Visible = True
        Else
            ' At "33" the answer is 58; across 56 to 59 only Getal1 and Som2 change from cell to
            ' cell, while "en", "vijftig" and the tens digit 5 stay the same.
            If lbTel5.Text = "33" Then
                lb58.Text = "58"
                zon.Visible = True
                Getal1.Text = "acht"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                Som1.Text = "5"
                Som2.Text = "8"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' 59 belongs to both series, lbTel2 at 9 and lbTel5 at 34, and the lbTel2 test comes first as
    ''' in lb56.
    ''' </summary>
    Private Sub lb59_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb59.Click
        If lb59.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "9" Then
                ' From 9 to 10; lb89 tests for "10", so 59 and 89 are asked one after the other.
                lbTel2.Text = "10"
                lb59.Text = "59"
                zon.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "34" Then
                lb59.Text = "59"
                zon.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                Som1.Text = "5"
                Som2.Text = "9"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb60_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb60.Click
        If lb60.Text <> "" Then
            pic0.Visible = True
        Else
            ' At "35", the fifth step of the lbTel5 run that began at 56; no lbTel2 step asks for
            ' 60.
            If lbTel5.Text = "35" Then
                lb60.Text = "60"
                zon.Visible = True
                ' Sixty is one word with no units part, so the first two labels are cleared;
                ' otherwise the words from the previous right answer, such as "zes" and "en",
                ' would stay in front of "zestig".
                Getal1.Text = ""
                Getal2.Text = ""
                ' Among cells 56 to 100 only 60 uses a one-word spelling; 70, 80, 90 and 100 have
                ' handlers that show nothing but the error signs.
                Getal3.Text = "zestig"
                Som1.Text = "6"
                ' For 60 the digits are 6 and 0, so Som2 shows a zero rather than staying empty.
                Som2.Text = "0"
                goedx.Visible = True
            Else
                ' A wrong click on an empty 60 leaves the Getal and Som labels showing the
                ' previous answer, since only the right branch rewrites them.
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb61_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb61.Click
        If lb61.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "16" Then
                lbTel2.Text = "17"
                lb61.Text = "61"
                zon.Visible = True
                ' The units word for one is written with accented letters, één, and the same
                ' string is used in both branches of this handler.
                Getal1.Text = "één"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "36" Then
                lb61.Text = "61"
                zon.Visible = True
                Getal1.Text = "één"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                Som1.Text = "6"
                Som2.Text = "1"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb62_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb62.Click
        If lb62.Text <> "" Then
            pic0.Visible = True
        Else
            ' The lbTel5 steps do not follow the grid order: 11 asks for 62, 12 for 72, 13 for 82
            ' and 14 for 92, while 31 to 40 walk 56, 57, 58 and on to 84 and 94.
            If lbTel5.Text = "11" Then
                ' There is no lbTel2 test in this handler, so while only lbTel2 is moving, a click
                ' on an empty 62 always shows the error signs.
                lb62.Text = "62"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                Som1.Text = "6"
                Som2.Text = "2"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb63_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb63.Click
        If lb63.Text <> "" Then
            pic0.Visible = True
        Else
            ' lb94 moves lbTel2 from 26 to 27, so in that series 63 comes straight after 94, and
            ' this step moves the counter on to 28.
            If lbTel2.Text = "27" Then
                lbTel2.Text = "28"
                lb63.Text = "63"
                zon.Visible = True
                Getal1.Text = "drie"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "18" Then
                lb63.Text = "63"
                zon.Visible = True
                Getal1.Text = "drie"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                Som1.Text = "6"
                Som2.Text = "3"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb64_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb64.Click
        If lb64.Text <> "" Then
            pic0.Visible = True
        Else
            ' lbTel2 steps 14, 15 and 16 ask for 64, 69 and 61 in that order: this handler moves
            ' 14 to 15, lb69 moves 15 to 16 and lb61 moves 16 to 17.
            If lbTel2.Text = "14" Then
                lbTel2.Text = "15"
                lb64.Text = "64"
                zon.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "37" Then
                lb64.Text = "64"
                zon.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                Som1.Text = "6"
                Som2.Text = "4"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb65_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb65.Click
        ' No counter is tested and the cell text is never set, so every click here, first or
        ' repeated, shows the error sign. The handlers for 68, 70, 71, 77, 78, 80, 81, 85, 88, 90,
        ' 99 and 100 behave the same way.
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb66_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb66.Click
        If lb66.Text <> "" Then
            pic0.Visible = True
        Else
            ' The lbTel2 series also jumps around the grid: 3 asks for 82, 5 for 96, 6 for 66 and
            ' 7 for 79.
            If lbTel2.Text = "6" Then
                lbTel2.Text = "7"
                lb66.Text = "66"
                zon.Visible = True
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb67_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb67.Click
        If lb67.Text <> "" Then
            pic0.Visible = True
        Else
            ' 39 is set by lb83 from 38, and this step sets 40 for lb76, so in the lbTel2 series
            ' 83, 67 and 76 are asked one after another.
            If lbTel2.Text = "39" Then
                lbTel2.Text = "40"
                lb67.Text = "67"
                zon.Visible = True
                Getal1.Text = "zeven"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb68_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb68.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb69_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb69.Click
        If lb69.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "15" Then
                ' After this lbTel2 reads "16", the value lb61 tests for.
                lbTel2.Text = "16"
                lb69.Text = "69"
                zon.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "zestig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb70_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb70.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb71_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb71.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb72_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb72.Click
        If lb72.Text <> "" Then
            pic0.Visible = True
        Else
            ' 35 to 36; none of the cells 56 to 100 tests lbTel2 for "36", so the step after 72 is
            ' not one of these cells.
            If lbTel2.Text = "35" Then
                lbTel2.Text = "36"
                lb72.Text = "72"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "12" Then
                lb72.Text = "72"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                Som1.Text = "7"
                Som2.Text = "2"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb73_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb73.Click
        If lb73.Text <> "" Then
            pic0.Visible = True
        Else
            ' lbTel5 steps 18 to 21 ask for 63, 73, 83 and 93, the column ending in 3, top to
            ' bottom in the same way as steps 11 to 14 take the column ending in 2.
            If lbTel5.Text = "19" Then
                lb73.Text = "73"
                zon.Visible = True
                Getal1.Text = "drie"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                Som1.Text = "7"
                Som2.Text = "3"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb74_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb74.Click
        If lb74.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel5.Text = "38" Then
                lb74.Text = "74"
                zon.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                Som1.Text = "7"
                Som2.Text = "4"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb75_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb75.Click
        If lb75.Text <> "" Then
            pic0.Visible = True
        Else
            ' 25 to 26 hands the step to lb94, which in turn hands 27 to lb63, so 75, 94 and 63
            ' form one run.
            If lbTel2.Text = "25" Then
                lbTel2.Text = "26"
                lb75.Text = "75"
                zon.Visible = True
                Getal1.Text = "vijf"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb76_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb76.Click
        If lb76.Text <> "" Then
            pic0.Visible = True
        Else
            ' No cell from 56 to 100 tests lbTel2 for "41", so this is the last lbTel2 step these
            ' handlers can take.
            If lbTel2.Text = "40" Then
                lbTel2.Text = "41"
                lb76.Text = "76"
                zon.Visible = True
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb77_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb77.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb78_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb78.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb79_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb79.Click
        If lb79.Text <> "" Then
            pic0.Visible = True
        Else
            ' After 96 at 5 and 66 at 6 this is the third step of that run; none of these cells
            ' tests for "8".
            If lbTel2.Text = "7" Then
                lbTel2.Text = "8"
                lb79.Text = "79"
                zon.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "zeventig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb80_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb80.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb81_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb81.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb82_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb82.Click
        If lb82.Text <> "" Then
            pic0.Visible = True
        Else
            ' "3" is the lowest lbTel2 value any of these cells tests for.
            If lbTel2.Text = "3" Then
                lbTel2.Text = "4"
                lb82.Text = "82"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "13" Then
                lb82.Text = "82"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                Som1.Text = "8"
                Som2.Text = "2"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' 83 is in both series, lbTel2 at 38 and lbTel5 at 20; once the lbTel2 step has filled it, a
    ''' later lbTel5 step at 20 finds the cell done and shows pic0.
    ''' </summary>
    Private Sub lb83_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb83.Click
        If lb83.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "38" Then
                lbTel2.Text = "39"
                lb83.Text = "83"
                zon.Visible = True
                Getal1.Text = "drie"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "20" Then
                lb83.Text = "83"
                zon.Visible = True
                Getal1.Text = "drie"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                Som1.Text = "8"
                Som2.Text = "3"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb84_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb84.Click
        If lb84.Text <> "" Then
            pic0.Visible = True
        Else
            ' At "39", the third cell of the column ending in 4 in the lbTel5 run.
            If lbTel5.Text = "39" Then
                lb84.Text = "84"
                zon.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                Som1.Text = "8"
                Som2.Text = "4"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb85_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb85.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb86_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb86.Click
        If lb86.Text <> "" Then
            pic0.Visible = True
        Else
            ' 29 to 30; no cell here tests for "30", so the series continues outside cells 56 to
            ' 100.
            If lbTel2.Text = "29" Then
                lbTel2.Text = "30"
                lb86.Text = "86"
                zon.Visible = True
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb87_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb87.Click
        If lb87.Text <> "" Then
            pic0.Visible = True
        Else
            ' Among cells 56 to 100 only lb56 sets lbTel2 to "23", so here 87 follows 56, and the
            ' counter then reads "24".
            If lbTel2.Text = "23" Then
                lbTel2.Text = "24"
                lb87.Text = "87"
                zon.Visible = True
                Getal1.Text = "zeven"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb88_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb88.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb89_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb89.Click
        If lb89.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "10" Then
                ' 11 is not tested by any of these cells, so 59 and 89 end a run within this
                ' range.
                lbTel2.Text = "11"
                lb89.Text = "89"
                zon.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb90_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb90.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb91_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb91.Click
        If lb91.Text <> "" Then
            pic0.Visible = True
        Else
            ' lbTel2 and lbTel5 are separate labels, so both can read "31" at once; they then ask
            ' for 91 and 56 respectively, and each cell responds only to its own counter values.
            If lbTel2.Text = "31" Then
                lbTel2.Text = "32"
                lb91.Text = "91"
                zon.Visible = True
                Getal1.Text = "één"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb92_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb92.Click
        If lb92.Text <> "" Then
            pic0.Visible = True
        Else
            ' 18 to 19 passes to lb95, which sets 20 for lb98; with 64, 69, 61 and 97 before it,
            ' the steps 14 to 20 run without a gap through these cells.
            If lbTel2.Text = "18" Then
                lbTel2.Text = "19"
                lb92.Text = "92"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "14" Then
                lb92.Text = "92"
                zon.Visible = True
                Getal1.Text = "twee"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                Som1.Text = "9"
                Som2.Text = "2"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb93_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb93.Click
        If lb93.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel5.Text = "21" Then
                lb93.Text = "93"
                zon.Visible = True
                Getal1.Text = "drie"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                Som1.Text = "9"
                Som2.Text = "3"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb94_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb94.Click
        If lb94.Text <> "" Then
            pic0.Visible = True
        Else
            ' Both series can ask for 94: lbTel2 at 26 and lbTel5 at 40. lbTel2 is checked first.
            If lbTel2.Text = "26" Then
                lbTel2.Text = "27"
                lb94.Text = "94"
                zon.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            ElseIf lbTel5.Text = "40" Then
                ' This is the only handler in this form that advances lbTel5, from 40 to 41. The
                ' other lbTel5 branches leave it as it is.
                lbTel5.Text = "41"
                ' If 94 was already filled through lbTel2 at 26, a click with lbTel5 at 40 meets
                ' the filled cell first, so this branch does not run and lbTel5 stays at 40.
                lb94.Text = "94"
                zon.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                Som1.Text = "9"
                Som2.Text = "4"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb95_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb95.Click
        If lb95.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "19" Then
                lbTel2.Text = "20"
                lb95.Text = "95"
                zon.Visible = True
                Getal1.Text = "vijf"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb96_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb96.Click
        If lb96.Text <> "" Then
            pic0.Visible = True
        Else
            If lbTel2.Text = "5" Then
                lbTel2.Text = "6"
                lb96.Text = "96"
                zon.Visible = True
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb97_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb97.Click
        If lb97.Text <> "" Then
            pic0.Visible = True
        Else
            ' The "17" comes from lb61, so in that series 61 is followed by 97 and then 92.
            If lbTel2.Text = "17" Then
                lbTel2.Text = "18"
                lb97.Text = "97"
                zon.Visible = True
                Getal1.Text = "zeven"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb98_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb98.Click
        If lb98.Text <> "" Then
            pic0.Visible = True
        Else
            ' 20 to 21 ends the run that lb64 began at 14; no cell here tests for "21".
            If lbTel2.Text = "20" Then
                lbTel2.Text = "21"
                lb98.Text = "98"
                zon.Visible = True
                Getal1.Text = "acht"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub
    Private Sub lb99_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb99.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub lb100_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb100.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' btSluiten is shown together with auteurspanel, and btSluiten_Click hides both, so the
        ' two stay paired.
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    ''' <summary>
    ''' Hiding the button with the panel leaves no way to click it again until mnAuteur shows both
    ''' once more.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' A name is accepted only if tbNaam is not empty, differs from every listed word, and
        ' tbFam is not empty. The comparisons are exact and case-sensitive, which is why most
        ' words appear in both a lower-case and a capitalised form; a new word needs an entry for
        ' each spelling it should block. And, unlike AndAlso, evaluates every comparison even
        ' after one fails, which for plain string tests only costs time.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And tbFam.Text <> "" Then
            ' The name entry stays on screen until an accepted pair is typed, since naampanel and
            ' btSluit are hidden only in this branch.
            btSluit.Visible = False
            naampanel.Visible = False
            ' lbTel1 is set to "1+" only when the name is accepted.
            lbTel1.Text = "1+"
            ' The greeting is the typed name followed by a space and "!".
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' A rejected name leaves naampanel open and shows Raad, with btOK to dismiss it.
            btOK.Visible = True
            ' With tbNaam "GEK" the test passes, because only the two listed spellings are
            ' blocked; with "gek" it fails however tbFam is filled. Nothing here clears the text
            ' boxes, so the typed values remain for correction.
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' Raad and btOK are hidden together, matching how btSluit_Click shows them together.
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a name was typed; with an empty name the focus is left
        ' unchanged.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' mnWebstek and webstek do the same thing. The address comes from the text of tbCyrono,
        ' so pointing to another site means changing that text box, not this code.
        Cyrono.Navigate(tbCyrono.Text)
        ' The close button is shown in the same step as webpanel, and btCyronoStop_Click hides
        ' both, so the pair stays together as with btSluiten.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' This only hides the panel. Cyrono keeps the page it loaded, and the next open calls
        ' Navigate again.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap, so exactly one of them is visible at a time, and the pictures aan
        ' and uit swap with them. uit is shown while btUit is the visible button, and aan while
        ' btAan is.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        ' The exact reverse of btAan_Click, bringing back btAan and aan and hiding btUit and uit.
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' ProcessRapport is a Process component. Start launches whatever its StartInfo names, and
        ' an exception from a failed start is not caught in this handler.
        ProcessRapport.Start()
    End Sub
End Class
