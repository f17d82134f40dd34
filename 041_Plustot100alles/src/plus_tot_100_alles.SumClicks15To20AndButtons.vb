' Handles clicks on the answer labels lb15 to lb20 of a sums exercise, and also runs the name
' entry panel, the author and web panels, a sound toggle, the report launcher and the exercise
' menu. Each answer label is right for exactly two of the four steps held in lbTel11. From the
' filled texts, step "1" collects sums of 45, "2" sums of 54, "3" sums of 56 and "4" sums of 65. A
' correct click writes the sum into the label, colours it aqua and red, and shows goed3 and goedx.
' A wrong click shows fout1 and foutx. Clicking a label that is already filled shows only raadx,
' so a label is scored once.
Partial Public Class plus_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' lb15 is accepted on step "1" as 38+7 and on step "4" as 58+7. For example, with lbTel11 at
    ''' "4" the label becomes "58+7  =  65", while "2" or "3" counts as wrong.
    ''' </summary>
    Private Sub lb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        ' The test compares the exact text written below, double spaces included, so any change to
        ' those strings must be made here too.
        If lb15.Text = "38+7  =  45" Or lb15.Text = "58+7  =  65" Then
            raadx.Visible = True
        Else
            If lbTel11.Text = "1" Then
                lb15.Text = "38+7  =  45"
                lb15.BackColor = Color.Aqua
                lb15.ForeColor = Color.Red
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel11.Text = "4" Then
                    lb15.Text = "58+7  =  65"
                    lb15.BackColor = Color.Aqua
                    lb15.ForeColor = Color.Red
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' lb16 is right on step "2" (6+48) and step "3" (48+8).
    ''' </summary>
    Private Sub lb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        If lb16.Text = "6+48  =  54" Or lb16.Text = "48+8  =  56" Then
            raadx.Visible = True
        Else
            If lbTel11.Text = "2" Then
                lb16.Text = "6+48  =  54"
                lb16.BackColor = Color.Aqua
                lb16.ForeColor = Color.Red
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel11.Text = "3" Then
                    lb16.Text = "48+8  =  56"
                    lb16.BackColor = Color.Aqua
                    lb16.ForeColor = Color.Red
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' lb17 is right on step "2" (35+19) and step "3" (9+47).
    ''' </summary>
    Private Sub lb17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17.Click
        If lb17.Text = "35+19  =  54" Or lb17.Text = "9+47  =  56" Then
            raadx.Visible = True
        Else
            If lbTel11.Text = "2" Then
                lb17.Text = "35+19  =  54"
                lb17.BackColor = Color.Aqua
                lb17.ForeColor = Color.Red
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel11.Text = "3" Then
                    lb17.Text = "9+47  =  56"
                    lb17.BackColor = Color.Aqua
                    lb17.ForeColor = Color.Red
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' lb18 is right on step "2" (20+34) and step "4" (9+56).
    ''' </summary>
    Private Sub lb18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18.Click
        If lb18.Text = "20+34  =  54" Or lb18.Text = "9+56  =  65" Then
            raadx.Visible = True
        Else
            If lbTel11.Text = "2" Then
                lb18.Text = "20+34  =  54"
                lb18.BackColor = Color.Aqua
                lb18.ForeColor = Color.Red
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel11.Text = "4" Then
                    lb18.Text = "9+56  =  65"
                    lb18.BackColor = Color.Aqua
                    lb18.ForeColor = Color.Red
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' lb19 is right on step "1" (9+36) and step "3" (27+29).
    ''' </summary>
    Private Sub lb19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19.Click
        If lb19.Text = "9+36  =  45" Or lb19.Text = "27+29  =  56" Then
            raadx.Visible = True
        Else
            If lbTel11.Text = "1" Then
                lb19.Text = "9+36  =  45"
                lb19.BackColor = Color.Aqua
                lb19.ForeColor = Color.Red
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel11.Text = "3" Then
                    lb19.Text = "27+29  =  56"
                    lb19.BackColor = Color.Aqua
                    lb19.ForeColor = Color.Red
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' lb20 is right on step "1" (27+18) and step "4" (38+27).
    ''' </summary>
    Private Sub lb20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20.Click
        If lb20.Text = "27+18  =  45" Or lb20.Text = "38+27  =  65" Then
            raadx.Visible = True
        Else
            If lbTel11.Text = "1" Then
                lb20.Text = "27+18  =  45"
                lb20.BackColor = Color.Aqua
                lb20.ForeColor = Color.Red
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel11.Text = "4" Then
                    lb20.Text = "38+27  =  65"
                    lb20.BackColor = Color.Aqua
                    lb20.ForeColor = Color.Red
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' mnAuteur and btSluiten are a pair: one shows the author panel with its close button, the
    ''' other hides both.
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
    ''' The first name must be non-empty and must not match any listed word, and the family name
    ''' must be non-empty. The string comparisons are exact and case-sensitive, so only the
    ''' spellings listed here are refused.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And
            tbNaam.Text <> "zot" And
            tbNaam.Text <> "gek" And
            tbNaam.Text <> "ezel" And
            tbNaam.Text <> "x" And
            tbNaam.Text <> "nar" And
            tbNaam.Text <> "domoor" And
            tbNaam.Text <> "dommerik" And
            tbNaam.Text <> "Zot" And
            tbNaam.Text <> "Gek" And
            tbNaam.Text <> "Ezel" And
            tbNaam.Text <> "Nar" And
            tbNaam.Text <> "Domoor" And
            tbNaam.Text <> "Dommerik" And
            tbNaam.Text <> "xxx" And
            tbNaam.Text <> "clown" And
            tbNaam.Text <> "Clown" And
            tbNaam.Text <> "kwibus" And
            tbNaam.Text <> "Kwibus" And
            tbNaam.Text <> "aap" And
            tbNaam.Text <> "Aap" And
            tbNaam.Text <> "kalf" And
            tbNaam.Text <> "Kalf" And
            tbNaam.Text <> "koe" And
            tbNaam.Text <> "Koe" And
            tbNaam.Text <> "geit" And
            tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False


            ' Setting lbTel1 to "1+" starts exercise 1 just as mn1 does, but the other counters
            ' are left as they are.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' On refusal, the Raad message and btOK stay visible until btOK_Click hides them.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family name box only when a first name was given.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The Navigate call below returns before the page has loaded, so the panel is shown first.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' Navigate does not wait for the page, so the panel is shown before loading finishes. The
        ' address is whatever text tbCyrono holds.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub
    ''' <summary>
    ''' webstek opens the same page and panel as the mnWebstek menu item.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' btAan and btUit swap places, so exactly one button and one of the images uit and aan are
    ''' visible at a time.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub
    ''' <summary>
    ''' This starts whatever program the ProcessRapport component is set up with and does not wait
    ''' for it to exit.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub
    ''' <summary>
    ''' Menu item N sets its counter lbTelN to "1+", which Timer100 reads as the start of exercise
    ''' N, and the other counters to "0".
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click, mn8.Click, mn9.Click, mn10.Click, mn11.Click
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7, mn8, mn9, mn10, mn11}
        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9, lbTel10, lbTel11}
        ' Index i pairs menu(i) with tellers(i), so both arrays must keep the same order. For
        ' example, clicking mn3 sets lbTel3 to "1+" and the ten other counters to "0".
        For i As Integer = 0 To 10
            tellers(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub
    ''' <summary>
    ''' The End statement stops the whole application at once, without raising the form's closing
    ''' events.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub
End Class
