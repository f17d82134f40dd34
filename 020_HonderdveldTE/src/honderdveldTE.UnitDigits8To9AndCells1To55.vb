' Judges clicks on the grid cells lb1 to lb55 and on the Klik8 and Klik9 buttons against the
' exercise state, which is held as text in the labels lbTel1 to lbTel5 and compared by exact
' string match. A correct click writes a number into a cell and spells it in Dutch across Getal1,
' Getal2 and Getal3, with the units word first, then "en", then the tens word. It also shows goedx
' together with goed2 (Klik buttons) or zon (cells), and on some paths sets the digit labels Som1
' and Som2. A wrong click shows fout1 and foutx, and a click on a cell that already holds text
' shows pic0 and is not judged again. Only the lbTel2 paths and one Klik9 path move a counter, and
' no line in these handlers hides a picture, so every flag shown stays visible after the handler
' returns.
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form
    '--------------------------------------------------------------------------------------------------------------------------------------
    '-------------------------------------- OPDRACHTEN -----------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------------------------------------------------------
    '1e tel
    Private Sub Klik8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        'speel code in eerste telcirkel om product weer te geven in 2e tel cirkel
        If lbTel1.Text = "9" Then
            ' Klik8 tests lbTel1 first, then lbTel3, then lbTel4, and the first match wins, so
            ' with lbTel1 at "9" the other two counters are never read. No Klik8 branch changes a
            ' counter, so clicking again in the same state repeats the same result. This branch
            ' writes 18 and leaves the middle word empty, so the labels read "acht", "", "tien"
            ' with no "en".
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = ""
            Getal3.Text = "tien"
            ' In every Klik8 branch the product cell gets a number whose units digit is 8,
            ' matching the "acht" put in Getal1 and the "8" put in Som2.
            lb118.Text = "18"     'product
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            '------------------
            Som2.Text = "8"   'zet getalverwijzing: 8
            ' With lbTel1 at "26", 98 is spelled units first as "acht", "en", "negentig", the
            ' order every two-word number in these handlers follows.
            goed2.Visible = True
            Getal1.Text = "acht"   ' zet acht in teller 2 getal
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb198.Text = "98"       'product 98
            goedx.Visible = True
            '------------------
        ElseIf lbTel1.Text = "37" Then
            ' lbTel1 "37" writes 48 into lb148. The lbTel3 "27" branch below writes the same cell
            ' with the same words, so two different states reach one product.
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb148.Text = "48"     'product
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            ' The lbTel3 tests run only when lbTel1 matched none of "9", "26" or "37". For
            ' example, lbTel1 "0" with lbTel3 "23" lands here and puts 78 into lb178.
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb178.Text = "78"     'product
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            ' lbTel3 "24" gives 58 in lb158, spelled "acht en vijftig".
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb158.Text = "58"     'product
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            ' lbTel3 "27" repeats the lbTel1 "37" result: lb148 becomes "48".
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb148.Text = "48"     'product
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' The lbTel4 tests are reached only when neither lbTel1 nor lbTel3 matched. lbTel4 "7"
            ' puts 28 into lb128.
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb128.Text = "28"     'product
            goedx.Visible = True

            '-----------------------------------------------------------------
        ElseIf lbTel4.Text = "27" Then
            ' lbTel4 "27" puts 38 into lb138, spelled "acht en dertig".
            Som2.Text = "8"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb138.Text = "38"     'product
            goedx.Visible = True

            '-----------------------------------------------------------------
        Else
            '----------------------------------
            fout1.Visible = True
            ' Any state not listed above, empty counter texts included, counts as a wrong click.
            ' Only fout1 and foutx are shown, and Som2, the number words and every product cell
            ' keep their earlier values.
            foutx.Visible = True
        End If

    End Sub
    '_______________________________________________________________________________________________________________________________________

    Private Sub Klik9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        'speel code in eerste telcirkel om product weer te geven in 2e tel cirkel
        If lbTel1.Text = "6" Then
            ' Klik9 uses the same order of tests as Klik8 (lbTel1, then lbTel3, then lbTel4, first
            ' match wins) with the digit 9. Every product it writes ends in 9; for example, lbTel1
            ' "6" puts "49" into lb149 with the words "negen en veertig".
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb149.Text = "49"     'product
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            ' lbTel1 "7" and lbTel1 "40" both write 99 into lb199 with the same words.
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb199.Text = "99"     'product
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            ' lbTel1 "38" writes 69 into lb169, the same cell and words as the lbTel3 "22" branch.
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb169.Text = "69"     'product
            goedx.Visible = True
        ElseIf lbTel1.Text = "40" Then
            ' This is the only branch in Klik8 or Klik9 that moves a counter: lbTel1 goes from
            ' "40" to "41". No lbTel1 test matches "41", so a second Klik9 click in this state is
            ' decided by lbTel3 and lbTel4, and it falls to the wrong-click branch unless one of
            ' those matches.
            lbTel1.Text = "41"
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb199.Text = "99"     'product
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            ' lbTel3 "17" puts 79 into lb179, spelled "negen en zeventig".
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb179.Text = "79"     'product
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            ' lbTel3 "22" writes 69 into lb169, the same cell lbTel1 "38" fills.
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb169.Text = "69"    'product
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            ' lbTel3 "38" writes 29 into lb129. The lbTel4 "8" branch writes the same cell and
            ' words.
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb129.Text = "29"     'product
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            ' lbTel4 is tested only after every lbTel1 and lbTel3 value failed. With lbTel4 at
            ' "8", the result is 29 in lb129.
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb129.Text = "29"    'product
            goedx.Visible = True

            '------------------------------------------------------
        ElseIf lbTel4.Text = "28" Then
            ' lbTel4 "28" puts 39 into lb139, spelled "negen en dertig".
            Som2.Text = "9"   'zet getalverwijzing op som 2
            goed2.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb139.Text = "39"     'product
            goedx.Visible = True
        Else
            ' This fallback works like the one in Klik8. No Som2, number word or product cell is
            ' touched.
            fout1.Visible = True
            foutx.Visible = True

            '-----------------------------------------------------------------
        End If

    End Sub

    ''' <summary>
    ''' lb1 is never a correct answer here. Every click shows the wrong-click pictures, whatever the
    ''' counters or the cell text hold, and unlike the judged cells there is no pic0 check for a
    ''' filled cell.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' The handlers for lb2 through lb18 all do the same as lb1. Clicking any of them never fills a
    ''' cell, never moves a counter and always counts as wrong.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19.Click
        ' The filled-cell test comes first and ends the handler. A cell that already holds its
        ' number only shows pic0, so it cannot advance lbTel2 a second time and cannot be marked
        ' wrong. Any non-empty text counts as filled.
        If lb19.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "32" Then
            ' lbTel2 steps along a fixed route of cells. At "32" the expected cell is lb19, and
            ' advancing to "33" makes lb45 (which tests "33") the next correct cell, followed by
            ' lb54 at "34".
            lbTel2.Text = "33"
            ' Writing the number here is what makes the pic0 test above catch a repeat click. The
            ' middle word is cleared so that 19 reads "negen", "", "tien".
            lb19.Text = "19"
            zon.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = ""
            Getal3.Text = "tien"
            goedx.Visible = True
            '------------------------------------------------------------
        Else
            ' Wrong click: the cell stays empty, so it can still be answered correctly later when
            ' lbTel2 reaches "32".
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' lb20 and lb21 below are always-wrong cells, like lb1, with no filled-cell check.
    ''' </summary>
    Private Sub lb20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb21.Click
        fout1.Visible = True
        foutx.Visible = True
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb22.Click
        ' lb22 opens only at lbTel2 "13". lb24 takes the step from "12" to "13", so on this route
        ' lb24 comes right before lb22.
        If lb22.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "13" Then
            ' Advancing to "14" means a repeat click would fail even without the filled-cell test,
            ' because lbTel2 no longer matches.
            lbTel2.Text = "14"
            lb22.Text = "22"
            zon.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
        '-----------------------------------------------------------------
    End Sub
    Private Sub lb23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb23.Click
        ' lb23 accepts lbTel2 "21" and moves it to "22".
        If lb23.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            lb23.Text = "23"
            zon.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb24.Click
        ' lb24 has two ways in, and the lbTel2 test comes first. If lbTel2 is "12" and lbTel5 is
        ' "22" at the same time, only the lbTel2 path runs: the counter advances and Som1 and Som2
        ' are left alone.
        If lb24.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb24.Text = "24"
            zon.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "22" Then
            ' On the lbTel5 path, lbTel5 is read but not changed. The tens and units digits of the
            ' cell number go to Som1 and Som2, so 24 gives Som1 "2" and Som2 "4".
            lb24.Text = "24"
            zon.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            Som1.Text = "2"
            Som2.Text = "4"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb25.Click
        ' lb25 accepts only lbTel5 "23". For lbTel5 values 22 to 29, each value opens the cell two
        ' higher: 22 opens lb24, 23 opens lb25, and so on up to 29, which opens lb31.
        If lb25.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "23" Then
            lb25.Text = "25"
            zon.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            Som1.Text = "2"
            Som2.Text = "5"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb26_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb26.Click
        If lb26.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "24" Then
            ' lbTel5 "24" fills lb26 and sets the digits 2 and 6.
            lb26.Text = "26"
            zon.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            Som1.Text = "2"
            Som2.Text = "6"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb27_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb27.Click
        ' lb27 is on both routes, with lbTel2 tested first, as in lb24.
        If lb27.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "36" Then
            ' lbTel2 goes from "36" to "37", which is the value lb38 tests next, so lb27 and lb38
            ' are consecutive stops.
            lbTel2.Text = "37"
            lb27.Text = "27"
            zon.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "25" Then
            ' lbTel5 "25" fills lb27, sets the digits 2 and 7, and leaves lbTel2 as it was.
            lb27.Text = "27"
            zon.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            Som1.Text = "2"
            Som2.Text = "7"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub
    Private Sub lb28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb28.Click
        If lb28.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "11" Then
            ' lbTel2 goes from "11" to "12", handing the next step to lb24.
            lbTel2.Text = "12"
            lb28.Text = "28"
            zon.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "26" Then
            ' lbTel5 "26" fills lb28 and sets the digits 2 and 8.
            lb28.Text = "28"
            zon.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            Som1.Text = "2"
            Som2.Text = "8"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb29_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb29.Click
        If lb29.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "8" Then
            ' lbTel2 goes from "8" to "9" when lb29 is the expected cell.
            lbTel2.Text = "9"
            lb29.Text = "29"
            zon.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "27" Then
            ' lbTel5 "27" fills lb29, the last lbTel5 step that gives a "twintig" number.
            lb29.Text = "29"
            zon.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            Som1.Text = "2"
            Som2.Text = "9"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub
    Private Sub lb30_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb30.Click
        If lb30.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "28" Then
            ' For the round number 30, Getal1 and Getal2 are cleared so that only "dertig" shows
            ' and Som2 gets "0". Without the clearing, the words from the previous correct click
            ' would stay beside it.
            lb30.Text = "30"
            zon.Visible = True
            Getal1.Text = ""
            Getal2.Text = ""
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "0"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb31_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb31.Click
        If lb31.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "29" Then
            ' lbTel5 "29" fills lb31, the highest cell in the 22-to-29 run, spelled "één en
            ' dertig" with accents.
            lb31.Text = "31"
            zon.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "1"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub
    Private Sub lb32_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb32.Click
        If lb32.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 goes from "2" to "3". lb52 takes the step before this one, from "1" to "2".
            lbTel2.Text = "3"
            lb32.Text = "32"
            zon.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb33_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb33.Click
        ' lb33 starts a second lbTel5 run: values 1 to 8 open lb33 to lb40 in order.
        If lb33.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "1" Or lbTel5.Text = "15" Then
            ' Either lbTel5 "1" or lbTel5 "15" fills lb33 with the same words and digits. Or
            ' evaluates both comparisons, and either match is enough.
            lb33.Text = "33"
            zon.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "3"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb34_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb34.Click
        If lb34.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 "2" fills lb34, the cell one step after lb33.
            lb34.Text = "34"
            zon.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "4"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb35_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb35.Click
        If lb35.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "3" Then
            ' lbTel5 "3" fills lb35 with the digits 3 and 5.
            lb35.Text = "35"
            zon.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "5"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb36_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb36.Click
        If lb36.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "4" Then
            ' lbTel5 "4" fills lb36.
            lb36.Text = "36"
            zon.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "6"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb37_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb37.Click
        If lb37.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "5" Then
            ' lbTel5 "5" fills lb37.
            lb37.Text = "37"
            zon.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "7"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb38_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb38.Click
        If lb38.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "37" Then
            ' Advancing lbTel2 from "37" to "38" finishes the pair started at lb27.
            lbTel2.Text = "38"
            lb38.Text = "38"
            zon.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "6" Then
            ' lbTel5 "6" fills lb38 and sets the digits 3 and 8.
            lb38.Text = "38"
            zon.Visible = True
            Getal1.Text = "acht"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "8"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb39_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb39.Click
        If lb39.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "28" Then
            ' lbTel2 goes from "28" to "29" when lb39 is the expected cell.
            lbTel2.Text = "29"
            lb39.Text = "39"
            zon.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "7" Then
            ' lbTel5 "7" fills lb39.
            lb39.Text = "39"
            zon.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            Som1.Text = "3"
            Som2.Text = "9"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb40_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb40.Click
        If lb40.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "8" Then
            ' This round number works like lb30: the first two word labels are cleared and Som2
            ' gets "0". This is the last cell of the lbTel5 run from 1 to 8.
            lb40.Text = "40"
            zon.Visible = True
            Getal1.Text = ""
            Getal2.Text = ""
            Getal3.Text = "veertig"
            Som1.Text = "4"
            Som2.Text = "0"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb41_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb41.Click
        ' lb41 is always wrong. lbTel5 "9" therefore opens lb42 rather than lb41.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb42_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb42.Click
        If lb42.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "24" Then
            ' lbTel2 goes from "24" to "25", and the cell gets "twee en veertig".
            lbTel2.Text = "25"
            lb42.Text = "42"
            zon.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "9" Then
            ' lbTel5 "9" fills lb42 and sets the digits 4 and 2.
            lb42.Text = "42"
            zon.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            Som1.Text = "4"
            Som2.Text = "2"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb43_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb43.Click
        If lb43.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "16" Then
            ' lbTel5 "16" fills lb43. It continues from the "15" accepted by lb33, and lb53 takes
            ' "17".
            lb43.Text = "43"
            zon.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            Som1.Text = "4"
            Som2.Text = "3"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb44_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb44.Click
        If lb44.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "30" Then
            ' lbTel2 goes from "30" to "31" when lb44 is the expected cell.
            lbTel2.Text = "31"
            lb44.Text = "44"
            zon.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb45_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb45.Click
        If lb45.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "33" Then
            ' lbTel2 goes from "33" to "34". This is the step right after lb19, and lb54 takes the
            ' next one.
            lbTel2.Text = "34"
            lb45.Text = "45"
            zon.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb46_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb46.Click
        If lb46.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "4" Then
            ' lbTel2 goes from "4" to "5", and the cell gets "zes en veertig".
            lbTel2.Text = "5"
            lb46.Text = "46"
            zon.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            goedx.Visible = True
            '------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub

    Private Sub lb47_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb47.Click
        ' lb47 through lb51 below are always-wrong cells with no filled-cell check.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb48_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb48.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb49_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb49.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb50_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb50.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb51_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb51.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb52_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb52.Click
        If lb52.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "1" Then
            ' "1" is the lowest lbTel2 value tested here, so lb52 is the first stop on the route.
            ' It advances lbTel2 to "2", which lb32 accepts.
            lbTel2.Text = "2"
            lb52.Text = "52"
            zon.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            goedx.Visible = True
            '------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "10" Then
            ' lbTel5 "10" fills lb52 with the digits 5 and 2, leaving lbTel2 unchanged.
            lb52.Text = "52"
            zon.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            Som1.Text = "5"
            Som2.Text = "2"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub
    Private Sub lb53_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb53.Click
        If lb53.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "17" Then
            ' lbTel5 "17" fills lb53, following lb43 at "16".
            lb53.Text = "53"
            zon.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            Som1.Text = "5"
            Som2.Text = "3"
            goedx.Visible = True
            '------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub
    Private Sub lb54_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb54.Click
        If lb54.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel2.Text = "34" Then
            ' lbTel2 goes from "34" to "35", ending the chain lb19, lb45, lb54.
            lbTel2.Text = "35"
            lb54.Text = "54"
            zon.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
        '-----------------------------------------------------------------
    End Sub

    Private Sub lb55_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb55.Click
        If lb55.Text <> "" Then
            pic0.Visible = True
            '-------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "30" Then
            ' "30" is the highest lbTel5 value any of these handlers tests, and it fills lb55 with
            ' the digits 5 and 5.
            lb55.Text = "55"
            zon.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            Som1.Text = "5"
            Som2.Text = "5"
            goedx.Visible = True
            '-------------------------------------------------------------------------------
        Else
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------------------
        End If
    End Sub


End Class
