' Seven click handlers check a clicked unit digit against the text of three counter labels and, on
' a match, reveal one number in a set of grid labels together with its Dutch spelling. Klik1
' through Klik7 each stand for one digit, which is written into Som2 on a match. Each handler
' tests lbTel1, then lbTel3, then lbTel4 against a fixed list of strings, and the first matching
' branch decides which number is shown. A match fills Getal1, Getal2 and Getal3 with the unit
' word, the joining word and the tens word, writes the number into the label whose name ends in
' its two digits, and shows goed2 and goedx; no match shows fout1 and foutx instead. All state
' lives in these shared form labels: the handlers only read the three counters, except one Klik6
' branch that rewrites lbTel4, and none of them hides a label it has shown.
Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the digit 1. The counters are tested in a fixed order, so when two of them hold
    ''' listed values the earlier one wins: with lbTel3 = "15" and lbTel4 = "15", the lbTel3 branch
    ''' shows 51 and the lbTel4 branch that would show 81 is never reached. Matching is plain string
    ''' equality, so "01" or " 1" fits no branch and ends in the error labels.
    ''' </summary>
    Private Sub Klik1_Click_1(sender As Object, e As EventArgs) Handles Klik1.Click
        ' Worked case: lbTel1 = "1" gives Som2 = "1", the words "één", "en", "twintig" (units
        ' before tens, as Dutch writes 21) and "21" in lb121.
        If lbTel1.Text = "1" Then
            ' Som2 receives the clicked digit only on a match; the Else branch leaves it holding
            ' the digit of the last matching click.
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb121.Text = "21"
            goedx.Visible = True
        ElseIf lbTel1.Text = "2" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb191.Text = "91"
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb151.Text = "51"
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb171.Text = "71"
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb151.Text = "51"
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb181.Text = "81"
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb121.Text = "21"
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb131.Text = "31"
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb131.Text = "31"
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb141.Text = "41"
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb151.Text = "51"
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb161.Text = "61"
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb171.Text = "71"
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb181.Text = "81"
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb191.Text = "91"
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            Som2.Text = "1"
            goed2.Visible = True
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb141.Text = "41"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 2 with the same lbTel1, lbTel3, lbTel4 order. Here lbTel4 = "1" gives 22,
    ''' while lbTel1 = "1" belongs to Klik1, so one counter value can fit different digits depending
    ''' on which counter holds it.
    ''' </summary>
    Private Sub Klik2_Click_1(sender As Object, e As EventArgs) Handles Klik2.Click
        If lbTel1.Text = "22" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb172.Text = "72"
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb192.Text = "92"
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb162.Text = "62"
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb132.Text = "32"
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            Som2.Text = "2"
            goed2.Visible = True
            ' Twelve is the one number in this handler spelled as a single word. Getal1 and Getal2
            ' are therefore set to empty strings rather than left holding words from a previous
            ' match, and only Getal3 carries "twaalf".
            Getal1.Text = ""
            Getal2.Text = ""
            Getal3.Text = "twaalf"
            lb112.Text = "12"
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb152.Text = "52"
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb122.Text = "22"
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            Som2.Text = "2"
            goed2.Visible = True
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb142.Text = "42"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 3. Two branches, lbTel1 = "8" and lbTel3 = "35", both reveal 63 in lb163,
    ''' and lbTel3 = "29" and lbTel4 = "2" both reveal 23; writing the same text to a grid label a
    ''' second time leaves it unchanged.
    ''' </summary>
    Private Sub Klik3_Click_1(sender As Object, e As EventArgs) Handles Klik3.Click
        If lbTel1.Text = "8" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb163.Text = "63"
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb193.Text = "93"
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb173.Text = "73"
            goedx.Visible = True
        ElseIf lbTel1.Text = "39" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb153.Text = "53"
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb133.Text = "33"
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb123.Text = "23"
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb143.Text = "43"
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb163.Text = "63"
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb123.Text = "23"
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            Som2.Text = "3"
            goed2.Visible = True
            Getal1.Text = "drie"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb143.Text = "43"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 4. Both lbTel1 = "24" and lbTel3 = "36" lead to 54 in lb154, and both
    ''' lbTel3 = "9" and lbTel4 = "3" lead to 24 in lb124.
    ''' </summary>
    Private Sub Klik4_Click_1(sender As Object, e As EventArgs) Handles Klik4.Click
        If lbTel1.Text = "24" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb154.Text = "54"
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb184.Text = "84"
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb134.Text = "34"
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb124.Text = "24"
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb144.Text = "44"
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb154.Text = "54"
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb124.Text = "24"
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            Som2.Text = "4"
            goed2.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb144.Text = "44"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 5. Its lbTel1 = "4" and lbTel3 = "12" branches both show 35 in lb135, and
    ''' lbTel3 = "4" and lbTel4 = "4" both show 25.
    ''' </summary>
    Private Sub Klik5_Click_1(sender As Object, e As EventArgs) Handles Klik5.Click
        If lbTel1.Text = "4" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb135.Text = "35"
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb185.Text = "85"
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb145.Text = "45"
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb125.Text = "25"
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb175.Text = "75"
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb135.Text = "35"
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb125.Text = "25"
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            Som2.Text = "5"
            goed2.Visible = True
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb145.Text = "45"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 6 and has a long lbTel4 run: "35" to "40" give 46, 56, 66, 76, 86 and 96,
    ''' one tens step per counter value.
    ''' </summary>
    Private Sub Klik6_Click_1(sender As Object, e As EventArgs) Handles Klik6.Click
        If lbTel1.Text = "10" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb176.Text = "76"
            goedx.Visible = True

        ElseIf lbTel1.Text = "28" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb146.Text = "46"
            goedx.Visible = True

        ElseIf lbTel1.Text = "31" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb126.Text = "26"
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb136.Text = "36"
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb166.Text = "66"
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb186.Text = "86"
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb146.Text = "46"
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb126.Text = "26"
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb146.Text = "46"
            goedx.Visible = True

        ElseIf lbTel4.Text = "36" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb156.Text = "56"
            goedx.Visible = True

        ElseIf lbTel4.Text = "37" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb166.Text = "66"
            goedx.Visible = True

        ElseIf lbTel4.Text = "38" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb176.Text = "76"
            goedx.Visible = True

        ElseIf lbTel4.Text = "39" Then
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb186.Text = "86"
            goedx.Visible = True

        ElseIf lbTel4.Text = "40" Then
            ' This is the only write to a counter label in these handlers, moving lbTel4 from "40"
            ' to "41". No lbTel4 branch in any of the seven handlers lists "41", so a repeated
            ' Klik6 click falls through to the error labels unless lbTel1 or lbTel3 matches one of
            ' its branches.
            lbTel4.Text = "41"
            Som2.Text = "6"
            goed2.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb196.Text = "96"
            goedx.Visible = True

        Else
            ' Shows the same error labels as the other handlers; the lbTel4 = "41" left by the
            ' branch above also lands here when lbTel1 and lbTel3 match nothing.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 7 and maps the most counter values. lbTel4 = "17" to "25" walk the answer
    ''' through 17, 27, 37 and on up to 97. The value "26" gives 37 again, as do lbTel4 = "19",
    ''' lbTel1 = "33" and lbTel3 = "25".
    ''' </summary>
    Private Sub Klik7_Click_1(sender As Object, e As EventArgs) Handles Klik7.Click
        If lbTel1.Text = "33" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb137.Text = "37"
            goedx.Visible = True

        ElseIf lbTel1.Text = "35" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            ' Seventeen is written as the unit plus "tien" with no joining word, so Getal2 is
            ' cleared to an empty string while Getal1 keeps "zeven"; the lbTel4 = "17" branch
            ' below does the same.
            Getal2.Text = ""
            Getal3.Text = "tien"
            lb117.Text = "17"
            goedx.Visible = True

        ElseIf lbTel3.Text = "6" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb177.Text = "77"
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb167.Text = "67"
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb137.Text = "37"
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb157.Text = "57"
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb127.Text = "27"
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = ""
            Getal3.Text = "tien"
            lb117.Text = "17"
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            lb127.Text = "27"
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb137.Text = "37"
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb147.Text = "47"
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb157.Text = "57"
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb167.Text = "67"
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb177.Text = "77"
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb187.Text = "87"
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb197.Text = "97"
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            Som2.Text = "7"
            goed2.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb137.Text = "37"
            goedx.Visible = True

        Else
            ' Reached for any lbTel4 text outside "6" and "17" to "26", including an empty
            ' counter, when lbTel1 and lbTel3 match nothing either.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
