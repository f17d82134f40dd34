' Handles the answer buttons and side panels of an exercise form whose progress is kept as text in
' the labels lbTel1 to lbTel5. Each digit or plus click tests those labels in order, lbTel1 first,
' against the steps that expect that button. On the first match it writes the answer into one
' answer field, advances that label and shows a success marker. Otherwise it shows the error
' markers and leaves every label unchanged. The name-entry handler is the one place here that
' resets lbTel1, and the other handlers toggle panels, open a web page or start a report process.
Partial Public Class maalplus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts 8 at the steps listed below. The If/ElseIf chain stops at the first true test, so
    ''' when two labels both hold a listed value, the one tested earlier decides: lbTel1 = "8" wins
    ''' even if lbTel4 also holds "3". Every accepted step shows goedx plus one step-specific
    ''' marker.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "8" Then
            ' The counter jumps from 8 to 11 rather than to 9. The same jump of three happens at
            ' lbTel1 38 to 41 and lbTel3 48 to 51, so the skipped values are never reached from
            ' these branches.
            lbTel1.Text = "11"
            e2.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            fac3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            fac3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "41"
            e2.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            e2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            e3.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            fac2.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            fac4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
            t2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            e1.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            fac3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "51"
            e2.Text = "8"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            ' From here the lbTel4 steps apply, reached only when lbTel1, lbTel2 and lbTel3 all
            ' failed to match.
            lbTel4.Text = "4"
            e1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            e0.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            lbTel4.Text = "102"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "110" Then
            lbTel4.Text = "111"
            fac5.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            fac1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "170" Then
            lbTel4.Text = "171"
            fac5.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "109" Then
            lbTel4.Text = "110"
            e2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "129" Then
            lbTel4.Text = "130"
            e2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "149" Then
            lbTel4.Text = "150"
            e2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            fac1x.Text = "8"
            fac1a.Text = "8"
            picG1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            fac1x.Text = "8"
            fac5a.Text = "8"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            fac1x.Text = "8"
            fac8a.Text = "8"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            fac1x.Text = "8"
            fac16a.Text = "8"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            fac1x.Text = "8"
            fac20a.Text = "8"
            picG1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Klik8_Click, for the digit 9. Where one label's steps need both digits, the
    ''' two handlers pass the step back and forth: lbTel3 at 81 takes an 8 and gives 82, then at 82
    ''' takes a 9 and gives 83.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            ' lbTel1 trace: a 9 at 14 fills e1 and gives 15, then an 8 at 15 in Klik8_Click fills
            ' fac3 and gives 16.
            lbTel1.Text = "15"
            e1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "96"
            fac3.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            e1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            e0.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59"
            e2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            e3.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            e2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            e3.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            fac4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            fac3.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            fac3.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            fac5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lbTel4.Text = "142"
            fac1.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "150" Then
            lbTel4.Text = "151"
            fac5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            e2.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "70"
            e2.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            fac1x.Text = "9"
            fac3a.Text = "9"
            picG1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            fac1x.Text = "9"
            fac18a.Text = "9"
            picG1.Visible = True
            goedx.Visible = True
        Else
            ' Same wrong-answer handling as in Klik8_Click: markers shown, labels untouched.
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Ten has its own button. At every step listed here it lands in fac3 and shows goed1.
    ''' </summary>
    Private Sub Klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik10.Click
        If lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            fac3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            fac3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            fac3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts the plus sign, which is always written into maal2.
    ''' </summary>
    Private Sub Klikplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klikplus.Click
        ' lbTel2 expects + every ten steps, at 5, 15 and so on up to 95, and marks each with
        ' goed1.
        If lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            maal2.Text = "+"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "87"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "106" Then
            lbTel4.Text = "107"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "126" Then
            lbTel4.Text = "127"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "146" Then
            lbTel4.Text = "147"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "166" Then
            lbTel4.Text = "167"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "186" Then
            lbTel4.Text = "187"
            maal2.Text = "+"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Minus is not accepted at any step: the click only shows the error markers and changes no
    ''' label.
    ''' </summary>
    Private Sub Klikmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klikmin.Click
        fout1.Visible = True
        fout1a.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' As with minus, times is never a correct answer here.
    ''' </summary>
    Private Sub Klikmaal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klikmaal.Click
        fout1.Visible = True
        fout1a.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' As with minus, division is never a correct answer here.
    ''' </summary>
    Private Sub Klikdeel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klikdeel.Click
        fout1.Visible = True
        fout1a.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the author panel together with its close button. btSluiten_Click_1 hides both again,
    ''' so the two stay paired.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' Checks the entered names before exercising. On success it hides the name panels and sets
    ''' lbTel1 to "1+", a value no digit or plus branch in this file tests for, so those handlers
    ''' start matching from lbTel2 onward. On failure only the hint Raad and btOK appear.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Each comparison is an exact, case-sensitive match, so only the listed spellings are
        ' refused. Because And is used rather than AndAlso, every test is evaluated. The family
        ' name tbFam only has to be non-empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And _
            tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And _
            tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And _
           tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And _
           tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" _
            And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" _
            And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" _
            And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" _
            And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" _
            And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            lbTel1.Text = "1+"

            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' The name panels stay open, so the user must correct the input and click again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Dismisses the hint. Focus moves to tbFam only when a first name was typed; with an empty
    ''' first name, focus is left where it was.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is read from tbCyrono at click time. webstek_Click does the same, so
        ' changes must be made in both handlers.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the web panel and its button; the browser control gets no stop call.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Opens whatever address tbCyrono holds when clicked and shows the panel that
    ''' btCyronoStop_Click hides.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap with each other, and uit and aan swap the same way. After either click
    ''' exactly one control of each pair is visible, provided the pair started that way.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Reverses btAan_Click, restoring the other control of each pair.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Starts the process configured on the ProcessRapport component; nothing here waits for it or
    ''' reads its result.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub
End Class
