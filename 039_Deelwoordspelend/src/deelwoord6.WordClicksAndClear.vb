' Handles the clicks of a step-by-step word exercise whose position is kept as text in the label
' lbTel1. The first pass runs "1" to "10", and the second runs "11-" and then "12" to "20", so
' each of the ten rows lbN/lbNa serves two items. A click on lbNa while lbTel1 names that row's
' item counts as the right answer: it moves lbTel1 one step on, colors the row, and shows goed1 or
' goed2 together with goedx. A click on lbN at that moment leaves lbTel1 alone, colors the row
' blue, shows fout0 and foutx, and writes a word and an ending into raad4a and raad4b. btWissen
' clears one input box chosen by lbTel4, lbTel2 or lbTel3. btWissen, btSluiten and the stam1a,
' uitgang1a and pv1a boxes all turn Timer80 on when clicked.
Partial Public Class deelwoord6
    Inherits System.Windows.Forms.Form


#Region " Windows Form-designer code "


#End Region

    ''' <summary>
    ''' The wrong-answer handlers lb1 to lb10 share this shape: each tests lbTel1 for its row's
    ''' first-pass item N and second-pass item N+10, and none of them changes lbTel1, so the learner
    ''' stays on the same item and can click again. When lbTel1 names another row's item, the click
    ''' does nothing. Here item 1 sets raad4a to "bestraffen" and raad4b to "d".
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            ' These handlers only ever make fout0 and foutx visible; nothing in this class hides
            ' them again.
            fout0.Visible = True
            raad4a.Text = "bestraffen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        ' The second-pass value for row 1 is the three-character text "11-", built by
        ' concatenation rather than written as "11", so this branch runs only when lbTel1 holds
        ' exactly that text.
        If lbTel1.Text = "11" & "-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "openen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verwachten"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "terugkeren"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "beschadigen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "doorstappen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "ontkurken"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        ' Item 14 is the only item in these handlers whose ending in raad4b is "de" rather than
        ' "d".
        If lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "zien"
            raad4b.Text = "de"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "troosten"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Huppelen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Joelen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "huilen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "tekenen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "glimlachen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "schaatsen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "slapen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Slippen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "zingen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Row 10 closes each pass, answering item 10 and item 20.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "bibberen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
        If lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "hijgen"
            raad4b.Text = "d"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The right-answer handlers lb1a to lb10a share this shape: on the row's item N or N+10, each
    ''' writes the next counter value into lbTel1 and turns lbN's background LemonChiffon, replacing
    ''' any LightSkyBlue a wrong click left. Each also turns lbNa's text red and shows a tick label
    ''' plus goedx.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            ' The two Ifs run in turn, so the second one tests the value just written. The new
            ' value N+1 can never equal the second test N+10, so one click moves exactly one step.
            ' For example, "1" becomes "2", and then the "11-" test fails.
            lbTel1.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "11" & "-" Then
            ' The value "12" is what lb2 and lb2a test for item 12, so row 1 hands over to row 2
            ' in the second pass.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Odd rows show goed1 and even rows show goed2, so the tick label alternates from one item to
    ''' the next.
    ''' </summary>
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' Writing "11" here hands over from item 10 to the second pass.
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel1.Text = "20" Then
            ' No row handler here tests for "21", so after item 20 further clicks on lbN or lbNa
            ' change nothing.
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' A click on stam1a, uitgang1a or pv1a only turns Timer80 on; it changes no text or counter in
    ''' this class.
    ''' </summary>
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Clears exactly one box, or none. The ElseIf chain stops at its first match, so lbTel4 is
    ''' checked before lbTel2 and lbTel3. One of stam1a, uitgang1a or pv1a is cleared only when
    ''' lbTel4 matches none of its values. Timer80 is turned on in every case, even when nothing is
    ''' cleared.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True
        ' lbTel4 values map to tb1 to tb10 by their last digit, so both passes share the same ten
        ' boxes: "4" and "14" both clear tb4.
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""
        ElseIf lbTel4.Text = "11" & "-" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""
        ElseIf (lbTel2.Text = "1" Or lbTel3.Text = "1") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "2" Or lbTel3.Text = "2") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "3" Or lbTel3.Text = "3") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "11" Or lbTel3.Text = "11") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "12" Or lbTel3.Text = "12") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "13" Or lbTel3.Text = "13") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "21" Or lbTel3.Text = "21") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "22" Or lbTel3.Text = "22") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "23" Or lbTel3.Text = "23") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "31" Or lbTel3.Text = "31") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "32" Or lbTel3.Text = "32") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "33" Or lbTel3.Text = "33") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "41" Or lbTel3.Text = "41") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "42" Or lbTel3.Text = "42") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "43" Or lbTel3.Text = "43") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "51" Or lbTel3.Text = "51") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "52" Or lbTel3.Text = "52") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "53" Or lbTel3.Text = "53") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "61" Or lbTel3.Text = "61") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "62" Or lbTel3.Text = "62") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "63" Or lbTel3.Text = "63") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "71" Or lbTel3.Text = "71") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "72" Or lbTel3.Text = "72") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "73" Or lbTel3.Text = "73") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "81" Or lbTel3.Text = "81") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "82" Or lbTel3.Text = "82") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "83" Or lbTel3.Text = "83") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "91" Or lbTel3.Text = "91") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "92" Or lbTel3.Text = "92") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "93" Or lbTel3.Text = "93") Then
            pv1a.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Shows the close button, the info panel and the author panel only while naampanel or Panel1
    ''' is visible. Both branches do the same thing, and if neither panel is visible the menu click
    ''' does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Hides the three controls that mnAuteur shows, after turning Timer80 on.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a string comparison, not a numeric one. Any counter text starting with a digit
        ' from 1 to 9, such as "9", "11-" or "21", sorts at or above "1" and takes this branch.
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
End Class
