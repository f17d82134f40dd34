' Drives the dictation exercises from counter labels lbTel1 to lbTel10, whose Text holds the
' progress as strings. The menu items mn1 to mn10 and a valid name in btSluit each select one
' exercise by setting its counter to "1+" and every other counter to "0". The letter buttons v, w
' and z look for the first counter standing at a step that expects their letter. They advance that
' counter, write the partial word into one of tb1 to tb5 and show tbx, or they show the error
' markers. btVerbeter grades the finished word from the same counters. The remaining handlers show
' and hide panels, and most of them re-enable Timer80.
Imports System.Data.SqlServerCe


Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ElseIf chain means one click advances at most one counter, the first match in this
    ''' order. Exercises k and k + 4 share the same steps and fragments; for example, lbTel4 at "54"
    ''' becomes "55" and tb3 becomes "verv", exactly as for lbTel8. Steps need not be consecutive,
    ''' because "199" jumps to "201".
    ''' </summary>
    Private Sub v_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles v.Click
        If lbTel3.Text = "133" Then
            lbTel3.Text = "134"
            tb2.Text = "onv"
            tbx.Visible = True
        ElseIf lbTel3.Text = "191" Then
            lbTel3.Text = "192"
            tb5.Text = "v"
            tbx.Visible = True
        ElseIf lbTel3.Text = "199" Then
            lbTel3.Text = "201"
            tb5.Text = "vermenigv"
            tbx.Visible = True
        ElseIf lbTel4.Text = "11+" Then
            lbTel4.Text = "12"
            tb1.Text = "v"
            tbx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            tb2.Text = "v"
            tbx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            tb3.Text = "verv"
            tbx.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "152"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel5.Text = "133" Then
            lbTel5.Text = "134"
            tb2.Text = "gev"
            tbx.Visible = True
        ElseIf lbTel5.Text = "151" Then
            lbTel5.Text = "152"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel5.Text = "197" Then
            lbTel5.Text = "198"
            tb5.Text = "achterv"
            tbx.Visible = True
        ElseIf lbTel6.Text = "11+" Then
            lbTel6.Text = "12"
            tb1.Text = "v"
            tbx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            tb2.Text = "v"
            tbx.Visible = True
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel6.Text = "100" Then
            lbTel6.Text = "101"
            tb5.Text = "zaterdagav"
            tbx.Visible = True
        ElseIf lbTel7.Text = "133" Then
            lbTel7.Text = "134"
            tb2.Text = "onv"
            tbx.Visible = True
        ElseIf lbTel7.Text = "191" Then
            lbTel7.Text = "192"
            tb5.Text = "v"
            tbx.Visible = True
        ElseIf lbTel7.Text = "199" Then
            lbTel7.Text = "201"
            tb5.Text = "vermenigv"
            tbx.Visible = True
        ElseIf lbTel8.Text = "11+" Then
            lbTel8.Text = "12"
            tb1.Text = "v"
            tbx.Visible = True
        ElseIf lbTel8.Text = "31" Then
            lbTel8.Text = "32"
            tb2.Text = "v"
            tbx.Visible = True
        ElseIf lbTel8.Text = "51" Then
            lbTel8.Text = "52"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel8.Text = "54" Then
            lbTel8.Text = "55"
            tb3.Text = "verv"
            tbx.Visible = True
        ElseIf lbTel8.Text = "151" Then
            lbTel8.Text = "152"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel9.Text = "133" Then
            lbTel9.Text = "134"
            tb2.Text = "gev"
            tbx.Visible = True
        ElseIf lbTel9.Text = "151" Then
            lbTel9.Text = "152"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel9.Text = "197" Then
            lbTel9.Text = "198"
            tb5.Text = "achterv"
            tbx.Visible = True
        ElseIf lbTel10.Text = "11+" Then
            lbTel10.Text = "12"
            tb1.Text = "v"
            tbx.Visible = True
        ElseIf lbTel10.Text = "31" Then
            lbTel10.Text = "32"
            tb2.Text = "v"
            tbx.Visible = True
        ElseIf lbTel10.Text = "51" Then
            lbTel10.Text = "52"
            tb3.Text = "v"
            tbx.Visible = True
        ElseIf lbTel10.Text = "100" Then
            lbTel10.Text = "101"
            tb5.Text = "zaterdagav"
            tbx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only exercises 4 and 8 have steps that expect w; in every other exercise this click lands in
    ''' the error branch.
    ''' </summary>
    Private Sub w_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles w.Click
        If lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            tb4.Text = "w"
            tbx.Visible = True
        ElseIf lbTel4.Text = "157" Then
            lbTel4.Text = "158"
            tb3.Text = "vrachtw"
            tbx.Visible = True
        ElseIf lbTel8.Text = "71" Then
            lbTel8.Text = "72"
            tb4.Text = "w"
            tbx.Visible = True
        ElseIf lbTel8.Text = "157" Then
            lbTel8.Text = "158"
            tb3.Text = "vrachtw"
            tbx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Exercises 3/7, 5/9 and 6/10 expect z at matching steps, and exercise 4 and 8 never do, so z
    ''' is always wrong in those two.
    ''' </summary>
    Private Sub z_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z.Click
        If lbTel3.Text = "96" Then
            lbTel3.Text = "97"
            tb5.Text = "onderz"
            tbx.Visible = True
        ElseIf lbTel5.Text = "154" Then
            lbTel5.Text = "155"
            tb3.Text = "verz"
            tbx.Visible = True
        ElseIf lbTel5.Text = "177" Then
            lbTel5.Text = "178"
            tb4.Text = "geheimz"
            tbx.Visible = True
        ElseIf lbTel6.Text = "55" Then
            lbTel6.Text = "56"
            tb3.Text = "voorz"
            tbx.Visible = True
        ElseIf lbTel6.Text = "91" Then
            lbTel6.Text = "92"
            tb5.Text = "z"
            tbx.Visible = True
        ElseIf lbTel6.Text = "111" Then
            lbTel6.Text = "112"
            tb1.Text = "z"
            tbx.Visible = True
        ElseIf lbTel6.Text = "175" Then
            lbTel6.Text = "176"
            tb4.Text = "langz"
            tbx.Visible = True
        ElseIf lbTel7.Text = "96" Then
            lbTel7.Text = "97"
            tb5.Text = "onderz"
            tbx.Visible = True
        ElseIf lbTel9.Text = "154" Then
            lbTel9.Text = "155"
            tb3.Text = "verz"
            tbx.Visible = True
        ElseIf lbTel9.Text = "177" Then
            lbTel9.Text = "178"
            tb4.Text = "geheimz"
            tbx.Visible = True
        ElseIf lbTel10.Text = "55" Then
            lbTel10.Text = "56"
            tb3.Text = "voorz"
            tbx.Visible = True
        ElseIf lbTel10.Text = "91" Then
            lbTel10.Text = "92"
            tb5.Text = "z"
            tbx.Visible = True
        ElseIf lbTel10.Text = "111" Then
            lbTel10.Text = "112"
            tb1.Text = "z"
            tbx.Visible = True
        ElseIf lbTel10.Text = "175" Then
            lbTel10.Text = "176"
            tb4.Text = "langz"
            tbx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' btAan and btUit form a toggle: each hides itself and shows the other. The aan and uit
    ''' controls are swapped in the same way. Focus goes back to tbx so typing can continue.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
        tbx.Focus()
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
        tbx.Focus()
    End Sub

    ''' <summary>
    ''' Nothing opens while neither naampanel nor Panel1 is visible.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' Binary string comparison is used: "1+" and any text from "1" upward pass, "0" takes the
        ' second branch, and text below "1", such as an empty string, closes nothing.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name must be non-empty and differ from a fixed list of rejected words, and tbFam
        ' must be non-empty. The matches are case-sensitive, so only the listed spellings are
        ' refused, and And evaluates every comparison. Success selects exercise 1, just as mn1
        ' does.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbNaam.Text <> "Geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste lettergrepen."
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            lbTel8.Text = "0"
            lbTel9.Text = "0"
            lbTel10.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' The hint Raad and btOK stay up until btOK is clicked.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only once a first name exists; otherwise it stays
        ' where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The address shown is whatever text is in tbCyrono. The menu item and the webstek button do
    ''' the same thing.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only the panel and this button are hidden; the Cyrono control is not touched here.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Clicking btUitleg leaves btUitleg and its text uitleg on screen and hides the uitleg0 pair;
    ''' btUitleg0 does the reverse. Both keep auteurspanel open.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg0.Visible = False
        btUitleg0.Visible = False
        btUitleg.Visible = True
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btUitleg0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg0.Click
        uitleg.Visible = False
        btUitleg.Visible = False
        btUitleg0.Visible = True
        uitleg0.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub btGesloten0_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGesloten0.Click
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' "1+" marks the selected exercise's starting step. Resetting every other counter to "0" keeps
    ''' the letter handlers and btVerbeter from matching a stale exercise; mn2 to mn10 follow the
    ''' same pattern.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "1+"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn9.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "1+"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn10.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "1+"
    End Sub


    ''' <summary>
    ''' Grades the row of syllable boxes of the word just written (words 1 to 10 of exercises 3 to
    ''' 10). Timer100 has already moved the counter one past that word when its last box was filled,
    ''' so a counter at n grades word n - 1 in row ((n - 2) Mod 5) + 1. Exercises 7 to 10 use the
    ''' words of 3 to 6, the syllables as btWoord_Click_2 shows them.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        Timer80.Enabled = True
        ' There are forty words, ten for each of exercises 3 to 6 in order, with single spaces
        ' between syllables.
        Dim woorden() As String = {"te le fo ne ren", "ge mak ke lij ke", "eer gis te ren", "ge beur te nis sen", "on der zoe ken", _
            "be la che lijk", "on vol doen de", "be lang stel ling", "be han de ling", "ver me nig vul di ging", _
            "ver schil len de", "ver schrik ke lij ke", "ver ve len de", "waar schijn lijk", "aan slui ting", _
            "aan dach ti ge", "in lich tin gen", "vracht wa gen chauf feur", "aard ap pe len", "po li tie a gent", _
            "ge nees mid de len", "on scha de lij ke", "blik sem af lei der", "be lang rijk ste", "be man nin gen", _
            "be slis sin gen", "ge van ge nis straf", "ver za me lin gen", "ge heim zin ni ge", "ach ter vol gen", _
            "ver be te ring", "vluch te lin gen", "voor zich ti ge", "plat te gron den", "za ter dag a vond", _
            "zon dag na mid dag", "her in ne rin gen", "te leur stel lin gen", "lang za mer hand", "me de de lin gen bord"}
        ' Index t runs from 0 to 7 for exercises 3 to 10, so t Mod 4 maps 7 to 10 onto the word
        ' lists of 3 to 6.
        Dim tellers() As Label = {lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9, lbTel10}
        For t As Integer = 0 To 7
            Dim n As Integer
            ' "0", "1+", "11+" and any other non-numeric text fail TryParse, so only a counter
            ' between two lettered steps is graded. For example, lbTel5 at "4" gives t = 2 and
            ' index 2 * 10 + 4 - 2 = 22, which is "blik sem af lei der", checked in row (4 - 2)
            ' Mod 5 + 1 = 3.
            If Integer.TryParse(tellers(t).Text, n) AndAlso n >= 2 AndAlso n <= 11 Then
                Dim gevraagd As String = woorden((t Mod 4) * 10 + n - 2)
                ' The padding yields empty strings for unused boxes, so a word always has at least
                ' six parts. "eer gis te ren" splits into seven parts, and boxes 5 and 6 must then
                ' be empty to count as right.
                Dim lettergrepen() As String = (gevraagd & "   ").Split(" "c)
                Dim juist As Boolean = True
                For k As Integer = 1 To 6
                    ' The search includes nested controls, and indexing (0) assumes a control
                    ' named, for example, woord31 exists.
                    Dim vak As Control = Me.Controls.Find("woord" & ((n - 2) Mod 5 + 1) & k, True)(0)
                    ' Every box is checked even after a miss, so every wrong box is coloured; the
                    ' comparison is exact and case-sensitive.
                    If vak.Text <> lettergrepen(k - 1) Then
                        vak.BackColor = Color.LightSkyBlue
                        juist = False
                    End If
                Next
                ' Even and odd n pick between two praise labels; a mistake instead shows the
                ' expected word in woordx.
                If juist And n Mod 2 = 0 Then
                    goed1a.Visible = True
                    goedx.Visible = True
                ElseIf juist Then
                    goed2a.Visible = True
                    goedx.Visible = True
                Else
                    woordx.Text = gevraagd
                    foutx.Visible = True
                    fout1a.Visible = True
                End If
                ' Only the first counter in range is graded.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The menu item and btStop both end the whole program at once.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub
End Class
