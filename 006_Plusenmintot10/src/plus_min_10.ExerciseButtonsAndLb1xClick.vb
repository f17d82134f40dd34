' Runs two plus-and-minus exercises with numbers up to ten, using the text of the labels lbTel1 to
' lbTel6 as step counters that the handlers share. lbTel1 to lbTel4 drive the first exercise and
' lbTel5 and lbTel6 drive the second. The two exercise buttons read those counters to hide the
' last round's marks, blank the answer slots and set a new prompt with the player's name from
' tbNaam. They then load a new set of numbers, chosen by the counter's exact text. Clicking lb1x
' checks whether the current step of one of the first four counters expects an equals sign; if so
' it writes the sign into the matching slot, advances that counter by one and shows a well-done
' mark, and otherwise it shows an error mark.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the next round of the first exercise: it resets the display when the button is
    ''' still visible, then fills lb1x to lb5x with the pieces of a new sum or difference, picked by
    ''' the counter values.
    ''' </summary>
    Private Sub btOef1a_Click(sender As System.Object, e As System.EventArgs) Handles btOef1a.Click
        ' And binds tighter than Or, so this reads as (visible and lbTel1 > 0) or (visible and
        ' lbTel4 > 0). VB's And and Or do not short-circuit, so both label texts are converted to
        ' numbers for the comparison and must hold numeric text.
        If btOef1a.Visible And lbTel1.Text > 0 Or btOef1a.Visible And lbTel4.Text > 0 Then ' deze lus wordt doorlopen als lbtel1 of lbtel4 = 1
            goed3a.Visible = False
            klikX.Visible = False
            btOef1a.Visible = False
            raad4.Visible = False
            ' Blanks the two answer rows, lb1a to lb5a and lb11a to lb15a, which are the slots
            ' that lb1x_Click fills with an equals sign.
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb11a.Text = ""
            lb12a.Text = ""
            lb13a.Text = ""
            lb14a.Text = ""
            lb15a.Text = ""

            raad0.Text = "Klik op het gele vakje met het kleinste getal, " & tbNaam.Text & " !"
        End If
        ' The first block sets btOef1a.Visible to False, so this block only takes effect when the
        ' first one did not. That makes the smallest-number prompt win if lbTel1 or lbTel4 and
        ' lbTel2 or lbTel3 are all positive.
        If btOef1a.Visible And lbTel2.Text > 0 Or btOef1a.Visible And lbTel3.Text > 0 Then ' deze lus wordt doorlopen als lbtel2 of lbtel3 = 1
            btOef1a.Visible = False
            klikX.Visible = False
            goed3a.Visible = False
            raad4.Visible = False
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb11a.Text = ""
            lb12a.Text = ""
            lb13a.Text = ""
            lb14a.Text = ""
            lb15a.Text = ""
            raad0.Text = "Klik op het gele vakje met het grootste getal, " & tbNaam.Text & " !"
        End If


        ' These are exact string comparisons, so a value such as "11.0" matches no branch and
        ' leaves lb1x to lb5x unchanged. Example: lbTel2 = "21" sets lb1x to lb5x to "=", "+",
        ' "2", "6", "4", which are the pieces of 6 = 4 + 2.
        If lbTel1.Text = "11" Or lbTel2.Text = "11" Then ' kijk of iemand op het grootste getal heeft geklikt
            lb1x.Text = "="
            lb2x.Text = "+"
            lb3x.Text = "8"
            lb4x.Text = "5"
            lb5x.Text = "3"

        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "21" Then ' is het antwoord : 6 = 4 + 2 ??
            lb1x.Text = "="
            lb2x.Text = "+"
            lb3x.Text = "2"
            lb4x.Text = "6"
            lb5x.Text = "4"
        ElseIf lbTel1.Text = "31" Or lbTel2.Text = "31" Then ' is het antwoord : 10 = 6 + 4 ??
            lb1x.Text = "="
            lb2x.Text = "+"
            lb3x.Text = "6"
            lb4x.Text = "10"
            lb5x.Text = "4"
        End If

        ' Runs after the plus block and writes the same five labels. If lbTel1 or lbTel2 and
        ' lbTel3 or lbTel4 both hold a matching value, the minus signs and numbers replace the
        ' plus set.
        If lbTel3.Text = "11" Or lbTel4.Text = "11" Then ' kijk of iemand op het grootste getal heeft geklikt

            ' The numbers are the same triples as in the plus case (8, 5, 3; 2, 6, 4; 6, 10, 4),
            ' and only lb2x changes, to "-".
            lb1x.Text = "="
            lb2x.Text = "-"
            lb3x.Text = "8"
            lb4x.Text = "5"
            lb5x.Text = "3"

        ElseIf lbTel3.Text = "21" Or lbTel4.Text = "21" Then ' is het antwoord : 6 - 4 = 2  ??
            lb1x.Text = "="
            lb2x.Text = "-"
            lb3x.Text = "2"
            lb4x.Text = "6"
            lb5x.Text = "4"
        ElseIf lbTel3.Text = "31" Or lbTel4.Text = "31" Then ' is het antwoord : 10 - 6 = 4  ??
            lb1x.Text = "="
            lb2x.Text = "-"
            lb3x.Text = "6"
            lb4x.Text = "10"
            lb5x.Text = "4"
        End If
    End Sub

    ''' <summary>
    ''' Prepares the next round of the second exercise: it resets the display from lbTel5 or lbTel6,
    ''' then loads a split for lbTel5 or a grid of number triples for lbTel6.
    ''' </summary>
    Private Sub btOef1b_Click(sender As System.Object, e As System.EventArgs) Handles btOef1b.Click
        If btOef1b.Visible And lbTel5.Text > 0 Then
            ' The help text is set here and hulp1b is hidden two lines later, so the text only
            ' shows if hulp1b is made visible again.
            hulp1b.Text = "Voorbeeld : 5 = 3 en 2 5 = 2 en 3"
            btOef1b.Visible = False
            hulp1b.Visible = False
            klikY.Visible = False
            goed3b.Visible = False
            raad4.Visible = False
            ' Clears positions 1, 3 and 5 of each group of five labels from lb1 to lb50, which are
            ' the slots that hold numbers in the grid below. The even positions are left as they
            ' are.
            lb1.Text = ""
            lb3.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb8.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb13.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb18.Text = ""
            lb20.Text = ""
            lb21.Text = ""
            lb23.Text = ""
            lb25.Text = ""
            lb26.Text = ""
            lb28.Text = ""
            lb30.Text = ""
            lb31.Text = ""
            lb33.Text = ""
            lb35.Text = ""
            lb36.Text = ""
            lb38.Text = ""
            lb40.Text = ""
            lb41.Text = ""
            lb43.Text = ""
            lb45.Text = ""
            lb46.Text = ""
            lb48.Text = ""
            lb50.Text = ""
        End If
        ' Only takes effect when the previous block did not run, because that block hides btOef1b.
        ' This branch also clears none of the lb labels and leaves hulp1b visible with its minus
        ' example.
        If btOef1b.Visible And lbTel6.Text > 0 Then
            raad0.Text = "Klik op het passende gele vakje, " & tbNaam.Text & " !"
            hulp1b.Text = "Voorbeeld :   2 = 5 - 3  3 = 5 - 2"
            btOef1b.Visible = False
            klikY.Visible = False
            goed3b.Visible = False

            raad4.Visible = False
        End If
        ' Exact string match on lbTel5: "51" shows the split 8 into 5 and 3 with spl53, and "101"
        ' shows 9 into 7 and 2 with spl72. Any other value changes nothing here.
        If lbTel5.Text = "51" Then
            lb6x.Text = "3"
            lb7x.Text = "5"
            lb8x.Text = "8"
            spl53.Visible = True
        ElseIf lbTel5.Text = "101" Then
            lb6x.Text = "2"
            lb7x.Text = "7"
            lb8x.Text = "9"
            spl72.Visible = True
        End If

        ' Fills eight rows of five labels, lb11 to lb50, with the three numbers of one triple in
        ' positions 1, 3 and 5 and blanks in positions 2 and 4. The largest number is always the
        ' sum of the other two, and each row places them in another order. Example: "41" uses 2, 4
        ' and 6, so lb11 to lb15 become "2", "", "6", "", "4". The rows lb1 to lb10 are not filled
        ' here.
        If lbTel6.Text = "41" Then
            lb11.Text = "2"
            lb12.Text = ""
            lb13.Text = "6"
            lb14.Text = ""
            lb15.Text = "4"
            lb16.Text = "6"
            lb17.Text = ""
            lb18.Text = "4"
            lb19.Text = ""
            lb20.Text = "2"
            lb21.Text = "4"
            lb22.Text = ""
            lb23.Text = "6"
            lb24.Text = ""
            lb25.Text = "2"
            lb26.Text = "6"
            lb27.Text = ""
            lb28.Text = "2"
            lb29.Text = ""
            lb30.Text = "4"
            lb31.Text = "4"
            lb32.Text = ""
            lb33.Text = "2"
            lb34.Text = ""
            lb35.Text = "6"
            lb36.Text = "6"
            lb37.Text = ""
            lb38.Text = "4"
            lb39.Text = ""
            lb40.Text = "2"
            lb41.Text = "2"
            lb42.Text = ""
            lb43.Text = "4"
            lb44.Text = ""
            lb45.Text = "6"
            lb46.Text = "6"
            lb47.Text = ""
            lb48.Text = "2"
            lb49.Text = ""
            lb50.Text = "4"
        ElseIf lbTel6.Text = "81" Then
            lb11.Text = "3"
            lb12.Text = ""
            lb13.Text = "10"
            lb14.Text = ""
            lb15.Text = "7"
            lb16.Text = "10"
            lb17.Text = ""
            lb18.Text = "7"
            lb19.Text = ""
            lb20.Text = "3"
            lb21.Text = "7"
            lb22.Text = ""
            lb23.Text = "10"
            lb24.Text = ""
            lb25.Text = "3"
            lb26.Text = "10"
            lb27.Text = ""
            lb28.Text = "3"
            lb29.Text = ""
            lb30.Text = "7"
            lb31.Text = "7"
            lb32.Text = ""
            lb33.Text = "3"
            lb34.Text = ""
            lb35.Text = "10"
            lb36.Text = "10"
            lb37.Text = ""
            lb38.Text = "7"
            lb39.Text = ""
            lb40.Text = "3"
            lb41.Text = "3"
            lb42.Text = ""
            lb43.Text = "7"
            lb44.Text = ""
            lb45.Text = "10"
            lb46.Text = "10"
            lb47.Text = ""
            lb48.Text = "3"
            lb49.Text = ""
            lb50.Text = "7"
        ElseIf lbTel6.Text = "121" Then
            lb11.Text = "1"
            lb12.Text = ""
            lb13.Text = "3"
            lb14.Text = ""
            lb15.Text = "2"
            lb16.Text = "3"
            lb17.Text = ""
            lb18.Text = "2"
            lb19.Text = ""
            lb20.Text = "1"
            lb21.Text = "2"
            lb22.Text = ""
            lb23.Text = "3"
            lb24.Text = ""
            lb25.Text = "1"
            lb26.Text = "3"
            lb27.Text = ""
            lb28.Text = "1"
            lb29.Text = ""
            lb30.Text = "2"
            lb31.Text = "2"
            lb32.Text = ""
            lb33.Text = "1"
            lb34.Text = ""
            lb35.Text = "3"
            lb36.Text = "3"
            lb37.Text = ""
            lb38.Text = "2"
            lb39.Text = ""
            lb40.Text = "1"
            lb41.Text = "1"
            lb42.Text = ""
            lb43.Text = "2"
            lb44.Text = ""
            lb45.Text = "3"
            lb46.Text = "3"
            lb47.Text = ""
            lb48.Text = "1"
            lb49.Text = ""
            lb50.Text = "2"
        ElseIf lbTel6.Text = "161" Then
            lb11.Text = "2"
            lb12.Text = ""
            lb13.Text = "10"
            lb14.Text = ""
            lb15.Text = "8"
            lb16.Text = "10"
            lb17.Text = ""
            lb18.Text = "8"
            lb19.Text = ""
            lb20.Text = "2"
            lb21.Text = "8"
            lb22.Text = ""
            lb23.Text = "10"
            lb24.Text = ""
            lb25.Text = "2"
            lb26.Text = "10"
            lb27.Text = ""
            lb28.Text = "2"
            lb29.Text = ""
            lb30.Text = "8"
            lb31.Text = "8"
            lb32.Text = ""
            lb33.Text = "2"
            lb34.Text = ""
            lb35.Text = "10"
            lb36.Text = "10"
            lb37.Text = ""
            lb38.Text = "8"
            lb39.Text = ""
            lb40.Text = "2"
            lb41.Text = "2"
            lb42.Text = ""
            lb43.Text = "8"
            lb44.Text = ""
            lb45.Text = "10"
            lb46.Text = "10"
            lb47.Text = ""
            lb48.Text = "2"
            lb49.Text = ""
            lb50.Text = "8"
        End If
    End Sub

    ''' <summary>
    ''' Checks a click on the equals-sign label. The ElseIf chain tests lbTel1, then lbTel2, lbTel3
    ''' and lbTel4, and only the first matching step is handled. A match advances that counter by
    ''' exactly one, so a second click at the same step finds no match unless another counter fits.
    ''' </summary>
    Private Sub lb1x_Click(sender As System.Object, e As System.EventArgs) Handles lb1x.Click
        ' For lbTel1 and lbTel3, steps ending in 4 (4, 14, 24, 34) put "=" in the fourth slot of
        ' the first row (lb4a) and show goed2a. Steps ending in 9 put it in lb14a of the second
        ' row and show goed1a.
        If lbTel1.Text = "4" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel1.Text = "5"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            ' Example: lbTel1 = "9" becomes "10" and lb14a shows "=". A later click with lbTel1 at
            ' "10" then falls through to the other counters.
            lbTel1.Text = "10"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel1.Text = "15"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel1.Text = "25"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel1.Text = "35"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True

            'eerste rij gedaan 
        ElseIf lbTel2.Text = "2" Then ' kijk of iemand op het grootste getal heeft geklikt
            ' Reached only when lbTel1 holds none of its eight step values. For lbTel2 and lbTel4,
            ' steps ending in 2 put "=" in the second slot (lb2a) and steps ending in 7 put it in
            ' lb12a, so the sign lands in another position than for lbTel1 and lbTel3.
            lbTel2.Text = "3"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel2.Text = "13"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel2.Text = "23"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel2.Text = "33"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True

            '  derde rij gedaan

        ElseIf lbTel3.Text = "4" Then ' kijk of iemand op het grootste getal heeft geklikt
            ' lbTel3 uses the same step values and slots as lbTel1. It is only checked when
            ' neither lbTel1 nor lbTel2 matched.
            lbTel3.Text = "5"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel3.Text = "15"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel3.Text = "25"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel3.Text = "35"
            lb4a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            lb14a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
            'vierde rij
        ElseIf lbTel4.Text = "2" Then ' kijk of iemand op het grootste getal heeft geklikt
            ' lbTel4 mirrors lbTel2's steps and slots and is the last counter checked.
            lbTel4.Text = "3"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel4.Text = "13"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel4.Text = "23"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then ' kijk of iemand op het grootste getal heeft geklikt
            lbTel4.Text = "33"
            lb2a.Text = "="
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            lb12a.Text = "="
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
