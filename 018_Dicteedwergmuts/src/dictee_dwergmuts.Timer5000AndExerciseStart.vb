' Runs two steps of a spelling exercise on this form: a one-shot timer that swaps the shown word
' for an answer box, and a button that starts an exercise by loading a word, its sound and its
' letter tiles. Both handlers work out their position from counter labels that hold text. lbTel4,
' lbTel5 and lbTel6 choose which answer slot the timer opens, and lbTel1, lbTel2 and lbTel3 choose
' which of nine words per set the button loads. Neither handler changes those counters, so they
' must already hold the intended value. The timer must be enabled elsewhere, because its handler
' only switches it off.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the counter value to an answer slot. An odd value n from 1 to 19 opens slot (n+1)/2
    ''' with its boxes woordN and woordNa. A value n from 21 to 30 opens slot n-20 with only its
    ''' woordNb box. For example, "7" gives (7+1)/2 = 4, so nr4, woord4 and woord4a appear, and "24"
    ''' gives 24-20 = 4, so nr4 and woord4b appear. Even values below 21, and any value above 30,
    ''' match no branch.
    ''' </summary>
    Private Sub Timer5000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5000.Tick
        ' Switched off first so that each enable gives exactly one tick. If no branch matches, the
        ' timer stays off and woord stays visible.
        Timer5000.Enabled = False
        ' Every branch also requires woord to be visible, so a tick after the word is hidden
        ' changes nothing. The ElseIf chain takes the first value in listed order that any of the
        ' three labels holds, so with lbTel4 = "1" and lbTel5 = "3" only slot 1 opens. The
        ' comparisons are on text, so "07" would not match "7". VB's And and Or evaluate both
        ' sides, which only costs extra property reads here.
        If (lbTel4.Text = "1" And woord.Visible = True) Or (lbTel5.Text = "1" And woord.Visible = True) Or (lbTel6.Text = "1" And woord.Visible = True) Then
            woord.Visible = False
            nr1.Visible = True
            woord1.Visible = True
            ' Focus is given after the box is made visible, because a hidden control cannot take
            ' focus. Typing then lands in the first-part box without a click.
            woord1.Focus()
            woord1a.Visible = True
        ElseIf (lbTel4.Text = "3" And woord.Visible = True) Or (lbTel5.Text = "3" And woord.Visible = True) Or (lbTel6.Text = "3" And woord.Visible = True) Then
            ' Same pattern for slot 2. Each later odd value moves one slot up, and the nrN labels
            ' are shared with the b-box layout further down.
            woord.Visible = False
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()
            woord2a.Visible = True
        ElseIf (lbTel4.Text = "5" And woord.Visible = True) Or (lbTel5.Text = "5" And woord.Visible = True) Or (lbTel6.Text = "5" And woord.Visible = True) Then
            woord.Visible = False
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()
            woord3a.Visible = True
        ElseIf (lbTel4.Text = "7" And woord.Visible = True) Or (lbTel5.Text = "7" And woord.Visible = True) Or (lbTel6.Text = "7" And woord.Visible = True) Then
            woord.Visible = False
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()
            woord4a.Visible = True
        ElseIf (lbTel4.Text = "9" And woord.Visible = True) Or (lbTel5.Text = "9" And woord.Visible = True) Or (lbTel6.Text = "9" And woord.Visible = True) Then
            woord.Visible = False
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()
            woord5a.Visible = True
        ElseIf (lbTel4.Text = "11" And woord.Visible = True) Or (lbTel5.Text = "11" And woord.Visible = True) Or (lbTel6.Text = "11" And woord.Visible = True) Then
            woord.Visible = False
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()
            woord6a.Visible = True
        ElseIf (lbTel4.Text = "13" And woord.Visible = True) Or (lbTel5.Text = "13" And woord.Visible = True) Or (lbTel6.Text = "13" And woord.Visible = True) Then
            woord.Visible = False
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()
            woord7a.Visible = True
        ElseIf (lbTel4.Text = "15" And woord.Visible = True) Or (lbTel5.Text = "15" And woord.Visible = True) Or (lbTel6.Text = "15" And woord.Visible = True) Then
            woord.Visible = False
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()
            woord8a.Visible = True
        ElseIf (lbTel4.Text = "17" And woord.Visible = True) Or (lbTel5.Text = "17" And woord.Visible = True) Or (lbTel6.Text = "17" And woord.Visible = True) Then
            woord.Visible = False
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()
            woord9a.Visible = True
        ElseIf (lbTel4.Text = "19" And woord.Visible = True) Or (lbTel5.Text = "19" And woord.Visible = True) Or (lbTel6.Text = "19" And woord.Visible = True) Then
            ' 19 is the last odd value handled: (19+1)/2 = 10, the highest slot.
            woord.Visible = False
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()
            woord10a.Visible = True
        ElseIf (lbTel4.Text = "21" And woord.Visible = True) Or (lbTel5.Text = "21" And woord.Visible = True) Or (lbTel6.Text = "21" And woord.Visible = True) Then
            ' From 21 onward the values run consecutively instead of by twos. This layout reuses
            ' the nrN labels but shows only the woordNb box and no a-box, so "21" opens nr1 with
            ' woord1b.
            woord.Visible = False
            nr1.Visible = True
            woord1b.Visible = True
            woord1b.Focus()
        ElseIf (lbTel4.Text = "22" And woord.Visible = True) Or (lbTel5.Text = "22" And woord.Visible = True) Or (lbTel6.Text = "22" And woord.Visible = True) Then
            woord.Visible = False
            nr2.Visible = True
            woord2b.Visible = True
            woord2b.Focus()
        ElseIf (lbTel4.Text = "23" And woord.Visible = True) Or (lbTel5.Text = "23" And woord.Visible = True) Or (lbTel6.Text = "23" And woord.Visible = True) Then
            woord.Visible = False
            nr3.Visible = True
            woord3b.Visible = True
            woord3b.Focus()
        ElseIf (lbTel4.Text = "24" And woord.Visible = True) Or (lbTel5.Text = "24" And woord.Visible = True) Or (lbTel6.Text = "24" And woord.Visible = True) Then
            woord.Visible = False
            nr4.Visible = True
            woord4b.Visible = True
            woord4b.Focus()
        ElseIf (lbTel4.Text = "25" And woord.Visible = True) Or (lbTel5.Text = "25" And woord.Visible = True) Or (lbTel6.Text = "25" And woord.Visible = True) Then
            woord.Visible = False
            nr5.Visible = True
            woord5b.Visible = True
            woord5b.Focus()
        ElseIf (lbTel4.Text = "26" And woord.Visible = True) Or (lbTel5.Text = "26" And woord.Visible = True) Or (lbTel6.Text = "26" And woord.Visible = True) Then
            woord.Visible = False
            nr6.Visible = True
            woord6b.Visible = True
            woord6b.Focus()
        ElseIf (lbTel4.Text = "27" And woord.Visible = True) Or (lbTel5.Text = "27" And woord.Visible = True) Or (lbTel6.Text = "27" And woord.Visible = True) Then
            woord.Visible = False
            nr7.Visible = True
            woord7b.Visible = True
            woord7b.Focus()
        ElseIf (lbTel4.Text = "28" And woord.Visible = True) Or (lbTel5.Text = "28" And woord.Visible = True) Or (lbTel6.Text = "28" And woord.Visible = True) Then
            woord.Visible = False
            nr8.Visible = True
            woord8b.Visible = True
            woord8b.Focus()
        ElseIf (lbTel4.Text = "29" And woord.Visible = True) Or (lbTel5.Text = "29" And woord.Visible = True) Or (lbTel6.Text = "29" And woord.Visible = True) Then
            woord.Visible = False
            nr9.Visible = True
            woord9b.Visible = True
            woord9b.Focus()
        ElseIf (lbTel4.Text = "30" And woord.Visible = True) Or (lbTel5.Text = "30" And woord.Visible = True) Or (lbTel6.Text = "30" And woord.Visible = True) Then
            ' 30 is the highest value handled: 30-20 = 10 opens nr10 and woord10b.
            woord.Visible = False
            nr10.Visible = True
            woord10b.Visible = True
            woord10b.Focus()
        End If
        ' The prompt, built from tbNaam's text, is set whenever woord is hidden and woord1 is
        ' visible. That covers the "1" branch, and also any later tick while woord1 is still
        ' visible. Other slots leave raad0 with whatever text it already had.
        If woord.Visible = False And woord1.Visible = True Then raad0.Text = tbNaam.Text + ", schrijf nu het eerste deel van het woord zonder fouten."
    End Sub

    ''' <summary>
    ''' Loads the word for the current position of whichever set is active. The reset block runs
    ''' only while btOef is visible, and it hides the button itself. Any later call while the button
    ''' is hidden therefore skips the reset but still reloads the word, sound and tiles.
    ''' </summary>
    Private Sub btOef_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        If btOef.Visible = True Then
            btOef.Visible = False
            klikX.Visible = False
            puz1y.Visible = False
            ' Clears the answer cells puz1a to puz13a so that letters from the previous word do
            ' not remain. Cells up to puz13a are cleared even though only puz1 to puz10 receive
            ' letters below.
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            puz7a.Text = ""
            puz8a.Text = ""
            puz9a.Text = ""
            puz10a.Text = ""
            puz11a.Text = ""
            puz12a.Text = ""
            puz13a.Text = ""
            ' Hides goed1 and goed2 and leaves raad0 as the only visible hint. raad0 now addresses
            ' the name in tbNaam and asks the user to look at the word and click the right
            ' letters.
            goed1.Visible = False
            goed2.Visible = False
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
        End If
        ' Three separate If blocks follow, one per set, keyed on lbTel1, lbTel2 and lbTel3 with
        ' the values "11", "21" up to "91". They are not chained, so if more than one label holds
        ' a listed value, the last matching block decides the word, sound and tiles. This works
        ' because every branch assigns puz1x, audio.URL and all of puz1 to puz10.
        If lbTel1.Text = "11" Then ''1e dd
            ' puz1x receives the target word, and audio.URL points the player at the mp3 of the
            ' same name in a fixed absolute folder. puz1 to puz10 receive each distinct letter
            ' once, in scrambled order. dwergmuts has nine different letters, so nine tiles are
            ' filled and puz10 is blanked.
            puz1x.Text = "dwergmuts"
            audio.URL = "C:\Cyrono-cd\Geluiden\dwergmuts.mp3"
            puz1.Text = "m"
            puz2.Text = "t"
            puz3.Text = "w"
            puz4.Text = "r"
            puz5.Text = "d"
            puz6.Text = "u"
            puz7.Text = "s"
            puz8.Text = "e"
            puz9.Text = "g"
            puz10.Text = ""
            ' The ForeColor of puz5a and puz6a is assigned only in some branches, always Red or
            ' Brown, and is never reset in this handler. A word with no assignment, such as
            ' fietspomp, keeps the colours left by the last word that set them.
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel1.Text = "21" Then
            ' fietspomp has nine letters but two p's, so it fills eight tiles and blanks puz9 and
            ' puz10.
            puz1x.Text = "fietspomp"
            audio.URL = "C:\Cyrono-cd\Geluiden\fietspomp.mp3"
            puz1.Text = "e"
            puz2.Text = "f"
            puz3.Text = "p"
            puz4.Text = "i"
            puz5.Text = "m"
            puz6.Text = "t"
            puz7.Text = "o"
            puz8.Text = "s"
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel1.Text = "31" Then
            ' fruitschaal uses all ten tiles, f, r, u, i, t, s, c, h, a and l, because its second
            ' a is not repeated.
            puz1x.Text = "fruitschaal"
            audio.URL = "C:\Cyrono-cd\Geluiden\fruitschaal.mp3"
            puz1.Text = "u"
            puz2.Text = "t"
            puz3.Text = "h"
            puz4.Text = "f"
            puz5.Text = "i"
            puz6.Text = "r"
            puz7.Text = "l"
            puz8.Text = "a"
            puz9.Text = "c"
            puz10.Text = "s"
        ElseIf lbTel1.Text = "41" Then
            puz1x.Text = "nachtrust"
            audio.URL = "C:\Cyrono-cd\Geluiden\nachtrust.mp3"
            puz1.Text = "a"
            puz2.Text = "h"
            puz3.Text = "u"
            puz4.Text = "n"
            puz5.Text = "c"
            puz6.Text = "t"
            puz7.Text = "s"
            puz8.Text = "r"
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel1.Text = "51" Then
            puz1x.Text = "zwembroek"
            audio.URL = "C:\Cyrono-cd\Geluiden\zwembroek.mp3"
            puz1.Text = "e"
            puz2.Text = "b"
            puz3.Text = "o"
            puz4.Text = "k"
            puz5.Text = "w"
            puz6.Text = "r"
            puz7.Text = "z"
            puz8.Text = "m"
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel1.Text = "61" Then
            puz1x.Text = "verfkwast"
            audio.URL = "C:\Cyrono-cd\Geluiden\verfkwast.mp3"
            puz1.Text = "k"
            puz2.Text = "t"
            puz3.Text = "w"
            puz4.Text = "v"
            puz5.Text = "f"
            puz6.Text = "a"
            puz7.Text = "e"
            puz8.Text = "s"
            puz9.Text = "r"
            puz10.Text = ""
        ElseIf lbTel1.Text = "71" Then
            ' viltstift has only six distinct letters (v, i, l, t, s, f). puz7 to puz10 are
            ' blanked so tiles from the previous word do not stay on screen.
            puz1x.Text = "viltstift"
            audio.URL = "C:\Cyrono-cd\Geluiden\viltstift.mp3"
            puz1.Text = "i"
            puz2.Text = "t"
            puz3.Text = "l"
            puz4.Text = "v"
            puz5.Text = "s"
            puz6.Text = "f"
            puz7.Text = ""
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel1.Text = "81" Then
            puz1x.Text = "kletspraat"
            audio.URL = "C:\Cyrono-cd\Geluiden\kletspraat.mp3"
            puz1.Text = "e"
            puz2.Text = "s"
            puz3.Text = "k"
            puz4.Text = "p"
            puz5.Text = "l"
            puz6.Text = "t"
            puz7.Text = "r"
            puz8.Text = "a"
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel1.Text = "91" Then
            ' schoonschrift repeats s, c, h and o, which leaves nine distinct letters and one
            ' blank tile.
            puz1x.Text = "schoonschrift"
            audio.URL = "C:\Cyrono-cd\Geluiden\schoonschrift.mp3"
            puz1.Text = "h"
            puz2.Text = "n"
            puz3.Text = "i"
            puz4.Text = "s"
            puz5.Text = "o"
            puz6.Text = "r"
            puz7.Text = "c"
            puz8.Text = "f"
            puz9.Text = "t"
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        End If '' einde 1e dd

        ' The second set is read from lbTel2 and uses the same layout as the first. A match here
        ' overwrites whatever the first block loaded.
        If lbTel2.Text = "11" Then ''2e dd
            puz1x.Text = "herfststorm"
            audio.URL = "C:\Cyrono-cd\Geluiden\herfststorm.mp3"
            puz1.Text = "r"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = "t"
            puz5.Text = "f"
            puz6.Text = "o"
            puz7.Text = "h"
            puz8.Text = "m"
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel2.Text = "21" Then
            puz1x.Text = "borststreek"
            audio.URL = "C:\Cyrono-cd\Geluiden\borststreek.mp3"
            puz1.Text = "r"
            puz2.Text = "t"
            puz3.Text = "b"
            puz4.Text = "s"
            puz5.Text = "e"
            puz6.Text = "o"
            puz7.Text = "k"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            ' Only puz6a is coloured for borststreek, so puz5a keeps the colour from an earlier
            ' word.
            puz6a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel2.Text = "31" Then
            puz1x.Text = "springplank"
            audio.URL = "C:\Cyrono-cd\Geluiden\springplank.mp3"
            puz1.Text = "i"
            puz2.Text = "r"
            puz3.Text = "p"
            puz4.Text = "n"
            puz5.Text = "l"
            puz6.Text = "s"
            puz7.Text = "g"
            puz8.Text = "a"
            puz9.Text = "k"
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel2.Text = "41" Then
            puz1x.Text = "inktvlek"
            audio.URL = "C:\Cyrono-cd\Geluiden\inktvlek.mp3"
            puz1.Text = "n"
            puz2.Text = "v"
            puz3.Text = "k"
            puz4.Text = "i"
            puz5.Text = "t"
            puz6.Text = "l"
            puz7.Text = "e"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Brown
            puz6a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel2.Text = "51" Then
            puz1x.Text = "koortsdroom"
            audio.URL = "C:\Cyrono-cd\Geluiden\koortsdroom.mp3"
            puz1.Text = "r"
            puz2.Text = "s"
            puz3.Text = "m"
            puz4.Text = "o"
            puz5.Text = "t"
            puz6.Text = "d"
            puz7.Text = "k"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel2.Text = "61" Then
            puz1x.Text = "lichtstraal"
            audio.URL = "C:\Cyrono-cd\Geluiden\lichtstraal.mp3"
            puz1.Text = "c"
            puz2.Text = "i"
            puz3.Text = "t"
            puz4.Text = "l"
            puz5.Text = "h"
            puz6.Text = "a"
            puz7.Text = "s"
            puz8.Text = "r"
            puz9.Text = ""
            puz10.Text = ""
            puz6a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel2.Text = "71" Then
            puz1x.Text = "straatdienst"
            audio.URL = "C:\Cyrono-cd\Geluiden\straatdienst.mp3"
            puz1.Text = "r"
            puz2.Text = "i"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = "d"
            puz6.Text = "t"
            puz7.Text = "e"
            puz8.Text = "n"
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel2.Text = "81" Then
            puz1x.Text = "strafschop"
            audio.URL = "C:\Cyrono-cd\Geluiden\strafschop.mp3"
            puz1.Text = "t"
            puz2.Text = "a"
            puz3.Text = "c"
            puz4.Text = "s"
            puz5.Text = "f"
            puz6.Text = "r"
            puz7.Text = "h"
            puz8.Text = "p"
            puz9.Text = "o"
            puz10.Text = ""
            puz6a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel2.Text = "91" Then
            puz1x.Text = "spreekangst"
            audio.URL = "C:\Cyrono-cd\Geluiden\spreekangst.mp3"
            puz1.Text = "r"
            puz2.Text = "a"
            puz3.Text = "e"
            puz4.Text = "n"
            puz5.Text = "p"
            puz6.Text = "k"
            puz7.Text = "s"
            puz8.Text = "g"
            puz9.Text = "t"
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        End If '' einde 2e dd

        ' The third set is read from lbTel3. Because it comes last, a match here takes precedence
        ' over both earlier blocks.
        If lbTel3.Text = "11" Then ''3e dd
            puz1x.Text = "sneeuwwit"
            audio.URL = "C:\Cyrono-cd\Geluiden\sneeuwwit.mp3"
            puz1.Text = "e"
            puz2.Text = "w"
            puz3.Text = "u"
            puz4.Text = "s"
            puz5.Text = "i"
            puz6.Text = "n"
            puz7.Text = "t"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
            puz6a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel3.Text = "21" Then
            puz1x.Text = "fruittaart"
            audio.URL = "C:\Cyrono-cd\Geluiden\fruittaart.mp3"
            puz1.Text = "u"
            puz2.Text = "t"
            puz3.Text = "r"
            puz4.Text = "i"
            puz5.Text = "f"
            puz6.Text = "a"
            puz7.Text = ""
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz6a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel3.Text = "31" Then
            puz1x.Text = "kruisspin"
            audio.URL = "C:\Cyrono-cd\Geluiden\kruisspin.mp3"
            puz1.Text = "i"
            puz2.Text = "k"
            puz3.Text = "u"
            puz4.Text = "r"
            puz5.Text = "p"
            puz6.Text = "s"
            puz7.Text = "n"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel3.Text = "41" Then
            puz1x.Text = "handdoek"
            audio.URL = "C:\Cyrono-cd\Geluiden\handdoek.mp3"
            puz1.Text = "d"
            puz2.Text = "a"
            puz3.Text = "o"
            puz4.Text = "h"
            puz5.Text = "n"
            puz6.Text = "e"
            puz7.Text = "k"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Brown
        ElseIf lbTel3.Text = "51" Then
            ' melkkoe is the shortest word. Its five distinct letters fill puz1 to puz5, and the
            ' other five tiles are blanked.
            puz1x.Text = "melkkoe"
            audio.URL = "C:\Cyrono-cd\Geluiden\melkkoe.mp3"
            puz1.Text = "l"
            puz2.Text = "o"
            puz3.Text = "m"
            puz4.Text = "k"
            puz5.Text = "e"
            puz6.Text = ""
            puz7.Text = ""
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel3.Text = "61" Then
            puz1x.Text = "voorrang"
            audio.URL = "C:\Cyrono-cd\Geluiden\voorrang.mp3"
            puz1.Text = "r"
            puz2.Text = "o"
            puz3.Text = "n"
            puz4.Text = "v"
            puz5.Text = "a"
            puz6.Text = "g"
            puz7.Text = ""
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel3.Text = "71" Then
            puz1x.Text = "muisstil"
            audio.URL = "C:\Cyrono-cd\Geluiden\muisstil.mp3"
            puz1.Text = "i"
            puz2.Text = "t"
            puz3.Text = "m"
            puz4.Text = "s"
            puz5.Text = "u"
            puz6.Text = "l"
            puz7.Text = ""
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
        ElseIf lbTel3.Text = "81" Then
            puz1x.Text = "fluittoon"
            audio.URL = "C:\Cyrono-cd\Geluiden\fluittoon.mp3"
            puz1.Text = "u"
            puz2.Text = "f"
            puz3.Text = "i"
            puz4.Text = "o"
            puz5.Text = "l"
            puz6.Text = "n"
            puz7.Text = "t"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Red
        ElseIf lbTel3.Text = "91" Then
            ' The double d in handdruk leaves seven tiles. If lbTel3 holds none of the listed
            ' values, this block changes nothing, and the tiles keep what the earlier blocks or
            ' the previous exercise put there.
            puz1x.Text = "handdruk"
            audio.URL = "C:\Cyrono-cd\Geluiden\handdruk.mp3"
            puz1.Text = "a"
            puz2.Text = "u"
            puz3.Text = "n"
            puz4.Text = "h"
            puz5.Text = "d"
            puz6.Text = "k"
            puz7.Text = "r"
            puz8.Text = ""
            puz9.Text = ""
            puz10.Text = ""
            puz5a.ForeColor = System.Drawing.Color.Brown
        End If '' einddd puzzelwoordjes
    End Sub
End Class
