' Checks each letter typed into tb4 against the one letter expected at the current step. The step
' is the text held in the labels lbTel3 and lbTel4, and every key it is compared with ends in 4. A
' correct letter moves the label on in one of two ways. It either jumps to the next multiple of
' ten and shows goedx with goed3 or goed4, or it adds one and hands input to tb5. A wrong letter
' keeps the step, clears tb4, puts the expected letter in woord1 and shows fout4 and foutx. When
' neither label holds a listed key, the handler only enables Timer80.
Partial Public Class plaatjesdictee_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to tb4, including the change caused when a wrong letter is wiped below,
    ''' so it re-enters once per wrong letter with tb4 empty; every branch needs either the exact
    ''' expected letter or non-empty text, so that empty pass matches nothing.
    ''' </summary>
    Private Sub tb4TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb4.TextChanged
        ' Enabled before any test, so keystrokes that match no step, and the empty re-entry after
        ' a wrong letter, still leave Timer80 running.
        Timer80.Enabled = True
        ' The lbTel3 steps are tested first, and while lbTel3 holds one of its keys no lbTel4
        ' branch is reached. Each key has a right-letter and a wrong-letter branch; for example
        ' with lbTel3 at "64", typing "r" sets it to "70". This handler never writes a value
        ' ending in 4, so the next lbTel3 check applies only after that label's text is changed
        ' elsewhere.
        If lbTel3.Text = "64" And tb4.Text = "r" Then
            lbTel3.Text = "70"
            tb4.BackColor = Color.LemonChiffon
            ' Emptying woord1 removes any letter a previous wrong attempt placed there.
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            ' Clearing tb4 raises TextChanged again with empty text; that second pass only
            ' re-enables Timer80.
            tb4.Text = ""
            ' Shows the letter that was expected, here "r" for step "64".
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel3.Text = "74" And tb4.Text = "r" Then
            lbTel3.Text = "80"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel3.Text = "84" And tb4.Text = "s" Then
            lbTel3.Text = "90"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" And tb4.Text <> "s" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "s"
            foutx.Visible = True
        ElseIf lbTel3.Text = "94" And tb4.Text = "r" Then
            lbTel3.Text = "100"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel3.Text = "114" And tb4.Text = "t" Then
            lbTel3.Text = "120"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "114" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel3.Text = "124" And tb4.Text = "k" Then
            lbTel3.Text = "130"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "124" And tb4.Text <> "k" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "k"
            foutx.Visible = True
        ElseIf lbTel3.Text = "134" And tb4.Text = "r" Then
            lbTel3.Text = "140"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "134" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel3.Text = "144" And tb4.Text = "f" Then
            lbTel3.Text = "150"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "144" And tb4.Text <> "f" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "f"
            foutx.Visible = True
        ElseIf lbTel3.Text = "164" And tb4.Text = "w" Then
            lbTel3.Text = "170"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "164" And tb4.Text <> "w" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "w"
            foutx.Visible = True
        ElseIf lbTel3.Text = "174" And tb4.Text = "t" Then
            lbTel3.Text = "180"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "174" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel3.Text = "184" And tb4.Text = "t" Then
            lbTel3.Text = "190"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "184" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel3.Text = "194" And tb4.Text = "s" Then
            lbTel3.Text = "200"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "194" And tb4.Text <> "s" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "s"
            foutx.Visible = True



        ElseIf lbTel4.Text = "4" And tb4.Text = "a" Then
            lbTel4.Text = "5"
            tb4.BackColor = Color.LemonChiffon
            ' tb5 is coloured and focused so the next keystroke lands there; fout4 and raad3 are
            ' hidden only in these add-one branches, not in the branches that jump to a multiple
            ' of ten.
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "4" And tb4.Text <> "a" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "t" Then
            lbTel4.Text = "20"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel4.Text = "24" And tb4.Text = "l" Then
            lbTel4.Text = "30"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" And tb4.Text <> "l" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "l"
            foutx.Visible = True
        ElseIf lbTel4.Text = "34" And tb4.Text = "t" Then
            ' Add-one step: "34" with "t" becomes "35" rather than "40", and input passes to tb5.
            lbTel4.Text = "35"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "34" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel4.Text = "44" And tb4.Text = "i" Then
            lbTel4.Text = "45"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "44" And tb4.Text <> "i" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel4.Text = "54" And tb4.Text = "d" Then
            lbTel4.Text = "60"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" And tb4.Text <> "d" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "d"
            foutx.Visible = True
        ElseIf lbTel4.Text = "64" And tb4.Text = "r" Then
            lbTel4.Text = "65"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "64" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "74" And tb4.Text = "p" Then
            ' "74" with "p" becomes "80"; compare "64" with "r" just above, which becomes "65" and
            ' hands over to tb5 instead.
            lbTel4.Text = "80"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" And tb4.Text <> "p" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "p"
            foutx.Visible = True
        ElseIf lbTel4.Text = "84" And tb4.Text = "t" Then
            lbTel4.Text = "90"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel4.Text = "94" And tb4.Text = "e" Then
            lbTel4.Text = "95"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "94" And tb4.Text <> "e" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "e"
            foutx.Visible = True
        ElseIf lbTel4.Text = "104" And tb4.Text = "a" Then
            lbTel4.Text = "105"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "104" And tb4.Text <> "a" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "a"
            foutx.Visible = True
        ElseIf lbTel4.Text = "114" And tb4.Text = "s" Then
            lbTel4.Text = "120"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "114" And tb4.Text <> "s" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "s"
            foutx.Visible = True
        ElseIf lbTel4.Text = "124" And tb4.Text = "i" Then
            lbTel4.Text = "125"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "124" And tb4.Text <> "i" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "i"
            foutx.Visible = True
        ElseIf lbTel4.Text = "134" And tb4.Text = "r" Then
            lbTel4.Text = "135"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "134" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "144" And tb4.Text = "t" Then
            lbTel4.Text = "150"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "144" And tb4.Text <> "t" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "t"
            foutx.Visible = True
        ElseIf lbTel4.Text = "154" And tb4.Text = "k" Then
            lbTel4.Text = "160"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "154" And tb4.Text <> "k" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "k"
            foutx.Visible = True
        ElseIf lbTel4.Text = "164" And tb4.Text = "g" Then
            lbTel4.Text = "170"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "164" And tb4.Text <> "g" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "g"
            foutx.Visible = True
        ElseIf lbTel4.Text = "174" And tb4.Text = "d" Then
            lbTel4.Text = "180"
            tb4.BackColor = Color.LemonChiffon
            woord1.Text = ""
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "174" And tb4.Text <> "d" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "d"
            foutx.Visible = True
        ElseIf lbTel4.Text = "184" And tb4.Text = "r" Then
            lbTel4.Text = "185"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "184" And tb4.Text <> "r" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "r"
            foutx.Visible = True
        ElseIf lbTel4.Text = "194" And tb4.Text = "o" Then
            ' Last key in the chain: "194" with "o" becomes "195" and passes input to tb5. A label
            ' value outside all listed keys makes the whole chain fall through.
            lbTel4.Text = "195"
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LightYellow
            tb5.Focus()
            woord1.Text = ""
            fout4.Visible = False
            raad3.Visible = False
        ElseIf lbTel4.Text = "194" And tb4.Text <> "o" And tb4.Text <> "" Then
            fout4.Visible = True
            tb4.Text = ""
            woord1.Text = "o"
            foutx.Visible = True


        End If

    End Sub

End Class
