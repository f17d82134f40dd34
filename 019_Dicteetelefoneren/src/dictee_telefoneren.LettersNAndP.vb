' Handles the n and p letter buttons of a dictation exercise in which words are built up letter by
' letter in the text boxes tb1 to tb5. The labels lbTel3 to lbTel10 act as step counters held as
' text, and both handlers read and rewrite them. Each click walks one ElseIf chain, checks the
' counters in a fixed order and acts on the first counter whose text matches a listed value. On a
' match, the handler moves that counter to its next value, writes the word so far into one text
' box and shows a mark. With no match it shows fout1b and foutx instead.
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances at most one counter per click, because the ElseIf chain stops at the first match
    ''' and a newly assigned value is never rechecked in the same click. Counters are tested in the
    ''' order lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9, lbTel10. Within that order,
    ''' branches appear in rising numeric order per counter.
    ''' </summary>
    Private Sub n_Click(sender As Object, e As EventArgs) Handles n.Click
        ' The test is an exact string comparison on the label text, not a numeric one, so a
        ' counter only matches when its text is exactly one of these listed strings. For example,
        ' with lbTel3 at "17" a click on n sets it to "18" and shows "telefon" in tb1.
        If lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            ' The whole word-so-far is assigned, replacing what tb1 held, rather than appending
            ' the typed letter to it.
            tb1.Text = "telefon"
            ' tbx is shown for a letter that continues a word; the branches that finish a word
            ' show goed1a or goed2a with goedx instead.
            tbx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' Finishing a word makes the counter jump instead of adding one. Here "21" goes to
            ' "31" while tb1 gets the full "telefoneren", so the next word's steps start from the
            ' new value.
            lbTel3.Text = "31"
            tb1.Text = "telefoneren"
            ' None of the branches in this file ever sets Visible to False; they only make marks
            ' visible.
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "71"
            tb3.Text = "eergisteren"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "79" Then
            lbTel3.Text = "80"
            tb4.Text = "gebeurten"
            tbx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            ' This word-finishing jump is not always ten steps: "84" goes to "91" here, while "61"
            ' went to "71" and "101" goes to "111".
            lbTel3.Text = "91"
            tb4.Text = "gebeurtenissen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            tb5.Text = "on"
            tbx.Visible = True
        ElseIf lbTel3.Text = "101" Then
            lbTel3.Text = "111"
            tb5.Text = "onderzoeken"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "132" Then
            lbTel3.Text = "133"
            tb2.Text = "on"
            tbx.Visible = True
        ElseIf lbTel3.Text = "139" Then
            lbTel3.Text = "140"
            tb2.Text = "onvoldoen"
            tbx.Visible = True
        ElseIf lbTel3.Text = "155" Then
            lbTel3.Text = "156"
            tb3.Text = "belan"
            tbx.Visible = True
        ElseIf lbTel3.Text = "163" Then
            lbTel3.Text = "164"
            tb3.Text = "belangstellin"
            tbx.Visible = True
        ElseIf lbTel3.Text = "175" Then
            lbTel3.Text = "176"
            tb4.Text = "behan"
            tbx.Visible = True
        ElseIf lbTel3.Text = "180" Then
            lbTel3.Text = "181"
            tb4.Text = "behandelin"
            tbx.Visible = True
        ElseIf lbTel3.Text = "196" Then
            lbTel3.Text = "197"
            tb5.Text = "vermen"
            tbx.Visible = True
        ElseIf lbTel3.Text = "207" Then
            lbTel3.Text = "208"
            tb5.Text = "vermenigvuldigin"
            tbx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            tb1.Text = "verschillen"
            tbx.Visible = True
        ElseIf lbTel4.Text = "58" Then
            lbTel4.Text = "59"
            tb3.Text = "vervelen"
            tbx.Visible = True
        ElseIf lbTel4.Text = "79" Then
            lbTel4.Text = "80"
            tb4.Text = "waarschijn"
            tbx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            tb5.Text = "aan"
            tbx.Visible = True
        ElseIf lbTel4.Text = "100" Then
            lbTel4.Text = "101"
            tb5.Text = "aansluitin"
            tbx.Visible = True
        ElseIf lbTel4.Text = "113" Then
            lbTel4.Text = "114"
            tb1.Text = "aan"
            tbx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "133"
            tb2.Text = "in"
            tbx.Visible = True
        ElseIf lbTel4.Text = "139" Then
            lbTel4.Text = "140"
            tb2.Text = "inlichtin"
            tbx.Visible = True
        ElseIf lbTel4.Text = "142" Then
            ' When "inlichtingen" is completed, the counter goes from "142" to "151" and the
            ' completion marks are shown.
            lbTel4.Text = "151"
            tb2.Text = "inlichtingen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            tb3.Text = "vrachtwagen"
            tbx.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "191"
            tb4.Text = "aardappelen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "202" Then
            lbTel4.Text = "203"
            tb5.Text = "politieagen"
            tbx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            tb1.Text = "gen"
            tbx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "31"
            tb1.Text = "geneesmiddelen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            tb2.Text = "on"
            tbx.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            tb4.Text = "belan"
            tbx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            tb5.Text = "beman"
            tbx.Visible = True
        ElseIf lbTel5.Text = "96" Then
            lbTel5.Text = "97"
            tb5.Text = "bemann"
            tbx.Visible = True
        ElseIf lbTel5.Text = "98" Then
            ' "97" is not listed between "96" and "98", so the counter has to reach "98" some
            ' other way before this branch fires.
            lbTel5.Text = "99"
            tb5.Text = "bemannin"
            tbx.Visible = True
        ElseIf lbTel5.Text = "101" Then
            lbTel5.Text = "111"
            tb5.Text = "bemanningen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "119" Then
            lbTel5.Text = "120"
            tb1.Text = "beslissin"
            tbx.Visible = True
        ElseIf lbTel5.Text = "122" Then
            lbTel5.Text = "131"
            tb1.Text = "beslissingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "135" Then
            lbTel5.Text = "136"
            tb2.Text = "gevan"
            tbx.Visible = True
        ElseIf lbTel5.Text = "138" Then
            lbTel5.Text = "139"
            tb2.Text = "gevangen"
            tbx.Visible = True
        ElseIf lbTel5.Text = "160" Then
            lbTel5.Text = "161"
            tb3.Text = "verzamelin"
            tbx.Visible = True
        ElseIf lbTel5.Text = "163" Then
            lbTel5.Text = "171"
            tb3.Text = "verzamelingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "179" Then
            lbTel5.Text = "180"
            tb4.Text = "geheimzin"
            tbx.Visible = True
        ElseIf lbTel5.Text = "180" Then
            lbTel5.Text = "181"
            tb4.Text = "geheimzinn"
            tbx.Visible = True
        ElseIf lbTel5.Text = "203" Then
            ' Unlike the other word-finishing branches, this one sets a lower value: "203" becomes
            ' "200". No lbTel5 branch in this handler tests "200".
            lbTel5.Text = "200"
            tb5.Text = "achtervolgen"
            goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            tb1.Text = "verbeterin"
            tbx.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "41"
            tb2.Text = "vluchtelin"
            tbx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "51"
            tb2.Text = "vluchtelingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "80" Then
            lbTel6.Text = "81"
            tb4.Text = "plattegron"
            tbx.Visible = True
        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "91"
            tb4.Text = "plattegronden"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "102" Then
            lbTel6.Text = "103"
            tb5.Text = "zaterdagavon"
            tbx.Visible = True
        ElseIf lbTel6.Text = "113" Then
            lbTel6.Text = "114"
            tb1.Text = "zon"
            tbx.Visible = True
        ElseIf lbTel6.Text = "117" Then
            lbTel6.Text = "118"
            tb1.Text = "zondagn"
            tbx.Visible = True
        ElseIf lbTel6.Text = "135" Then
            lbTel6.Text = "136"
            tb2.Text = "herin"
            tbx.Visible = True
        ElseIf lbTel6.Text = "136" Then
            lbTel6.Text = "137"
            tb2.Text = "herinn"
            tbx.Visible = True
        ElseIf lbTel6.Text = "140" Then
            lbTel6.Text = "141"
            tb2.Text = "herinnerin"
            tbx.Visible = True
        ElseIf lbTel6.Text = "143" Then
            lbTel6.Text = "151"
            tb2.Text = "herinneringen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "163" Then
            lbTel6.Text = "164"
            tb3.Text = "teleurstellin"
            tbx.Visible = True
        ElseIf lbTel6.Text = "166" Then
            lbTel6.Text = "171"
            tb3.Text = "teleurstellingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "173" Then
            lbTel6.Text = "174"
            tb4.Text = "lan"
            tbx.Visible = True
        ElseIf lbTel6.Text = "182" Then
            lbTel6.Text = "183"
            tb4.Text = "langzamerhan"
            tbx.Visible = True
        ElseIf lbTel6.Text = "199" Then
            ' This letter skips a value: "199" becomes "201", yet only tbx is shown and tb5 holds
            ' an unfinished word.
            lbTel6.Text = "201"
            tb5.Text = "mededelin"
            tbx.Visible = True
        ElseIf lbTel6.Text = "203" Then
            lbTel6.Text = "204"
            tb5.Text = "mededelingen"
            tbx.Visible = True

        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            tb1.Text = "telefon"
            tbx.Visible = True
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "31"
            tb1.Text = "telefoneren"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "61" Then
            lbTel7.Text = "71"
            tb3.Text = "eergisteren"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "79" Then
            lbTel7.Text = "80"
            tb4.Text = "gebeurten"
            tbx.Visible = True
        ElseIf lbTel7.Text = "84" Then
            lbTel7.Text = "91"
            tb4.Text = "gebeurtenissen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "92" Then
            lbTel7.Text = "93"
            tb5.Text = "on"
            tbx.Visible = True
        ElseIf lbTel7.Text = "101" Then
            lbTel7.Text = "111"
            tb5.Text = "onderzoeken"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "132" Then
            lbTel7.Text = "133"
            tb2.Text = "on"
            tbx.Visible = True
        ElseIf lbTel7.Text = "139" Then
            lbTel7.Text = "140"
            tb2.Text = "onvoldoen"
            tbx.Visible = True
        ElseIf lbTel7.Text = "155" Then
            lbTel7.Text = "156"
            tb3.Text = "belan"
            tbx.Visible = True
        ElseIf lbTel7.Text = "163" Then
            lbTel7.Text = "164"
            tb3.Text = "belangstellin"
            tbx.Visible = True
        ElseIf lbTel7.Text = "175" Then
            lbTel7.Text = "176"
            tb4.Text = "behan"
            tbx.Visible = True
        ElseIf lbTel7.Text = "180" Then
            lbTel7.Text = "181"
            tb4.Text = "behandelin"
            tbx.Visible = True
        ElseIf lbTel7.Text = "196" Then
            lbTel7.Text = "197"
            tb5.Text = "vermen"
            tbx.Visible = True
        ElseIf lbTel7.Text = "207" Then
            lbTel7.Text = "208"
            tb5.Text = "vermenigvuldigin"
            tbx.Visible = True

        ElseIf lbTel8.Text = "21" Then
            lbTel8.Text = "22"
            tb1.Text = "verschillen"
            tbx.Visible = True
        ElseIf lbTel8.Text = "58" Then
            lbTel8.Text = "59"
            tb3.Text = "vervelen"
            tbx.Visible = True
        ElseIf lbTel8.Text = "79" Then
            lbTel8.Text = "80"
            tb4.Text = "waarschijn"
            tbx.Visible = True
        ElseIf lbTel8.Text = "93" Then
            lbTel8.Text = "94"
            tb5.Text = "aan"
            tbx.Visible = True
        ElseIf lbTel8.Text = "100" Then
            lbTel8.Text = "101"
            tb5.Text = "aansluitin"
            tbx.Visible = True
        ElseIf lbTel8.Text = "113" Then
            lbTel8.Text = "114"
            tb1.Text = "aan"
            tbx.Visible = True
        ElseIf lbTel8.Text = "132" Then
            lbTel8.Text = "133"
            tb2.Text = "in"
            tbx.Visible = True
        ElseIf lbTel8.Text = "139" Then
            lbTel8.Text = "140"
            tb2.Text = "inlichtin"
            tbx.Visible = True
        ElseIf lbTel8.Text = "142" Then
            lbTel8.Text = "151"
            tb2.Text = "inlichtingen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "161" Then
            lbTel8.Text = "162"
            tb3.Text = "vrachtwagen"
            tbx.Visible = True
        ElseIf lbTel8.Text = "181" Then
            lbTel8.Text = "191"
            tb4.Text = "aardappelen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "202" Then
            lbTel8.Text = "203"
            tb5.Text = "politieagen"
            tbx.Visible = True

        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "14"
            tb1.Text = "gen"
            tbx.Visible = True
        ElseIf lbTel9.Text = "24" Then
            lbTel9.Text = "31"
            tb1.Text = "geneesmiddelen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "32" Then
            lbTel9.Text = "33"
            tb2.Text = "on"
            tbx.Visible = True
        ElseIf lbTel9.Text = "75" Then
            lbTel9.Text = "76"
            tb4.Text = "belan"
            tbx.Visible = True
        ElseIf lbTel9.Text = "95" Then
            lbTel9.Text = "96"
            tb5.Text = "beman"
            tbx.Visible = True
        ElseIf lbTel9.Text = "96" Then
            lbTel9.Text = "97"
            tb5.Text = "bemann"
            tbx.Visible = True
        ElseIf lbTel9.Text = "98" Then
            lbTel9.Text = "99"
            tb5.Text = "bemannin"
            tbx.Visible = True
        ElseIf lbTel9.Text = "101" Then
            lbTel9.Text = "111"
            tb5.Text = "bemanningen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "119" Then
            lbTel9.Text = "120"
            tb1.Text = "beslissin"
            tbx.Visible = True
        ElseIf lbTel9.Text = "122" Then
            lbTel9.Text = "131"
            tb1.Text = "beslissingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "135" Then
            lbTel9.Text = "136"
            tb2.Text = "gevan"
            tbx.Visible = True
        ElseIf lbTel9.Text = "138" Then
            lbTel9.Text = "139"
            tb2.Text = "gevangen"
            tbx.Visible = True
        ElseIf lbTel9.Text = "160" Then
            lbTel9.Text = "161"
            tb3.Text = "verzamelin"
            tbx.Visible = True
        ElseIf lbTel9.Text = "163" Then
            lbTel9.Text = "171"
            tb3.Text = "verzamelingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel9.Text = "179" Then
            lbTel9.Text = "180"
            tb4.Text = "geheimzin"
            tbx.Visible = True
        ElseIf lbTel9.Text = "180" Then
            lbTel9.Text = "181"
            tb4.Text = "geheimzinn"
            tbx.Visible = True
        ElseIf lbTel9.Text = "203" Then
            lbTel9.Text = "200"
            tb5.Text = "achtervolgen"
            goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel10.Text = "20" Then
            lbTel10.Text = "21"
            tb1.Text = "verbeterin"
            tbx.Visible = True
        ElseIf lbTel10.Text = "40" Then
            lbTel10.Text = "41"
            tb2.Text = "vluchtelin"
            tbx.Visible = True
        ElseIf lbTel10.Text = "43" Then
            lbTel10.Text = "51"
            tb2.Text = "vluchtelingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "80" Then
            lbTel10.Text = "81"
            tb4.Text = "plattegron"
            tbx.Visible = True
        ElseIf lbTel10.Text = "83" Then
            lbTel10.Text = "91"
            tb4.Text = "plattegronden"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "102" Then
            lbTel10.Text = "103"
            tb5.Text = "zaterdagavon"
            tbx.Visible = True
        ElseIf lbTel10.Text = "113" Then
            lbTel10.Text = "114"
            tb1.Text = "zon"
            tbx.Visible = True
        ElseIf lbTel10.Text = "117" Then
            lbTel10.Text = "118"
            tb1.Text = "zondagn"
            tbx.Visible = True
        ElseIf lbTel10.Text = "135" Then
            lbTel10.Text = "136"
            tb2.Text = "herin"
            tbx.Visible = True
        ElseIf lbTel10.Text = "136" Then
            lbTel10.Text = "137"
            tb2.Text = "herinn"
            tbx.Visible = True
        ElseIf lbTel10.Text = "140" Then
            lbTel10.Text = "141"
            tb2.Text = "herinnerin"
            tbx.Visible = True
        ElseIf lbTel10.Text = "143" Then
            lbTel10.Text = "151"
            tb2.Text = "herinneringen"
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "163" Then
            lbTel10.Text = "164"
            tb3.Text = "teleurstellin"
            tbx.Visible = True
        ElseIf lbTel10.Text = "166" Then
            lbTel10.Text = "171"
            tb3.Text = "teleurstellingen"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel10.Text = "173" Then
            lbTel10.Text = "174"
            tb4.Text = "lan"
            tbx.Visible = True
        ElseIf lbTel10.Text = "182" Then
            lbTel10.Text = "183"
            tb4.Text = "langzamerhan"
            tbx.Visible = True
        ElseIf lbTel10.Text = "199" Then
            lbTel10.Text = "201"
            tb5.Text = "mededelin"
            tbx.Visible = True
        ElseIf lbTel10.Text = "203" Then
            lbTel10.Text = "204"
            tb5.Text = "mededelingen"
            tbx.Visible = True

        Else
            fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same first-match scheme as the n handler, but with far fewer entries and only the
    ''' counters lbTel4, lbTel6, lbTel8 and lbTel10. Any value not listed here, including the ones
    ''' the n handler accepts, falls through to the error marks.
    ''' </summary>
    Private Sub p_Click(sender As Object, e As EventArgs) Handles p.Click
        ' Two clicks on p from "176" take lbTel4 to "177" and then "178", with tb4 showing
        ' "aardap" and then "aardapp". The n handler later completes "aardappelen" once lbTel4
        ' reads "181".
        If lbTel4.Text = "176" Then
            lbTel4.Text = "177"
            tb4.Text = "aardap"
            tbx.Visible = True
        ElseIf lbTel4.Text = "177" Then
            lbTel4.Text = "178"
            tb4.Text = "aardapp"
            tbx.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "192"
            tb5.Text = "p"
            tbx.Visible = True

        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            tb4.Text = "p"
            tbx.Visible = True

        ElseIf lbTel8.Text = "176" Then
            lbTel8.Text = "177"
            tb4.Text = "aardap"
            tbx.Visible = True
        ElseIf lbTel8.Text = "177" Then
            lbTel8.Text = "178"
            tb4.Text = "aardapp"
            tbx.Visible = True
        ElseIf lbTel8.Text = "191" Then
            lbTel8.Text = "192"
            tb5.Text = "p"
            tbx.Visible = True

        ElseIf lbTel10.Text = "71" Then
            lbTel10.Text = "72"
            tb4.Text = "p"
            tbx.Visible = True

        Else
            fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub

End Class
