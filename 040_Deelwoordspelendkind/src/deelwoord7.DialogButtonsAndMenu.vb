' Handles the form's buttons and menu items. btSluit_Click checks the typed names before hiding
' the name panels and moving infopanel. If the check fails, it shows Raad and btOK, and btOK_Click
' hides them again. The mn1–mn4 items pick which of the four lbTel labels carries the "1+" mark.
' Several handlers re-enable Timer80 after a panel closes or the aan/uit toggle changes. mnStop
' and btStop end the program.
Partial Public Class deelwoord7
    Inherits System.Windows.Forms.Form

    Private Sub btSluit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Each comparison is exact and case-sensitive, which is why both "zot" and "Zot" are
        ' listed. "ZOT" or a name with a trailing space passes. tbFam only has to be non-empty.
        If Not tbNaam.Text = "" And Not tbNaam.Text = "zot" And Not tbNaam.Text = "gek" And Not tbNaam.Text = "ezel" And Not tbNaam.Text = "x" And Not tbNaam.Text = "nar" And Not tbNaam.Text = "domoor" And Not tbNaam.Text = "dommerik" And Not tbNaam.Text = "Zot" And Not tbNaam.Text = "Gek" And Not tbNaam.Text = "Ezel" And Not tbNaam.Text = "Nar" And Not tbNaam.Text = "Domoor" And Not tbNaam.Text = "Dommerik" And Not tbNaam.Text = "xxx" And Not tbNaam.Text = "clown" And Not tbNaam.Text = "Clown" And Not tbNaam.Text = "kwibus" And Not tbNaam.Text = "Kwibus" And Not tbNaam.Text = "aap" And Not tbNaam.Text = "Aap" And Not tbNaam.Text = "kalf" And Not tbNaam.Text = "Kalf" And Not tbNaam.Text = "koe" And Not tbNaam.Text = "Koe" And Not tbNaam.Text = "geit" And Not tbNaam.Text = "Geit" And Not tbFam.Text = "" And Not tbFam.Text = "" Then

            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            infopanel.Location = New Point(213, 81)
            ' The form starts in the same label state that mn1_Click sets.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text + " !"

        Else

            ' On empty or rejected input, naampanel stays visible and btOK is shown so the user
            ' can dismiss Raad.
            btOK.Visible = True
            Raad.Visible = True
        End If

    End Sub

    Private Sub btOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when tbNaam already has text.
        If Not tbNaam.Text = "" Then
            tbFam.Focus()
        End If

    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The page opened is whatever address tbCyrono holds. webstek_Click does the same.
        Cyrono.Navigate(tbCyrono.Text)
        ' btCyronoStop is shown together with webpanel, and btCyronoStop_Click hides both again.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        ' Timer80 is also re-enabled in btAan_Click, btUit_Click and btgesloten_Click.
        Timer80.Enabled = True
    End Sub
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Each toggle click swaps both pairs, so btUit shows with uit and btAan shows with aan,
        ' one pair at a time.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        ' uitleg and auteurspanel open together, and btgesloten_Click closes them together.
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Runs the process that the ProcessRapport component is set up to start.
        ProcessRapport.Start()
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Each of mn1–mn4 puts "1+" on one lbTel label and "0" on the other three, so exactly one
        ' label is marked.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
