' Three click handlers, for the tiles puz2, puz3 and puz4, step a shared position held as text in
' the labels lbTel1, lbTel2 and lbTel3. Each handler tests those labels with Select Case True and
' runs only the first case whose text matches. That case moves the label to its next value and
' writes one letter into one of puz1a to puz11a. It then either hides fout1 and raad3 or shows
' goed1 or goed2 together with goedx. The counter labels are the only state the handlers share, so
' a value written by one handler decides which case the next click on any tile will match. When
' nothing matches, fout1 and foutx are shown, nothing else changes and the handler returns before
' the sound step.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on puz2. The cases are tested top to bottom: every lbTel1 value first, then
    ''' lbTel2, then lbTel3, so a matching lbTel1 value wins even if lbTel2 or lbTel3 also holds a
    ''' value listed lower down. Each test is an exact text comparison on the label, not a numeric
    ''' one, so text such as "05" or "5 " would not match the key "5".
    ''' </summary>
    Private Sub puz2_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles puz2.Click
        'Positie: welke sleutel, wat gebeurt?
        Select Case True
            ' Typical step: when lbTel1 reads "2", a click on puz2 sets it to "3", puts "e" in
            ' puz2a and hides fout1 and raad3. The next click is then judged against "3", so only
            ' a handler with a case for that text will accept it.
            Case lbTel1.Text = "2"
                lbTel1.Text = "3"
                puz2a.Text = "e"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "7"
                lbTel1.Text = "8"
                puz7a.Text = "e"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "18"
                lbTel1.Text = "19"
                puz8a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "21"
                lbTel1.Text = "22"
                puz1a.Text = "f"
                fout1.Visible = False
                raad3.Visible = False
            ' Some cases end differently: they show goed1 and goedx instead of hiding fout1 and
            ' raad3, and they leave those two as they were. Here lbTel1 goes from "35" to "36"
            ' with "t" in puz5a.
            Case lbTel1.Text = "35"
                lbTel1.Text = "36"
                puz5a.Text = "t"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel1.Text = "44"
                lbTel1.Text = "45"
                puz4a.Text = "h"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "55"
                lbTel1.Text = "56"
                puz5a.Text = "b"
                fout1.Visible = False
                raad3.Visible = False
            ' The counter does not always move by one: "69" jumps straight to "71", so a case
            ' keyed on lbTel1 "70" is never reached from this step. This case shows goed2 rather
            ' than goed1.
            Case lbTel1.Text = "69"
                lbTel1.Text = "71"
                puz9a.Text = "t"
                goed2.Visible = True
                goedx.Visible = True
            Case lbTel1.Text = "74"
                lbTel1.Text = "75"
                puz4a.Text = "t"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel1.Text = "76"
                lbTel1.Text = "77"
                puz6a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "79"
                lbTel1.Text = "81"
                puz9a.Text = "t"
                goed2.Visible = True
                goedx.Visible = True
            Case lbTel1.Text = "85"
                lbTel1.Text = "86"
                puz5a.Text = "s"
                goed1.Visible = True
                goedx.Visible = True
            ' The key is the text "93-" with a trailing dash and matches only that exact string;
            ' none of the cases in these three handlers writes "93-" into lbTel1.
            Case lbTel1.Text = "93-"
                lbTel1.Text = "94"
                puz6a.Text = "n"
                goed1.Visible = True
                goedx.Visible = True
            ' The lbTel2 cases are tested only when lbTel1 holds none of the values above. The
            ' lbTel3 cases further down are tested only when neither lbTel1 nor lbTel2 matched.
            Case lbTel2.Text = "4"
                lbTel2.Text = "5"
                puz4a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "15"
                lbTel2.Text = "16"
                puz5a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "17"
                lbTel2.Text = "18"
                puz7a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "25"
                lbTel2.Text = "26"
                puz5a.Text = "t"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel2.Text = "27"
                lbTel2.Text = "28"
                puz7a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "33"
                lbTel2.Text = "34"
                puz3a.Text = "r"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "45"
                lbTel2.Text = "46"
                puz5a.Text = "v"
                fout1.Visible = False
                raad3.Visible = False
            ' If lbTel1 also read "55", the lbTel1 case above would run instead, with "b" in
            ' puz5a, and this case would be skipped, because only the first true case executes.
            Case lbTel2.Text = "55"
                lbTel2.Text = "56"
                puz6a.Text = "s"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel2.Text = "62"
                lbTel2.Text = "63"
                puz2a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "77"
                lbTel2.Text = "78"
                puz8a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "84"
                lbTel2.Text = "85"
                puz4a.Text = "a"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "96"
                lbTel2.Text = "97"
                puz7a.Text = "a"
                fout1.Visible = False
                raad3.Visible = False
            ' lbTel3 "4" and "5" are adjacent cases in the same handler, so two clicks on puz2 in
            ' a row walk through both. The first turns "4" into "5", puts "g" in puz4a and shows
            ' goed1. The second turns "5" into "6" and puts "g" in puz5a. The pairs 16/17, 25/26,
            ' 30/31 and 62/63 chain the same way.
            Case lbTel3.Text = "4"
                lbTel3.Text = "5"
                puz4a.Text = "g"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel3.Text = "5"
                lbTel3.Text = "6"
                puz5a.Text = "g"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "16"
                lbTel3.Text = "17"
                puz6a.Text = "w"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel3.Text = "17"
                lbTel3.Text = "18"
                puz7a.Text = "w"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "25"
                lbTel3.Text = "26"
                puz5a.Text = "t"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel3.Text = "26"
                lbTel3.Text = "27"
                puz6a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "30"
                lbTel3.Text = "31"
                puz10a.Text = "t"
                goed2.Visible = True
                goedx.Visible = True
            Case lbTel3.Text = "31"
                lbTel3.Text = "32"
                puz1a.Text = "k"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "42"
                lbTel3.Text = "43"
                puz2a.Text = "a"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "56"
                lbTel3.Text = "57"
                puz6a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "62"
                lbTel3.Text = "63"
                puz2a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "63"
                lbTel3.Text = "64"
                puz3a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "76"
                lbTel3.Text = "77"
                puz6a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "81"
                lbTel3.Text = "82"
                puz1a.Text = "f"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "97"
                lbTel3.Text = "98"
                puz7a.Text = "u"
                fout1.Visible = False
                raad3.Visible = False
            ' No case matched: fout1 and foutx are shown, and the counters and letter labels keep
            ' their values. Exit Sub skips the sound step, so the position stays on the same step
            ' and can be tried again with another tile.
            Case Else
                fout1.Visible = True
                foutx.Visible = True
                Exit Sub
        End Select

        ' This line runs after every matched click, and always sets the same file. The
        ' path is absolute, so the file must be at exactly that location. aan being visible acts
        ' as the sound-on switch.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"


    End Sub
     ''' <summary>
     ''' Handles a click on puz3 with the same structure as puz2_Click: lbTel1 cases first, then
     ''' lbTel2, then lbTel3, and the first match wins. Only the keys, letters and target labels
     ''' differ.
     ''' </summary>
     Private Sub puz3_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles puz3.Click
        ' Positie: welke sleutel, wat gebeurt?
        Select Case True
            Case lbTel1.Text = "5"
                lbTel1.Text = "6"
                puz5a.Text = "f"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "12"
                lbTel1.Text = "13"
                puz2a.Text = "w"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "26"
                lbTel1.Text = "27"
                puz6a.Text = "p"
                fout1.Visible = False
                raad3.Visible = False
            ' Another jump of two: "29" becomes "31", and this case shows goed2 and goedx instead
            ' of hiding fout1 and raad3.
            Case lbTel1.Text = "29"
                lbTel1.Text = "31"
                puz9a.Text = "p"
                goed2.Visible = True
                goedx.Visible = True
            Case lbTel1.Text = "38"
                lbTel1.Text = "39"
                puz8a.Text = "h"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "47"
                lbTel1.Text = "48"
                puz7a.Text = "u"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "57"
                lbTel1.Text = "58"
                puz7a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "66"
                lbTel1.Text = "67"
                puz6a.Text = "w"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "73"
                lbTel1.Text = "74"
                puz3a.Text = "l"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "81"
                lbTel1.Text = "82"
                puz1a.Text = "k"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "97"
                lbTel1.Text = "98"
                puz11a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "6"
                lbTel2.Text = "7"
                puz6a.Text = "m"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "12"
                lbTel2.Text = "13"
                puz2a.Text = "e"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "21"
                lbTel2.Text = "22"
                puz1a.Text = "b"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "32"
                lbTel2.Text = "33"
                puz2a.Text = "p"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "37"
                lbTel2.Text = "38"
                puz7a.Text = "p"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "43"
                lbTel2.Text = "44"
                puz3a.Text = "k"
                fout1.Visible = False
                raad3.Visible = False
            ' The counter jumps from "48" straight to "51", skipping "49" and "50", and goed2 is
            ' shown.
            Case lbTel2.Text = "48"
                lbTel2.Text = "51"
                puz8a.Text = "k"
                goed2.Visible = True
                goedx.Visible = True
            ' This is the only case in these three handlers that also hides goed1 while showing
            ' goed2. It leaves fout1 and raad3 untouched.
            Case lbTel2.Text = "60"
                lbTel2.Text = "61"
                puz11a.Text = "m"
                goed1.Visible = False
                goed2.Visible = True
                goedx.Visible = True
            Case lbTel2.Text = "65"
                lbTel2.Text = "66"
                puz5a.Text = "t"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel2.Text = "67"
                lbTel2.Text = "68"
                puz7a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "71"
                lbTel2.Text = "72"
                puz1a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False

            ' Keyed on the dashed text "79-"; no case in these three handlers writes that value
            ' into lbTel2.
            Case lbTel2.Text = "79-"
                lbTel2.Text = "80"
                puz11a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "87"
                lbTel2.Text = "88"
                puz7a.Text = "c"
                fout1.Visible = False
                raad3.Visible = False

            ' A dashed value works as an in-between step here: "94" becomes "94-", and the next
            ' case turns "94-" into "95". Two puz3 clicks in a row therefore put "e" first in
            ' puz4a and then in puz5a, while lbTel2 reads 94, then 94-, then 95.
            Case lbTel2.Text = "94"
                lbTel2.Text = "94-"
                puz4a.Text = "e"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "94-"
                lbTel2.Text = "95"
                puz5a.Text = "e"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "1"
                lbTel3.Text = "2"
                puz1a.Text = "b"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "15"
                lbTel3.Text = "16"
                puz5a.Text = "u"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "22"
                lbTel3.Text = "23"
                puz2a.Text = "r"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "29"
                lbTel3.Text = "30"
                puz9a.Text = "r"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "33"
                lbTel3.Text = "34"
                puz3a.Text = "u"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "46"
                lbTel3.Text = "47"
                puz6a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "51"
                lbTel3.Text = "52"
                puz1a.Text = "m"
                fout1.Visible = False
                raad3.Visible = False
            ' puz2_Click has the same key, letter and label for lbTel3 "56", so at this step a
            ' click on either puz2 or puz3 is accepted and both give the same result.
            Case lbTel3.Text = "56"
                lbTel3.Text = "57"
                puz6a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "67"
                lbTel3.Text = "68"
                puz7a.Text = "n"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "71"
                lbTel3.Text = "72"
                puz1a.Text = "m"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "84"
                lbTel3.Text = "85"
                puz4a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "93"
                lbTel3.Text = "94"
                puz3a.Text = "n"
                fout1.Visible = False
                raad3.Visible = False
            ' Same miss path as in puz2_Click: fout1 and foutx are shown, nothing advances, and
            ' the sound step is skipped.
            Case Else
                fout1.Visible = True
                foutx.Visible = True
                Exit Sub
        End Select
        ' Same sound step as in puz2_Click. It runs only when a case matched.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"


    End Sub

    ''' <summary>
    ''' Handles a click on puz4 with the same test order and outcomes as the two handlers above.
    ''' More of its cases write dashed in-between values, and several are keyed on them.
    ''' </summary>
    Private Sub puz4_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles puz4.Click

        ' Positie: welke sleutel, wat gebeurt?
        Select Case True
            Case lbTel1.Text = "1"
                lbTel1.Text = "2"
                puz1a.Text = "m"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "14"
                lbTel1.Text = "15"
                puz4a.Text = "r"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "22"
                lbTel1.Text = "23"
                puz2a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "31"
                lbTel1.Text = "32"
                puz1a.Text = "f"
                fout1.Visible = False
                raad3.Visible = False
           
            Case lbTel1.Text = "41"
                lbTel1.Text = "42"
                puz1a.Text = "n"
                fout1.Visible = False
                raad3.Visible = False
            ' lbTel1 "59" jumps to "61", and the next case is keyed on "61". A second click on
            ' puz4 is therefore accepted at once and puts "v" in puz1a.
            Case lbTel1.Text = "59"
                lbTel1.Text = "61"
                puz9a.Text = "k"
                goed2.Visible = True
                goedx.Visible = True
            Case lbTel1.Text = "61"
                lbTel1.Text = "62"
                puz1a.Text = "v"
                fout1.Visible = False
                raad3.Visible = False
             Case lbTel1.Text = "71"
                lbTel1.Text = "72"
                puz1a.Text = "v"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel1.Text = "86"
                lbTel1.Text = "87"
                puz6a.Text = "p"
                fout1.Visible = False
                raad3.Visible = False
            ' Writes the dashed value "91-" into lbTel1. No lbTel1 case in this handler matches
            ' "91-", so a further click on puz4 is tested only against the lbTel2 and lbTel3
            ' cases.
            Case lbTel1.Text = "91"
                lbTel1.Text = "91-"
                puz1a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            ' Same dashed pattern: "94" becomes "94-". puz3_Click keys on "94-" only for lbTel2,
            ' so neither handler matches this lbTel1 value.
            Case lbTel1.Text = "94"
                lbTel1.Text = "94-"
                puz7a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "1"
                lbTel2.Text = "2"
                puz1a.Text = "k"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "9"
                lbTel2.Text = "10"
                puz9a.Text = "k"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "16"
                lbTel2.Text = "17"
                puz6a.Text = "t"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel2.Text = "18"
                lbTel2.Text = "19"
                puz8a.Text = "t"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "24"
                lbTel2.Text = "25"
                puz4a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "26"
                lbTel2.Text = "27"
                puz6a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "35"
                lbTel2.Text = "36"
                puz5a.Text = "n"
                fout1.Visible = False
                raad3.Visible = False
            ' "40" becomes "40-" with "n" in puz10a; no case in these three handlers is keyed on
            ' lbTel2 "40-".
            Case lbTel2.Text = "40"
                lbTel2.Text = "40-"
                puz10a.Text = "n"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "41"
                lbTel2.Text = "42"
                puz1a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False

            ' Chain through a dashed step: the first puz4 click turns "52" into "52-" with "o" in
            ' puz2a. The next turns "52-" into "53" with "o" in puz3a.
            Case lbTel2.Text = "52"
                lbTel2.Text = "52-"
                puz2a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "52-"
                lbTel2.Text = "53"
                puz3a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            ' Worked trace across handlers, starting at lbTel2 "58". A puz4 click gives "59" and
            ' "o" in puz9a, and a second puz4 click gives "60" and "o" in puz10a. A puz3 click
            ' then gives "61", "m" in puz11a and shows goed2, and a puz4 click gives "62" with "l"
            ' in puz1a.
            Case lbTel2.Text = "58"
                lbTel2.Text = "59"
                puz9a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "59"
                lbTel2.Text = "60"
                puz10a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False

            Case lbTel2.Text = "61"
                lbTel2.Text = "62"
                puz1a.Text = "l"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "70"
                lbTel2.Text = "71"
                puz11a.Text = "l"
                goed2.Visible = True
                goedx.Visible = True
            ' Another dashed chain: "74" becomes "74-" with "a" in puz4a, and the next case turns
            ' "74-" into "75" with "a" in puz5a.
            Case lbTel2.Text = "74"
                lbTel2.Text = "74-"
                puz4a.Text = "a"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "74-"
                lbTel2.Text = "75"
                puz5a.Text = "a"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "81"
                lbTel2.Text = "82"
                puz1a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "86"
                lbTel2.Text = "87"
                puz6a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel2.Text = "97"
                lbTel2.Text = "98"
                puz8a.Text = "n"
                fout1.Visible = False
                raad3.Visible = False
            ' The lbTel3 cases start here and are reached only when neither lbTel1 nor lbTel2
            ' holds one of the values listed above.
            Case lbTel3.Text = "3"
                lbTel3.Text = "4"
                puz3a.Text = "r"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "11"
                lbTel3.Text = "12"
                puz1a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "24"
                lbTel3.Text = "25"
                puz4a.Text = "i"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "32"
                lbTel3.Text = "33"
                puz2a.Text = "r"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "41"
                lbTel3.Text = "42"
                puz1a.Text = "h"
                fout1.Visible = False
                raad3.Visible = False
            ' "54" becomes "55" with "k" in puz4a and shows goed1. The following case is keyed on
            ' "55", so a second puz4 click puts "k" in puz5a and hides fout1 and raad3. lbTel3
            ' "74" and "75" chain the same way with "s".
            Case lbTel3.Text = "54"
                lbTel3.Text = "55"
                puz4a.Text = "k"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel3.Text = "55"
                lbTel3.Text = "56"
                puz5a.Text = "k"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "61"
                lbTel3.Text = "62"
                puz1a.Text = "v"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "74"
                lbTel3.Text = "75"
                puz4a.Text = "s"
                goed1.Visible = True
                goedx.Visible = True
            Case lbTel3.Text = "75"
                lbTel3.Text = "76"
                puz5a.Text = "s"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "87"
                lbTel3.Text = "88"
                puz7a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "88"
                lbTel3.Text = "89"
                puz8a.Text = "o"
                fout1.Visible = False
                raad3.Visible = False
            Case lbTel3.Text = "91"
                lbTel3.Text = "92"
                puz1a.Text = "h"
                fout1.Visible = False
                raad3.Visible = False
            ' Same miss path as the other handlers: fout1 and foutx are shown, no counter or
            ' letter label changes, and Exit Sub skips the sound step.
            Case Else
                fout1.Visible = True
                foutx.Visible = True
                Exit Sub
        End Select
        ' Same sound step as in the other tile handlers. It runs only when a case matched.
        If aan.Visible = True Then audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
    End Sub
End Class
