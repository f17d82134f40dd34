' Handles clicks on the ten controls lb1 to lb10 by reading the codes held in lbTel1.Text and
' lbTel2.Text and showing the matching sentence as a question, with the opening verb in raad3a and
' the rest, ending in "?", in raad3b. Each handler tests lbTel1 first and turns to lbTel2 only
' when none of its lbTel1 codes matched. Every matching branch hides picx and picy, shows fout0
' and foutx, and writes the texts. A few branches also place raad3c for a trailing word. This file
' only reads the two code labels, and when neither holds a code the clicked handler knows, the
' click changes nothing.
Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps lbTel1 codes "1", "101" and "102" and lbTel2 codes "1", "101", "201" and "202" to one
    ''' fixed pair of texts each. Example: with lbTel1.Text = "7" and lbTel2.Text = "201", all three
    ''' lbTel1 tests fail, the lbTel2 tests for "1" and "101" fail, and the "201" branch shows
    ''' "Vindt" and "broer ?".
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' Matching is exact equality of strings, not of numbers, so a label holding "01" or "1 "
        ' does not match "1" and the click falls through to the lbTel2 tests.
        If lbTel1.Text = "1" Then
            ' The same block of visibility changes opens every branch in this file: picx and picy
            ' are hidden and fout0 is shown. The order among these assignments does not change the
            ' final state of the form.
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' The verb is stored already capitalised and already conjugated, and no grammar is
            ' computed in code. "Brandden" goes to raad3a and the subject "onze kachels ?" goes to
            ' raad3b, so the two labels read together as one question.
            raad3a.Text = "Brandden"
            raad3b.Text = "onze kachels ?"

            ' foutx is made visible only after both texts have been written, and it closes every
            ' matching branch in the same way.
            foutx.Visible = True

        ElseIf lbTel1.Text = "101" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kijkt"
            raad3b.Text = "Veerle ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "102" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Antwoordt"
            raad3b.Text = "ze ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Rustten"
            raad3b.Text = "we ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "101" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Raakten"
            raad3b.Text = "twee mensen ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "201" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vindt"
            raad3b.Text = "broer ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "202" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Werkt"
            raad3b.Text = "zus ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests five lbTel1 codes ("11", "12", "111", "112", "113") and four lbTel2 codes ("11",
    ''' "111", "211", "212"). Every code tested in handler lbN has N minus 1 as its tens digit, for
    ''' example 1 here and 0 in lb1_Click. As a result, a given value in one label is answered by at
    ''' most one of the ten handlers.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "11" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Begreep"
            raad3b.Text = "Karel ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kende"
            raad3b.Text = "zijn vriend ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "111" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Weet"
            raad3b.Text = "je ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "112" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' This sentence ends with a detached particle, so raad3c receives "aan" and is moved
            ' to sit after raad3b's text. The x value is fixed per sentence and tracks the width
            ' of raad3b: 729 for "de torenklok" here, against 633 for the short "die" in
            ' lb8_Click. The y value is 571 in every branch that moves raad3c. Branches that do
            ' not touch raad3c leave its text and location as they were.
            raad3c.Location = New Point(729, 571)
            raad3a.Text = "Wijst"
            raad3b.Text = "de torenklok"
            raad3c.Text = "aan ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "113" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vraagt"
            raad3b.Text = "Petra ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Schrobde"
            raad3b.Text = "moeder ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "111" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Haastten"
            raad3b.Text = "de broertjes ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "211" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Lachen"
            raad3b.Text = "de kinderen ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "212" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vertelt"
            raad3b.Text = "de juf ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests five codes on each label. Example of the lbTel1 priority: with lbTel1.Text = "21" and
    ''' lbTel2.Text = "22", this handler shows "Vochten" and "de jongens ?" and never reaches the
    ''' "Pochen" branch for lbTel2 "22".
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "21" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vochten"
            raad3b.Text = "de jongens ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "22" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kregen"
            raad3b.Text = "de jongens ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "121" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' The verb string is taken literally, so the correct inverted form must be written
            ' into the branch itself. Here it is "Betaal" rather than "Betaalt" because "je"
            ' follows the verb, and a typo in a branch string is shown as is.
            raad3a.Text = "Betaal"
            raad3b.Text = "je ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "122" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Krijg"
            raad3b.Text = "je ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "123" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Zegt"
            raad3b.Text = "de winkelier ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "21" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Winnen"
            raad3b.Text = "wij ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Pochen"
            raad3b.Text = "de supporters ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "121" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Zuchten"
            raad3b.Text = "enkele kinderen ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "221" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kocht"
            raad3b.Text = "je ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "222" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Schonk"
            raad3b.Text = "je ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests six codes on each label, "31" to "33" and "131" to "133" on lbTel1, and "31", "32",
    ''' "131", "132", "231" and "232" on lbTel2. All twelve branches write only raad3a and raad3b.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "31" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' With lbTel1.Text = "31" the first test matches, so the question reads "Doet"
            ' followed by "die ?" regardless of lbTel2.
            raad3a.Text = "Doet"
            raad3b.Text = "die ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "32" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Verdient"
            raad3b.Text = "die ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "33" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vind"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "131" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Tel"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "132" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Beginnen"
            raad3b.Text = "jullie ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "133" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Fluit"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kleedden"
            raad3b.Text = "jullie ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "32" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vroor"
            raad3b.Text = "het ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "131" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Snapte"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "132" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Verstrekte"
            raad3b.Text = "de juf ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "231" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Bedelde"
            raad3b.Text = "die man ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "232" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Zwierf"
            raad3b.Text = "hij ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Has the longest lbTel1 list in the file, seven codes: "41" to "44" and "141" to "143". The
    ''' lbTel2 list has five: "41", "141", "142", "241" and "242".
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "41" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Lacht"
            raad3b.Text = "iedereen ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "42" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Juicht"
            raad3b.Text = "iedereen ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' "Danst" and "Zingt" both pair with "de clown ?", so codes "43" and "44" differ only
            ' in the verb that raad3a receives.
            raad3a.Text = "Danst"
            raad3b.Text = "de clown ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "44" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Zingt"
            raad3b.Text = "de clown ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "141" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Dacht"
            raad3b.Text = "jij ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "142" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vermoedde"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "143" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Deed"
            raad3b.Text = "hij ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Bood"
            raad3b.Text = "oom ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "141" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Herinner"
            raad3b.Text = "jij ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "142" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Misten"
            raad3b.Text = "wij ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "241" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Sluit"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "242" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Blaft"
            raad3b.Text = "de hond ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests three lbTel1 codes ("51", "52", "151") and five lbTel2 codes ("51", "151", "152",
    ''' "251", "252"). The one branch with a trailing particle is lbTel2 "251".
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "51" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vertelt"
            raad3b.Text = "opa ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "52" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Geloof"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "151" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Sneed"
            raad3b.Text = "kleine Wim ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Gaf"
            raad3b.Text = "de gangster ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "151" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vindt"
            raad3b.Text = "Johan ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "152" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Gaat"
            raad3b.Text = "zijn klas ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "251" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' Places raad3c for the particle "uit" after "de vissers". Its x value of 708 is a
            ' little less than the 729 used for the longer "de torenklok" in lb2_Click.
            raad3c.Location = New Point(708, 571)
            raad3a.Text = "Wierpen"
            raad3b.Text = "de vissers"
            raad3c.Text = "uit ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "252" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vingen"
            raad3b.Text = "ze ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests four lbTel1 codes ("61", "62", "161", "162") and five lbTel2 codes ("61", "62", "161",
    ''' "261", "262"). No branch here moves raad3c.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "61" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Roept"
            raad3b.Text = "iemand ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "62" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Stapt"
            raad3b.Text = "de sint ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "161" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Versmaadt"
            raad3b.Text = "die ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "162" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Mist"
            raad3b.Text = "die ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "61" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Droomde"
            raad3b.Text = "jij ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "62" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Begint"
            raad3b.Text = "die reis ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "161" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Zong"
            raad3b.Text = "die ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "261" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "At"
            raad3b.Text = "Joris ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "262" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kreeg"
            raad3b.Text = "hij ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lbTel1 is tested for only two codes, "71" and "171", while lbTel2 is tested for six: "71",
    ''' "72", "171", "172", "271" and "272".
    ''' </summary>
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "71" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Zaten"
            raad3b.Text = "jullie ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "171" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Luisterden"
            raad3b.Text = "jullie ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "71" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Blijven"
            raad3b.Text = "de kleuters ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "72" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Schijnt"
            raad3b.Text = "de zon ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "171" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Wachtte"
            raad3b.Text = "pa ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "172" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' raad3b holds only "die" here, so raad3c is placed much further left, at x = 633, to
            ' follow the short text with "uit ?".
            raad3c.Location = New Point(633, 571)
            raad3a.Text = "Blies"
            raad3b.Text = "die"
            raad3c.Text = "uit ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "271" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Deelde"
            raad3b.Text = "broertje ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "272" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Huilde"
            raad3b.Text = "die ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests two lbTel1 codes ("81", "181") and four lbTel2 codes ("81", "181", "281", "282"). The
    ''' lbTel2 "81" branch reuses the verb "Vochten" from lb3_Click, but with a different subject.
    ''' </summary>
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "81" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Trof"
            raad3b.Text = "zijn pijl ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "181" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vroeg"
            raad3b.Text = "Jan ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "81" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Vochten"
            raad3b.Text = "die bengels ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "181" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Leden"
            raad3b.Text = "veel mensen ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "281" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Landde"
            raad3b.Text = "het vliegtuig ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "282" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Kwam"
            raad3b.Text = "dat ?"

            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Tests three lbTel1 codes ("91", "92", "191") and six lbTel2 codes ("91", "92", "191", "192",
    ''' "291", "292"). It is the only handler with two raad3c branches, one on each label.
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "91" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' The particle "aan" follows "mijn neef", which is placed at x = 703.
            raad3c.Location = New Point(703, 571)
            raad3a.Text = "Belde"
            raad3b.Text = "mijn neef"
            raad3c.Text = "aan ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "92" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Stopte"
            raad3b.Text = "ik ?"

            foutx.Visible = True

        ElseIf lbTel1.Text = "191" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Floten"
            raad3b.Text = "die kinderen ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "91" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' Reached for lbTel2 "91" only when lbTel1 holds none of "91", "92" or "191".
            raad3a.Text = "Omhelst"
            raad3b.Text = "de kleuter ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "92" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Glimlacht"
            raad3b.Text = "die ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "191" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Beweerden"
            raad3b.Text = "de jagers ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "192" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Schoten"
            raad3b.Text = "ze ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "291" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            raad3a.Text = "Begrijpt"
            raad3b.Text = "mijn vriendin ?"

            foutx.Visible = True

        ElseIf lbTel2.Text = "292" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True

            ' The particle "uit" follows "mijn broer" at x = 706. This is three more than for
            ' "mijn neef" above, matching the one extra character in raad3b.
            raad3c.Location = New Point(706, 571)
            raad3a.Text = "Legt"
            raad3b.Text = "mijn broer"
            raad3c.Text = "uit ?"

            foutx.Visible = True
        End If

    End Sub


End Class
