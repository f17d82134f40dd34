' Handles the clicks for words 16 to 20 of a vowel exercise, for two fill-in drills, and for the
' menus and side panels of the form. All shared state lives in the text of the labels lbTel1 to
' lbTel8, which act as counters or switches. lbTel2, lbTel4 and lbTel6 choose which word each of
' lb16x to lb20x reveals, while lbTel7 and lbTel8 count the steps of the two drills. Every answer
' handler compares exact text, so a counter that holds "1+" or "0" matches none of its branches. A
' correct click shows goedx with goed1 or goed2, an unmatched click shows fout1 and foutx, and
' btSluit and mn_Click reset the counters.
Partial Public Class enkel_dubbel_1
    Inherits Form

    ' DOELSTELLING: - De basisregels bijbrengen van enkele en dubbele klinkers.
    '               - Vooral de volgorde van de letters in een woord onthouden.

    Private Sub lb16x_Click(sender As Object, e As EventArgs) Handles lb16x.Click
        ' Reveals one of three syllable splits in lb16x. If the label already shows one of its
        ' answers, only raadx appears and nothing changes. Otherwise lbTel2, lbTel4 and lbTel6 are
        ' tested in that order, and the first exact match wins. For example, with lbTel2 at "0"
        ' and lbTel4 at "1", the second branch writes the kna-pen text and shows goed1. In every
        ' reveal branch up to lb20x, a text ending in a single vowel gets Bisque on Purple with
        ' one sound file, and a doubled vowel gets Aqua on Red with the other.
        If lb16x.Text = "    bal - ken      Ik hoor a." Or lb16x.Text = "  kna   - pen   Ik hoor aa." Or lb16x.Text = "    be - ton       Ik hoor o." Then
            ' A repeat click on a word that is already revealed shows neither goed nor fout
            ' markers, so it cannot be scored twice.
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb16x.Text = "    bal - ken      Ik hoor a."
            lb16x.BackColor = Color.Bisque
            lb16x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb16x.Text = "  kna   - pen   Ik hoor aa."
            lb16x.BackColor = Color.Aqua
            lb16x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb16x.Text = "    be - ton       Ik hoor o."
            lb16x.BackColor = Color.Bisque
            lb16x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Reached when no counter holds the expected value, for example straight after
            ' mn_Click has set them all to "0" or "1+".
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as lb16x_Click, but every reveal here uses the single-vowel style. lbTel2 at "2"
    ''' wins even if lbTel4 is also "2": that gives pot-ten and goed1.
    ''' </summary>
    Private Sub lb17x_Click(sender As Object, e As EventArgs) Handles lb17x.Click
        If lb17x.Text = "    pot - ten      Ik hoor o." Or lb17x.Text = "  man - den   Ik hoor a." Or lb17x.Text = "  bom - men   Ik hoor o." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb17x.Text = "    pot - ten      Ik hoor o."
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb17x.Text = "  man - den   Ik hoor a."
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb17x.Text = "  bom - men   Ik hoor o."
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mixes both styles. lbTel2 at "1" reveals ma-nen, lbTel4 at "2" reveals vlag-gen, and lbTel6
    ''' at "1" reveals school-tje. If lbTel2 holds "2" instead, the first branch is skipped and
    ''' lbTel4 decides.
    ''' </summary>
    Private Sub lb18x_Click(sender As Object, e As EventArgs) Handles lb18x.Click
        If lb18x.Text = "   ma   - nen     Ik hoor aa." Or lb18x.Text = "   vlag - gen     Ik hoor a." Or lb18x.Text = "  school-tje    Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb18x.Text = "   ma   - nen     Ik hoor aa."
            lb18x.BackColor = Color.Aqua
            lb18x.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb18x.Text = "   vlag - gen     Ik hoor a."
            lb18x.BackColor = Color.Bisque
            lb18x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb18x.Text = "  school-tje    Ik hoor oo."
            lb18x.BackColor = Color.Aqua
            lb18x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Every branch here tests for "1" and uses the doubled-vowel style. A counter at "2" does not
    ''' match, so with all three counters at "2" the click counts as wrong.
    ''' </summary>
    Private Sub lb19x_Click(sender As Object, e As EventArgs) Handles lb19x.Click
        If lb19x.Text = "   sto   - ken     Ik hoor oo." Or lb19x.Text = "   paal - tje     Ik hoor aa." Or lb19x.Text = "   bo   - men     Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb19x.Text = "   sto   - ken     Ik hoor oo."
            lb19x.BackColor = Color.Aqua
            lb19x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb19x.Text = "   paal - tje     Ik hoor aa."
            lb19x.BackColor = Color.Aqua
            lb19x.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb19x.Text = "   bo   - men     Ik hoor oo."
            lb19x.BackColor = Color.Aqua
            lb19x.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the lb19x pattern: each counter must be exactly "1", and the first match among
    ''' lbTel2, lbTel4 and lbTel6 picks the word.
    ''' </summary>
    Private Sub lb20x_Click(sender As Object, e As EventArgs) Handles lb20x.Click
        If lb20x.Text = "   we   - ten     Ik hoor ee." Or lb20x.Text = "   dra   - den      Ik hoor aa." Or lb20x.Text = "   ro   - ver      Ik hoor oo." Then
            raadx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb20x.Text = "   we   - ten     Ik hoor ee."
            lb20x.BackColor = Color.Aqua
            lb20x.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb20x.Text = "   dra   - den      Ik hoor aa."
            lb20x.BackColor = Color.Aqua
            lb20x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            lb20x.Text = "   ro   - ver      Ik hoor oo."
            lb20x.BackColor = Color.Aqua
            lb20x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' woord1 has no correct case. Every click shows the wrong markers and leaves lbTel7 and lbTel8
    ''' untouched.
    ''' </summary>
    Private Sub woord1_Click(sender As Object, e As EventArgs) Handles woord1.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Step of the word drill driven by lbTel7. Each value from 1 to 20 belongs to exactly one of
    ''' woord2 and woord3. On its own steps woord2 writes a word with a single consonant after the
    ''' vowel into the label lbNb for step N and moves the counter one step on. For example, "2"
    ''' writes kramen into lb2b and becomes "3". A click on the other button's step shows fout and
    ''' leaves the counter where it is, so the pupil must retry the same step.
    ''' </summary>
    Private Sub woord2_Click(sender As Object, e As EventArgs) Handles woord2.Click
        If lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            lb2b.Text = "kramen."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            lb4b.Text = "weten."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            lb6b.Text = "kwelen ?"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            lb7b.Text = "roken."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            lb10b.Text = "reken."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "12"
            lb11b.Text = "bomen."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            lb14b.Text = "reden."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            lb16b.Text = "dopen."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            lb17b.Text = "zonen."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            lb18b.Text = "zegen."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            lb19b.Text = "tonen."
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of woord2_Click for the steps whose word has a doubled consonant. Steps 1, 3, 5,
    ''' 8, 9, 12, 13, 15 and 20 are handled here. After step 20 the counter reads "21", which
    ''' neither handler matches, so any further click shows fout.
    ''' </summary>
    Private Sub woord3_Click(sender As Object, e As EventArgs) Handles woord3.Click
        ' The drill starts here, so lbTel7 must be exactly "1". A value of "0" or "1+" from the
        ' menus matches no branch in either handler.
        If lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            lb1b.Text = "vlaggen."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            lb3b.Text = "rekken !"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            lb5b.Text = "bommen."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            lb8b.Text = "redden."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            lb9b.Text = "tonnen."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            lb12b.Text = "rokken."
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            lb13b.Text = "kwellen."
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            lb15b.Text = "zeggen ?"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            lb20b.Text = "zonnen."
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Letter drill driven by lbTel8, built like the word drill. woord1a owns steps 1, 4, 7, 9, 11,
    ''' 13 and 17, and writes one consonant into the box tbNe for step N with a LemonChiffon
    ''' background before advancing the counter.
    ''' </summary>
    Private Sub woord1a_Click(sender As Object, e As EventArgs) Handles woord1a.Click
        If lbTel8.Text = "1" Then
            lbTel8.Text = "2"
            tb1e.BackColor = Color.LemonChiffon
            tb1e.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            tb4e.BackColor = Color.LemonChiffon
            tb4e.Text = "m"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            tb7e.BackColor = Color.LemonChiffon
            tb7e.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10"
            tb9e.BackColor = Color.LemonChiffon
            tb9e.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "12"
            tb11e.BackColor = Color.LemonChiffon
            tb11e.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            tb13e.BackColor = Color.LemonChiffon
            tb13e.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            tb17e.BackColor = Color.LemonChiffon
            tb17e.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Owns every other step from 2 to 20 of the letter drill and writes a doubled consonant. Steps
    ''' 2 and 3 follow each other here, so two correct clicks on woord2a in a row are expected at
    ''' that point.
    ''' </summary>
    Private Sub woord2a_Click(sender As Object, e As EventArgs) Handles woord2a.Click
        If lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            tb2e.BackColor = Color.LemonChiffon
            tb2e.Text = "ll"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "4"
            tb3e.BackColor = Color.LemonChiffon
            tb3e.Text = "mm"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            tb5e.BackColor = Color.LemonChiffon
            tb5e.Text = "rr"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "7"
            tb6e.BackColor = Color.LemonChiffon
            tb6e.Text = "rr"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            tb8e.BackColor = Color.LemonChiffon
            tb8e.Text = "kk"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            tb10e.BackColor = Color.LemonChiffon
            tb10e.Text = "ss"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            tb12e.BackColor = Color.LemonChiffon
            tb12e.Text = "nn"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            tb14e.BackColor = Color.LemonChiffon
            tb14e.Text = "gg"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            tb15e.BackColor = Color.LemonChiffon
            tb15e.Text = "bb"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            tb16e.BackColor = Color.LemonChiffon
            tb16e.Text = "bb"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            tb18e.BackColor = Color.LemonChiffon
            tb18e.Text = "dd"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "20"
            tb19e.BackColor = Color.LemonChiffon
            tb19e.Text = "ff"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            ' Final step. Clearing the text of both buttons marks the end, and the counter value
            ' "21" matches no branch in either handler afterwards.
            lbTel8.Text = "21"
            tb20e.BackColor = Color.LemonChiffon
            tb20e.Text = "ff"
            woord1a.Text = ""
            woord2a.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The answer boxes are filled only by the drill buttons. Clicking any of tb1e to tb20e sends
    ''' focus to tbx so the clicked box does not keep the caret.
    ''' </summary>
    Private Sub tb1e_Click(sender As Object, e As EventArgs) Handles tb1e.Click
        tbx.Focus()
    End Sub

    Private Sub tb2e_Click(sender As Object, e As EventArgs) Handles tb2e.Click
        tbx.Focus()
    End Sub

    Private Sub tb3e_Click(sender As Object, e As EventArgs) Handles tb3e.Click
        tbx.Focus()
    End Sub

    Private Sub tb4e_Click(sender As Object, e As EventArgs) Handles tb4e.Click
        tbx.Focus()
    End Sub

    Private Sub tb5e_Click(sender As Object, e As EventArgs) Handles tb5e.Click
        tbx.Focus()
    End Sub

    Private Sub tb6e_Click(sender As Object, e As EventArgs) Handles tb6e.Click
        tbx.Focus()
    End Sub

    Private Sub tb7e_Click(sender As Object, e As EventArgs) Handles tb7e.Click
        tbx.Focus()
    End Sub

    Private Sub tb8e_Click(sender As Object, e As EventArgs) Handles tb8e.Click
        tbx.Focus()
    End Sub

    Private Sub tb9e_Click(sender As Object, e As EventArgs) Handles tb9e.Click
        tbx.Focus()
    End Sub

    Private Sub tb10e_Click(sender As Object, e As EventArgs) Handles tb10e.Click
        tbx.Focus()
    End Sub

    Private Sub tb11e_Click(sender As Object, e As EventArgs) Handles tb11e.Click
        tbx.Focus()
    End Sub

    Private Sub tb12e_Click(sender As Object, e As EventArgs) Handles tb12e.Click
        tbx.Focus()
    End Sub

    Private Sub tb13e_Click(sender As Object, e As EventArgs) Handles tb13e.Click
        tbx.Focus()
    End Sub

    Private Sub tb14e_Click(sender As Object, e As EventArgs) Handles tb14e.Click
        tbx.Focus()
    End Sub

    Private Sub tb15e_Click(sender As Object, e As EventArgs) Handles tb15e.Click
        tbx.Focus()
    End Sub

    Private Sub tb16e_Click(sender As Object, e As EventArgs) Handles tb16e.Click
        tbx.Focus()
    End Sub

    Private Sub tb17e_Click(sender As Object, e As EventArgs) Handles tb17e.Click
        tbx.Focus()
    End Sub

    Private Sub tb18e_Click(sender As Object, e As EventArgs) Handles tb18e.Click
        tbx.Focus()
    End Sub

    Private Sub tb19e_Click(sender As Object, e As EventArgs) Handles tb19e.Click
        tbx.Focus()
    End Sub

    Private Sub tb20e_Click(sender As Object, e As EventArgs) Handles tb20e.Click
        tbx.Focus()
    End Sub

    ''' <summary>
    ''' Opens the author panel only while naampanel or Panel1 is visible. In any other state the
    ''' click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As Object, e As EventArgs) Handles mnAuteur.Click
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

    ''' <summary>
    ''' lbTel1 is compared as a string, so "1", "1+" and "2" all pass the first test and "0" passes
    ''' the second. Either branch hides the same three controls. An empty lbTel1 matches neither
    ''' branch, and the panels stay open.
    ''' </summary>
    Private Sub btSluiten_Click(sender As Object, e As EventArgs) Handles btSluiten.Click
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

    ''' <summary>
    ''' Accepts the entered names and starts a session.
    ''' </summary>
    Private Sub btSluit_Click_1(sender As Object, e As EventArgs) Handles btSluit.Click
        ' The first name must be non-empty and differ from every word in the fixed list, and the
        ' family name must be non-empty. Matching is exact and case-sensitive, so only the
        ' spellings listed are rejected, and text with extra spaces passes. VB's And evaluates
        ' every comparison here, not only until the first False.
        If Not tbNaam.Text = "" And Not tbNaam.Text = "zot" And Not tbNaam.Text = "gek" And Not tbNaam.Text = "ezel" And Not tbNaam.Text = "x" And Not tbNaam.Text = "nar" And Not tbNaam.Text = "domoor" And Not tbNaam.Text = "dommerik" And Not tbNaam.Text = "Zot" And Not tbNaam.Text = "Gek" And Not tbNaam.Text = "Ezel" And Not tbNaam.Text = "Nar" And Not tbNaam.Text = "Domoor" And Not tbNaam.Text = "Dommerik" And Not tbNaam.Text = "xxx" And Not tbNaam.Text = "clown" And Not tbNaam.Text = "Clown" And Not tbNaam.Text = "kwibus" And Not tbNaam.Text = "Kwibus" And Not tbNaam.Text = "aap" And Not tbNaam.Text = "Aap" And Not tbNaam.Text = "kalf" And Not tbNaam.Text = "Kalf" And Not tbNaam.Text = "koe" And Not tbNaam.Text = "Koe" And Not tbNaam.Text = "geit" And Not tbFam.Text = "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Leaves the same counter state that mn_Click gives for mn1: lbTel1 at "1+" and all
            ' other counters at "0".
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            lbTel8.Text = "0"
            ' The accepted first name is shown in lbEv2 with " !" added.
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' On a rejected or missing name the name panel stays open, Raad and btOK appear, and
            ' no counter changes.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Dismisses the hint from btSluit. When a first name was entered, focus moves to tbFam, which
    ''' is the other field the check needs.
    ''' </summary>
    Private Sub btOK_Click_1(sender As Object, e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(sender As Object, e As EventArgs) Handles mnWebstek.Click
        ' The address comes from the text of tbCyrono, so the page shown follows whatever that
        ' box holds. auteur2 does the same.
        Cyrono.Navigate(tbCyrono.Text)
        ' webpanel and btCyronoStop are shown together; btCyronoStop_Click hides the pair again.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the panel and the button. The page already loaded in Cyrono stays loaded.
    ''' </summary>
    Private Sub btCyronoStop_Click_1(sender As Object, e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub auteur2_Click(sender As Object, e As EventArgs) Handles auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap places each time, and the label pair aan and uit follows them, so
    ''' exactly one button of each pair is visible after either click.
    ''' </summary>
    Private Sub btAan_Click(sender As Object, e As EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(sender As Object, e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Launches whatever the ProcessRapport component's StartInfo is set up to run.
    ''' </summary>
    Private Sub mnRapport_Click(sender As Object, e As EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' One handler serves all eight menu items. The counter whose number matches the clicked item
    ''' becomes "1+" and every other counter becomes "0". For example, clicking mn7 gives lbTel7 =
    ''' "1+", so the drills do not accept a click until lbTel7 is set to "1".
    ''' </summary>
    Private Sub mn_Click(sender As Object, e As EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click, mn8.Click
        lbTel1.Text = If(sender Is mn1, "1+", "0")
        lbTel2.Text = If(sender Is mn2, "1+", "0")
        lbTel3.Text = If(sender Is mn3, "1+", "0")
        lbTel4.Text = If(sender Is mn4, "1+", "0")
        lbTel5.Text = If(sender Is mn5, "1+", "0")
        lbTel6.Text = If(sender Is mn6, "1+", "0")
        lbTel7.Text = If(sender Is mn7, "1+", "0")
        lbTel8.Text = If(sender Is mn8, "1+", "0")
    End Sub

    ''' <summary>
    ''' End stops the application immediately without running the form's closing events. It is
    ''' reached from both the menu item and btStop.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
