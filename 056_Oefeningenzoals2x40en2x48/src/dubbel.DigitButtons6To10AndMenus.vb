' Runs the digit buttons 6 to 10 of a step-by-step arithmetic drill, and the form's menus and side
' panels. Four labels, lbTel1 to lbTel4, hold the current step of four exercise sets as text. A
' menu item picks one set by setting its label to "1+" and the other three to "0". Each digit
' click walks an If/ElseIf chain that compares the labels, in the order lbTel1, lbTel3, lbTel2,
' lbTel4, against the steps where that digit is the expected answer; a match writes the digit into
' a result field, moves the label to the next step and shows the correct markers, while no match
' shows the error markers and changes no label. Because the first matching label wins, the chain
' relies on the unused labels reading "0". The other handlers check the entered name before the
' first set starts, show and hide the author and web panels, swap an on/off button pair and stop
' the program.
Partial Public Class dubbel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch is one step at which 6 is the expected answer. The lbTel1 steps come in pairs
    ''' that need two presses in a row: at "3" the 6 goes into prod1, goed1 and goedx show and the
    ''' label becomes "4"; the next 6 then goes into prod3t with goed2 and leaves "5". The same pair
    ''' pattern repeats at 43/44, 53/54, 93/94 and 163/164.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            prod1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            prod3t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            prod1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            prod3t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            prod1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            prod3t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            prod1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            prod3t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "163" Then
            lbTel1.Text = "164"
            prod1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "164" Then
            lbTel1.Text = "165"
            prod3t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            prod1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "55" Then
            ' At step "55" the answer fills fac4 instead of a product field; the same fac4 pattern
            ' occurs at "75" for 7, "95" for 8 and "65" for 9.
            lbTel3.Text = "56"
            fac4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            prod2e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            prod3t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            prod3t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "21"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            prod2e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "99" Then
            lbTel3.Text = "100"
            prod3e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39"
            e0.Text = "6"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            t0.Text = "6"
            g1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only lbTel3 and lbTel4 have steps answered with 7, so lbTel1 and lbTel2 are not tested at
    ''' all. A press of 7 while the first or second set is active always ends in the error branch.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            fac4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "59"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "98" Then
            lbTel3.Text = "99"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This handler uses the same table shape as Klik6_Click, for the digit 8. For example, lbTel1
    ''' at "13" takes an 8 into prod1 and becomes "14", where a second 8 goes into prod3t and leaves
    ''' "15".
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            prod1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            prod1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "143" Then
            lbTel1.Text = "144"
            prod1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "144" Then
            lbTel1.Text = "145"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "173" Then
            lbTel1.Text = "174"
            prod1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "174" Then
            lbTel1.Text = "175"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "194"
            prod1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "194" Then
            lbTel1.Text = "195"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            fac4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            prod2e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            prod3t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "31"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            prod2e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "71"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' These are the steps where 9 is expected. The lbTel4 branches follow on from Klik8_Click: an
    ''' 8 into e0 at "26" leaves "27", where a 9 into t0 leads to "28".
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "103" Then
            lbTel1.Text = "104"
            prod1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "104" Then
            lbTel1.Text = "105"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            prod1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "124" Then
            lbTel1.Text = "125"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            fac4.Text = "9"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "78" Then
            lbTel3.Text = "79"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21-" Then
            lbTel2.Text = "22"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The answer 10 is written as the single text value "10", so result fields receive it just
    ''' like a one-digit answer. Only lbTel1 and lbTel2 have steps for it, so this button reports an
    ''' error for the third and fourth sets.
    ''' </summary>
    Private Sub Klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik10.Click
        If lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            prod1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            prod1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "114"
            prod1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "134"
            prod1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "134" Then
            lbTel1.Text = "135"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "153" Then
            lbTel1.Text = "154"
            prod1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "154" Then
            lbTel1.Text = "155"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            t0.Text = "10"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            t0.Text = "10"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            t0.Text = "10"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            t0.Text = "10"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            t0.Text = "10"
            g1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Selects the first set. "1+" matches no branch of the digit handlers in this file, so with
    ''' this value the buttons 6 to 10 only report errors until the label reaches a numbered step.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    ''' <summary>
    ''' Zeroing lbTel1 matters here, because the digit handlers test lbTel1 before lbTel2, and any
    ''' lbTel1 step that was left over would take every press.
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    ''' <summary>
    ''' Resetting lbTel1 keeps its steps, which share texts such as "43" and "53" with lbTel3, from
    ''' being matched ahead of the third set.
    ''' </summary>
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    ''' <summary>
    ''' The fourth set is tested last in every chain, so all three other labels must read "0" for
    ''' its steps to be reached.
    ''' </summary>
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' This button gives the same immediate stop as mnStop.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    ''' <summary>
    ''' The author panel and its close button are always shown together here and hidden together by
    ''' btSluiten_Click.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' The name is accepted only when it is not empty, is none of the listed words in the spellings
    ''' given, and the family name is not empty. And evaluates every comparison, not just up to the
    ''' first false one.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' On success the name panel and its button are hidden and lbTel1 is set to "1+", which
            ' starts the first set the way mn1_Click does but leaves lbTel2 to lbTel4 untouched.
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            ' The greeting is the first name followed by " !"; for a tbNaam of "Jan", lbEv2 reads
            ' "Jan !".
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' A rejected entry shows Raad and btOK. The name panel stays open, so the fields can
            ' be corrected and btSluit pressed again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides Raad and the OK button again. When a first name was typed, the cursor moves to the
    ''' family-name box; an empty first name leaves the focus where it is.
    ''' </summary>
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads whatever address is in tbCyrono into the browser and then shows the web panel.
    ''' webstek_Click does the same.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the web panel and this button; nothing here stops or clears the browser. Opening
    ''' the panel again calls Navigate with the current tbCyrono text once more.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' The same three steps as mnWebstek_Click, so a change to one should be made to the other to
    ''' keep the menu item and this control alike.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan/btUit and aan/uit are swapped as pairs. Each press shows the opposite button and swaps
    ''' which of aan and uit is visible, so one control of each pair stays visible if one was
    ''' visible to begin with.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' This is the exact reverse of btAan_Click; pressing the two buttons in turn returns all four
    ''' controls to their earlier visibility.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start() 'de listing/rapport verschijnt nu op scherm
    End Sub

End Class
