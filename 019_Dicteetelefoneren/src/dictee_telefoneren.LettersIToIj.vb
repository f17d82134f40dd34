' Handles the i, o, u and ij letter buttons of a step-by-step spelling exercise, where the counter
' labels lbTel3 to lbTel10 hold the current step as text and the labels tb1 to tb5 show partly
' spelled words. Each handler compares the counters with fixed step numbers in a set order; on the
' first match it sets that counter one higher, writes the word built so far into one of the word
' labels and shows tbx. When no counter is at a step that expects the pressed letter, fout1b and
' foutx are shown instead. The tables come in pairs with identical step numbers and words: lbTel3
' with lbTel7, lbTel4 with lbTel8, lbTel5 with lbTel9, and lbTel6 with lbTel10. Step numbers
' missing from these tables, such as 57 to 59 on lbTel6, are never advanced by this code.
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

#Region "    vervolledigen"

    ''' <summary>
    ''' Letter i. Branches are tested top to bottom and only the first match runs. lbTel3 is checked
    ''' before lbTel4 and so on up to lbTel10, so if two counters both hold a matching value, only
    ''' the earlier counter advances.
    ''' </summary>
    Private Sub i_Click(sender As System.Object, e As EventArgs) Handles i.Click

        'letter i

        If lbTel3.Text = "55" Then
            ' A match moves the counter up by exactly one and replaces the word label with the
            ' whole word so far, without appending. For example, "55" becomes "56" and tb3 shows
            ' "eergi". The next button must then find "56" in its own table for this counter.
            lbTel3.Text = "56"
            tb3.Text = "eergi"
            ' Every success branch ends by showing tbx. No success branch changes fout1b or foutx,
            ' so they keep whatever visibility an earlier miss gave them.
            tbx.Visible = True
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            ' The word label is chosen by the word, not by the counter, so one counter's table can
            ' write to any of tb1 to tb5. Here lbTel3 writes tb4, while at step 55 it wrote tb3.
            ' The u handler writes "gebeu" at step 75, steps 76 to 79 add four more letters, and
            ' this i press at 80 gives "gebeurteni".
            tb4.Text = "gebeurteni"
            tbx.Visible = True
        ElseIf lbTel3.Text = "162" Then
            lbTel3.Text = "163"
            tb3.Text = "belangstelli"
            tbx.Visible = True
        ElseIf lbTel3.Text = "179" Then
            lbTel3.Text = "180"
            tb4.Text = "behandeli"
            tbx.Visible = True
        ElseIf lbTel3.Text = "197" Then
            lbTel3.Text = "198"
            tb5.Text = "vermeni"
            tbx.Visible = True
        ElseIf lbTel3.Text = "204" Then
            lbTel3.Text = "205"
            tb5.Text = "vermenigvuldi"
            tbx.Visible = True
        ElseIf lbTel3.Text = "206" Then
            lbTel3.Text = "207"
            ' Two i presses on the same counter with one step between them. The u press at 201
            ' gives "vermenigvu", steps 202 and 203 add "ld", i at 204 gives "vermenigvuldi", step
            ' 205 adds "g", and i at 206 completes "vermenigvuldigi".
            tb5.Text = "vermenigvuldigi"
            tbx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            tb1.Text = "verschi"
            tbx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39"
            tb2.Text = "verschri"
            tbx.Visible = True
        ElseIf lbTel4.Text = "97" Then
            ' A word can be split across handlers on one counter. For example, u at 96 writes
            ' "aanslu" and moves lbTel4 to "97", this branch adds the i, step 98 adds "t", and i
            ' at 99 gives "aansluiti".
            lbTel4.Text = "98"
            tb5.Text = "aanslui"
            tbx.Visible = True
        ElseIf lbTel4.Text = "99" Then
            lbTel4.Text = "100"
            tb5.Text = "aansluiti"
            tbx.Visible = True
        ElseIf lbTel4.Text = "119" Then
            lbTel4.Text = "120"
            tb1.Text = "aandachti"
            tbx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132"
            ' Here tb2 is overwritten with just "i", so this step starts a new word in tb2 and the
            ' earlier text there is dropped.
            tb2.Text = "i"
            tbx.Visible = True
        ElseIf lbTel4.Text = "134" Then
            lbTel4.Text = "135"
            ' The "i" written at step 131 grows to "inli" after steps 132 and 133 add "n" and "l".
            tb2.Text = "inli"
            tbx.Visible = True
        ElseIf lbTel4.Text = "138" Then
            lbTel4.Text = "139"
            tb2.Text = "inlichti"
            tbx.Visible = True
        ElseIf lbTel4.Text = "194" Then
            lbTel4.Text = "195"
            tb5.Text = "poli"
            tbx.Visible = True
        ElseIf lbTel4.Text = "196" Then
            lbTel4.Text = "197"
            tb5.Text = "politi"
            tbx.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            tb1.Text = "geneesmi"
            tbx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            tb3.Text = "bli"
            tbx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            tb3.Text = "bliksemaflei"
            tbx.Visible = True
        ElseIf lbTel5.Text = "97" Then
            lbTel5.Text = "98"
            tb5.Text = "bemanni"
            tbx.Visible = True
        ElseIf lbTel5.Text = "115" Then
            lbTel5.Text = "116"
            tb1.Text = "besli"
            tbx.Visible = True
        ElseIf lbTel5.Text = "118" Then
            lbTel5.Text = "119"
            tb1.Text = "beslissi"
            tbx.Visible = True
        ElseIf lbTel5.Text = "139" Then
            lbTel5.Text = "140"
            tb2.Text = "gevangeni"
            tbx.Visible = True
        ElseIf lbTel5.Text = "159" Then
            lbTel5.Text = "160"
            tb3.Text = "verzameli"
            tbx.Visible = True
        ElseIf lbTel5.Text = "175" Then
            lbTel5.Text = "176"
            ' Steps 175, 178 and 181 all expect i on lbTel5. "gehei" becomes "geheimzi" after "m"
            ' and "z", then "geheimzinni" after "n" and "n".
            tb4.Text = "gehei"
            tbx.Visible = True
        ElseIf lbTel5.Text = "178" Then
            lbTel5.Text = "179"
            tb4.Text = "geheimzi"
            tbx.Visible = True
        ElseIf lbTel5.Text = "181" Then
            lbTel5.Text = "182"
            tb4.Text = "geheimzinni"
            tbx.Visible = True

        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            tb1.Text = "verbeteri"
            tbx.Visible = True
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "40"
            tb2.Text = "vluchteli"
            tbx.Visible = True
        ElseIf lbTel6.Text = "56" Then
            lbTel6.Text = "57"
            tb3.Text = "voorzi"
            tbx.Visible = True
        ElseIf lbTel6.Text = "60" Then
            lbTel6.Text = "61"
            tb3.Text = "voorzichti"
            tbx.Visible = True
        ElseIf lbTel6.Text = "120" Then
            lbTel6.Text = "121"
            tb1.Text = "zondagnami"
            tbx.Visible = True
        ElseIf lbTel6.Text = "134" Then
            lbTel6.Text = "135"
            ' Step 134 writes tb2 on both lbTel4 ("inli") and lbTel6 ("heri"). If both counters
            ' read "134", the earlier lbTel4 branch wins and lbTel6 is left waiting at the same
            ' step.
            tb2.Text = "heri"
            tbx.Visible = True
        ElseIf lbTel6.Text = "139" Then
            lbTel6.Text = "140"
            tb2.Text = "herinneri"
            tbx.Visible = True
        ElseIf lbTel6.Text = "162" Then
            lbTel6.Text = "163"
            ' A u press at 155 writes "teleu" into tb3. Steps 156 to 161 add the six letters
            ' "rstell", and this i press at 162 gives "teleurstelli".
            tb3.Text = "teleurstelli"
            tbx.Visible = True
        ElseIf lbTel6.Text = "198" Then
            lbTel6.Text = "199"
            tb5.Text = "mededeli"
            tbx.Visible = True

        ElseIf lbTel7.Text = "55" Then
            lbTel7.Text = "56"
            tb3.Text = "eergi"
            tbx.Visible = True
        ElseIf lbTel7.Text = "80" Then
            lbTel7.Text = "81"
            tb4.Text = "gebeurteni"
            tbx.Visible = True
        ElseIf lbTel7.Text = "162" Then
            lbTel7.Text = "163"
            tb3.Text = "belangstelli"
            tbx.Visible = True
        ElseIf lbTel7.Text = "179" Then
            lbTel7.Text = "180"
            tb4.Text = "behandeli"
            tbx.Visible = True
        ElseIf lbTel7.Text = "197" Then
            lbTel7.Text = "198"
            tb5.Text = "vermeni"
            tbx.Visible = True
        ElseIf lbTel7.Text = "204" Then
            lbTel7.Text = "205"
            tb5.Text = "vermenigvuldi"
            tbx.Visible = True
        ElseIf lbTel7.Text = "206" Then
            lbTel7.Text = "207"
            tb5.Text = "vermenigvuldigi"
            tbx.Visible = True

        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            tb1.Text = "verschi"
            tbx.Visible = True
        ElseIf lbTel8.Text = "38" Then
            lbTel8.Text = "39"
            tb2.Text = "verschri"
            tbx.Visible = True
        ElseIf lbTel8.Text = "97" Then
            lbTel8.Text = "98"
            tb5.Text = "aanslui"
            tbx.Visible = True
        ElseIf lbTel8.Text = "99" Then
            lbTel8.Text = "100"
            tb5.Text = "aansluiti"
            tbx.Visible = True
        ElseIf lbTel8.Text = "119" Then
            lbTel8.Text = "120"
            tb1.Text = "aandachti"
            tbx.Visible = True
        ElseIf lbTel8.Text = "131" Then
            lbTel8.Text = "132"
            tb2.Text = "i"
            tbx.Visible = True
        ElseIf lbTel8.Text = "134" Then
            lbTel8.Text = "135"
            tb2.Text = "inli"
            tbx.Visible = True
        ElseIf lbTel8.Text = "138" Then
            lbTel8.Text = "139"
            tb2.Text = "inlichti"
            tbx.Visible = True
        ElseIf lbTel8.Text = "194" Then
            lbTel8.Text = "195"
            tb5.Text = "poli"
            tbx.Visible = True
        ElseIf lbTel8.Text = "196" Then
            lbTel8.Text = "197"
            tb5.Text = "politi"
            tbx.Visible = True

        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "19"
            tb1.Text = "geneesmi"
            tbx.Visible = True
        ElseIf lbTel9.Text = "53" Then
            lbTel9.Text = "54"
            tb3.Text = "bli"
            tbx.Visible = True
        ElseIf lbTel9.Text = "62" Then
            lbTel9.Text = "63"
            tb3.Text = "bliksemaflei"
            tbx.Visible = True
        ElseIf lbTel9.Text = "97" Then
            lbTel9.Text = "98"
            tb5.Text = "bemanni"
            tbx.Visible = True
        ElseIf lbTel9.Text = "115" Then
            lbTel9.Text = "116"
            tb1.Text = "besli"
            tbx.Visible = True
        ElseIf lbTel9.Text = "118" Then
            lbTel9.Text = "119"
            tb1.Text = "beslissi"
            tbx.Visible = True
        ElseIf lbTel9.Text = "139" Then
            lbTel9.Text = "140"
            tb2.Text = "gevangeni"
            tbx.Visible = True
        ElseIf lbTel9.Text = "159" Then
            lbTel9.Text = "160"
            tb3.Text = "verzameli"
            tbx.Visible = True
        ElseIf lbTel9.Text = "175" Then
            lbTel9.Text = "176"
            tb4.Text = "gehei"
            tbx.Visible = True
        ElseIf lbTel9.Text = "178" Then
            lbTel9.Text = "179"
            tb4.Text = "geheimzi"
            tbx.Visible = True
        ElseIf lbTel9.Text = "181" Then
            lbTel9.Text = "182"
            tb4.Text = "geheimzinni"
            tbx.Visible = True

        ElseIf lbTel10.Text = "19" Then
            lbTel10.Text = "20"
            tb1.Text = "verbeteri"
            tbx.Visible = True
        ElseIf lbTel10.Text = "39" Then
            lbTel10.Text = "40"
            tb2.Text = "vluchteli"
            tbx.Visible = True
        ElseIf lbTel10.Text = "56" Then
            lbTel10.Text = "57"
            tb3.Text = "voorzi"
            tbx.Visible = True
        ElseIf lbTel10.Text = "60" Then
            lbTel10.Text = "61"
            tb3.Text = "voorzichti"
            tbx.Visible = True
        ElseIf lbTel10.Text = "120" Then
            lbTel10.Text = "121"
            tb1.Text = "zondagnami"
            tbx.Visible = True
        ElseIf lbTel10.Text = "134" Then
            lbTel10.Text = "135"
            tb2.Text = "heri"
            tbx.Visible = True
        ElseIf lbTel10.Text = "139" Then
            lbTel10.Text = "140"
            tb2.Text = "herinneri"
            tbx.Visible = True
        ElseIf lbTel10.Text = "162" Then
            lbTel10.Text = "163"
            tb3.Text = "teleurstelli"
            tbx.Visible = True
        ElseIf lbTel10.Text = "198" Then
            lbTel10.Text = "199"
            tb5.Text = "mededeli"
            tbx.Visible = True

        Else
            ' A miss changes no counter and no word label. The same step stays pending, so a later
            ' press of the expected button can still match it.
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Letter o, with the same first-match order and the same paired tables as the i handler.
    ''' </summary>
    Private Sub o_Click(sender As System.Object, e As EventArgs) Handles o.Click

        'letter o

        If lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            ' At step 16 tb1 receives "telefo" in one write. The earlier letters are restated in
            ' the string, not read back from tb1.
            tb1.Text = "telefo"
            tbx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            ' tb5 is reset to "o" here, which begins a new word in that label.
            tb5.Text = "o"
            tbx.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            ' The "o" started at step 91 grows to "onderzo" through six more presses, and this o
            ' at step 97 ends that stretch.
            tb5.Text = "onderzo"
            tbx.Visible = True
        ElseIf lbTel3.Text = "131" Then
            lbTel3.Text = "132"
            ' At step 131 this counter begins a new word in tb2 with "o". The lbTel4 table also
            ' starts a tb2 word at 131, with "i" from the i handler.
            tb2.Text = "o"
            tbx.Visible = True
        ElseIf lbTel3.Text = "134" Then
            lbTel3.Text = "135"
            tb2.Text = "onvo"
            tbx.Visible = True
        ElseIf lbTel3.Text = "137" Then
            lbTel3.Text = "138"
            ' From "onvo" at step 134, steps 135 and 136 add "l" and "d", and o at 137 gives
            ' "onvoldo".
            tb2.Text = "onvoldo"
            tbx.Visible = True


        ElseIf lbTel4.Text = "192" Then
            lbTel4.Text = "193"
            ' "po" starts the lbTel4 word that the i handler extends to "poli" at step 194 and
            ' "politi" at step 196, with one other letter in each gap.
            tb5.Text = "po"
            tbx.Visible = True

        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            ' This "o" in tb2 grows on lbTel5 through eight more presses, "nschadel", until the ij
            ' handler at step 40 writes "onschadelij".
            tb2.Text = "o"
            tbx.Visible = True
        ElseIf lbTel5.Text = "198" Then
            lbTel5.Text = "199"
            ' Step 198 writes tb5 both here on lbTel5 ("achtervo") and in the i handler on lbTel6
            ' ("mededeli"). The two words are separate because they belong to different counters
            ' and letters.
            tb5.Text = "achtervo"
            tbx.Visible = True

        ElseIf lbTel6.Text = "52" Then
            ' Steps 52 and 53 on this counter both expect o, which gives the double letter in
            ' "voo". One click matches only the "52" branch because ElseIf stops there, so a
            ' second click is needed for "53".
            lbTel6.Text = "53"
            tb3.Text = "vo"
            tbx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            tb3.Text = "voo"
            tbx.Visible = True
        ElseIf lbTel6.Text = "79" Then
            lbTel6.Text = "80"
            tb4.Text = "plattegro"
            tbx.Visible = True
        ElseIf lbTel6.Text = "101" Then
            lbTel6.Text = "102"
            tb5.Text = "zaterdagavo"
            tbx.Visible = True
        ElseIf lbTel6.Text = "112" Then
            lbTel6.Text = "113"
            ' "zo" in tb1 leads to "zondagnami" in the i handler at step 120. Steps 113 to 119 add
            ' "ndagnam", one letter per step.
            tb1.Text = "zo"
            tbx.Visible = True
        ElseIf lbTel6.Text = "205" Then
            lbTel6.Text = "206"
            tb5.Text = "mededelingenbo"
            tbx.Visible = True


        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            tb1.Text = "telefo"
            tbx.Visible = True
        ElseIf lbTel7.Text = "91" Then
            lbTel7.Text = "92"
            tb5.Text = "o"
            tbx.Visible = True
        ElseIf lbTel7.Text = "97" Then
            lbTel7.Text = "98"
            tb5.Text = "onderzo"
            tbx.Visible = True
        ElseIf lbTel7.Text = "131" Then
            lbTel7.Text = "132"
            tb2.Text = "o"
            tbx.Visible = True
        ElseIf lbTel7.Text = "134" Then
            lbTel7.Text = "135"
            tb2.Text = "onvo"
            tbx.Visible = True
        ElseIf lbTel7.Text = "137" Then
            lbTel7.Text = "138"
            tb2.Text = "onvoldo"
            tbx.Visible = True


        ElseIf lbTel8.Text = "192" Then
            lbTel8.Text = "193"
            tb5.Text = "po"
            tbx.Visible = True

        ElseIf lbTel9.Text = "31" Then
            lbTel9.Text = "32"
            tb2.Text = "o"
            tbx.Visible = True
        ElseIf lbTel9.Text = "198" Then
            lbTel9.Text = "199"
            tb5.Text = "achtervo"
            tbx.Visible = True

        ElseIf lbTel10.Text = "52" Then
            lbTel10.Text = "53"
            tb3.Text = "vo"
            tbx.Visible = True
        ElseIf lbTel10.Text = "53" Then
            lbTel10.Text = "54"
            tb3.Text = "voo"
            tbx.Visible = True
        ElseIf lbTel10.Text = "79" Then
            lbTel10.Text = "80"
            tb4.Text = "plattegro"
            tbx.Visible = True
        ElseIf lbTel10.Text = "101" Then
            lbTel10.Text = "102"
            tb5.Text = "zaterdagavo"
            tbx.Visible = True
        ElseIf lbTel10.Text = "112" Then
            lbTel10.Text = "113"
            tb1.Text = "zo"
            tbx.Visible = True
        ElseIf lbTel10.Text = "205" Then
            lbTel10.Text = "206"
            tb5.Text = "mededelingenbo"
            tbx.Visible = True

        Else
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Letter u. No branch tests lbTel5 or lbTel9, so u is always marked wrong when only those
    ''' counters are at a matching point.
    ''' </summary>
    Private Sub u_Click(sender As System.Object, e As EventArgs) Handles u.Click
        If lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            tb4.Text = "gebeu"
            tbx.Visible = True

        ElseIf lbTel3.Text = "201" Then
            lbTel3.Text = "202"
            tb5.Text = "vermenigvu"
            tbx.Visible = True

        ElseIf lbTel4.Text = "96" Then
            lbTel4.Text = "97"
            tb5.Text = "aanslu"
            tbx.Visible = True
        ElseIf lbTel4.Text = "165" Then
            lbTel4.Text = "166"
            ' lbTel4 expects u twice in this word. Step 165 writes "vrachtwagenchau" into tb3,
            ' steps 166 to 168 add "ffe", and step 169 gives "vrachtwagenchauffeu".
            tb3.Text = "vrachtwagenchau"
            tbx.Visible = True
        ElseIf lbTel4.Text = "169" Then
            lbTel4.Text = "170"
            tb3.Text = "vrachtwagenchauffeu"
            tbx.Visible = True

        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            ' "vlu" grows on lbTel6 through "chtel" until the i handler at step 39 writes
            ' "vluchteli".
            tb2.Text = "vlu"
            tbx.Visible = True
        ElseIf lbTel6.Text = "155" Then
            lbTel6.Text = "156"
            tb3.Text = "teleu"
            tbx.Visible = True

        ElseIf lbTel7.Text = "75" Then
            lbTel7.Text = "76"
            tb4.Text = "gebeu"
            tbx.Visible = True

        ElseIf lbTel7.Text = "201" Then
            lbTel7.Text = "202"
            tb5.Text = "vermenigvu"
            tbx.Visible = True

        ElseIf lbTel8.Text = "96" Then
            lbTel8.Text = "97"
            tb5.Text = "aanslu"
            tbx.Visible = True
        ElseIf lbTel8.Text = "165" Then
            lbTel8.Text = "166"
            tb3.Text = "vrachtwagenchau"
            tbx.Visible = True
        ElseIf lbTel8.Text = "169" Then
            lbTel8.Text = "170"
            tb3.Text = "vrachtwagenchauffeu"
            tbx.Visible = True

        ElseIf lbTel10.Text = "33" Then
            lbTel10.Text = "34"
            tb2.Text = "vlu"
            tbx.Visible = True
        ElseIf lbTel10.Text = "155" Then
            lbTel10.Text = "156"
            tb3.Text = "teleu"
            tbx.Visible = True

        Else
            ' With no lbTel5 or lbTel9 branch, a u press while only those counters are at a listed
            ' step reaches this error branch.
            fout1b.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' The ij button counts as one step even though the text gains two characters. For example,
    ''' "39" becomes "40" and tb2 shows "gemakkelij". The counters count button presses, not
    ''' characters.
    ''' </summary>
    Private Sub ij_Click(sender As System.Object, e As EventArgs) Handles ij.Click


        ' No branch here tests lbTel6 or lbTel10, so ij is rejected whenever only those counters
        ' are waiting.
        If lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            ' The word label gets the digraph in one write, so "gemakkel" plus ij becomes
            ' "gemakkelij" while the counter rises by only one.
            tb2.Text = "gemakkelij"
            tbx.Visible = True
        ElseIf lbTel3.Text = "119" Then
            lbTel3.Text = "120"
            tb1.Text = "belachelij"
            tbx.Visible = True

        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            tb2.Text = "verschrikkelij"
            tbx.Visible = True
        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "79"
            ' Steps 78 and 81 on lbTel4 both expect ij. "waarschij" gains "n" and "l" at steps 79
            ' and 80 before ij at 81 gives "waarschijnlij".
            tb4.Text = "waarschij"
            tbx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            tb4.Text = "waarschijnlij"
            tbx.Visible = True

        ElseIf lbTel5.Text = "40" Then
            lbTel5.Text = "41"
            ' This ends the word started by the o handler at lbTel5 step 31. Nine presses, o
            ' followed by "nschadel", bring the counter from 31 to 40, and this ij gives
            ' "onschadelij".
            tb2.Text = "onschadelij"
            tbx.Visible = True
        ElseIf lbTel5.Text = "78" Then
            lbTel5.Text = "79"
            ' Step 78 writes tb4 on both lbTel4 ("waarschij") and lbTel5 ("belangrij"). If both
            ' counters read "78", only lbTel4 advances.
            tb4.Text = "belangrij"
            tbx.Visible = True

        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "40"
            tb2.Text = "gemakkelij"
            tbx.Visible = True
        ElseIf lbTel7.Text = "119" Then
            lbTel7.Text = "120"
            tb1.Text = "belachelij"
            tbx.Visible = True

        ElseIf lbTel8.Text = "43" Then
            lbTel8.Text = "44"
            tb2.Text = "verschrikkelij"
            tbx.Visible = True
        ElseIf lbTel8.Text = "78" Then
            lbTel8.Text = "79"
            tb4.Text = "waarschij"
            tbx.Visible = True
        ElseIf lbTel8.Text = "81" Then
            lbTel8.Text = "82"
            tb4.Text = "waarschijnlij"
            tbx.Visible = True

        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "41"
            tb2.Text = "onschadelij"
            tbx.Visible = True
        ElseIf lbTel9.Text = "78" Then
            lbTel9.Text = "79"
            tb4.Text = "belangrij"
            tbx.Visible = True
        Else
            ' A rejected ij leaves all counters and word labels as they were and only makes fout1b
            ' and foutx visible.
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub

#End Region

End Class
