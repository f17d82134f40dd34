' Runs two steps of a spelling exercise on this form, both driven by the text of the counter
' labels lbTel1 to lbTel4 that other code sets. A timer handler waits for a counter value that
' marks the start of a word, then hides the shown word and opens the matching numbered answer box,
' one of ten, for typing. A button handler resets the letter-puzzle area and loads a word, its
' audio file and its distinct letters, chosen first by lbTel1 and then by lbTel2. Because the
' timer turns itself off on each tick, it acts at most once each time other code enables it.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks answer slot n (1 to 10) by exact string match on the counters: slot n fires when
    ''' lbTel3 is 10(n-1)+1, that plus 100, or that plus 200, or when lbTel4 is 10(n-1)+1 or that
    ''' plus 100. For example lbTel3 "121" is 21+100, so the third branch runs and woord3 opens.
    ''' Matching is on text, so "021" or " 21" never matches, and lbTel4 has no 2xx values. VB
    ''' And/Or evaluate every operand, but that only costs time here.
    ''' </summary>
    Private Sub Timer3000_Tick(sender As Object, e As EventArgs) Handles Timer3000.Tick
        ' Disabled before any test, so the timer stops even when no branch matches or woord is
        ' already hidden. Other code must re-enable it before the next box can open.
        Timer3000.Enabled = False

        If ((lbTel3.Text = "1" And woord.Visible = True) Or (lbTel3.Text = "101" And woord.Visible = True) Or (lbTel3.Text = "201" And woord.Visible = True) Or (lbTel4.Text = "1" And woord.Visible = True) Or (lbTel4.Text = "101" And woord.Visible = True)) Then
            ' Hiding woord also makes the woord.Visible guard false on any later tick. The same
            ' slot cannot open twice until woord is shown again. Branches are tested in slot
            ' order, so if lbTel3 is "31" and lbTel4 is "11", the slot-2 branch is reached first
            ' and woord2 opens rather than woord4.
            woord.Visible = False
            ' The light yellow background marks the box currently waiting for input, and nr1 shows
            ' its number beside it.
            woord1.BackColor = Color.LightYellow
            nr1.Visible = True
            woord1.Visible = True
            ' Focus is set after Visible becomes True, because a hidden WinForms control cannot
            ' take focus and the call would have no effect.
            woord1.Focus()

        ElseIf ((lbTel3.Text = "11" And woord.Visible = True) Or (lbTel3.Text = "111" And woord.Visible = True) Or (lbTel3.Text = "211" And woord.Visible = True) Or (lbTel4.Text = "11" And woord.Visible = True) Or (lbTel4.Text = "111" And woord.Visible = True)) Then
            ' Slot 2 opens for lbTel3 "11", "111" or "211", or for lbTel4 "11" or "111". Apart
            ' from the target controls, the steps match slot 1.
            woord.Visible = False
            woord2.BackColor = Color.LightYellow
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()

        ElseIf ((lbTel3.Text = "21" And woord.Visible = True) Or (lbTel3.Text = "121" And woord.Visible = True) Or (lbTel3.Text = "221" And woord.Visible = True) Or (lbTel4.Text = "21" And woord.Visible = True) Or (lbTel4.Text = "121" And woord.Visible = True)) Then
            woord.Visible = False
            woord3.BackColor = Color.LightYellow
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()

        ElseIf ((lbTel3.Text = "31" And woord.Visible = True) Or (lbTel3.Text = "131" And woord.Visible = True) Or (lbTel3.Text = "231" And woord.Visible = True) Or (lbTel4.Text = "31" And woord.Visible = True) Or (lbTel4.Text = "131" And woord.Visible = True)) Then
            ' Slot 4 covers lbTel3 "31", "131" or "231" and lbTel4 "31" or "131".
            woord.Visible = False
            woord4.BackColor = Color.LightYellow
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()

        ElseIf ((lbTel3.Text = "41" And woord.Visible = True) Or (lbTel3.Text = "141" And woord.Visible = True) Or (lbTel3.Text = "241" And woord.Visible = True) Or (lbTel4.Text = "41" And woord.Visible = True) Or (lbTel4.Text = "141" And woord.Visible = True)) Then
            woord.Visible = False
            woord5.BackColor = Color.LightYellow
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()

        ElseIf ((lbTel3.Text = "51" And woord.Visible = True) Or (lbTel3.Text = "151" And woord.Visible = True) Or (lbTel3.Text = "251" And woord.Visible = True) Or (lbTel4.Text = "51" And woord.Visible = True) Or (lbTel4.Text = "151" And woord.Visible = True)) Then
            woord.Visible = False
            woord6.BackColor = Color.LightYellow
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()

        ElseIf ((lbTel3.Text = "61" And woord.Visible = True) Or (lbTel3.Text = "161" And woord.Visible = True) Or (lbTel3.Text = "261" And woord.Visible = True) Or (lbTel4.Text = "61" And woord.Visible = True) Or (lbTel4.Text = "161" And woord.Visible = True)) Then
            ' Slot 7 covers lbTel3 "61", "161" or "261" and lbTel4 "61" or "161".
            woord.Visible = False
            woord7.BackColor = Color.LightYellow
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()

        ElseIf ((lbTel3.Text = "71" And woord.Visible = True) Or (lbTel3.Text = "171" And woord.Visible = True) Or (lbTel3.Text = "271" And woord.Visible = True) Or (lbTel4.Text = "71" And woord.Visible = True) Or (lbTel4.Text = "171" And woord.Visible = True)) Then
            woord.Visible = False
            woord8.BackColor = Color.LightYellow
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()

        ElseIf ((lbTel3.Text = "81" And woord.Visible = True) Or (lbTel3.Text = "181" And woord.Visible = True) Or (lbTel3.Text = "281" And woord.Visible = True) Or (lbTel4.Text = "81" And woord.Visible = True) Or (lbTel4.Text = "181" And woord.Visible = True)) Then
            woord.Visible = False
            woord9.BackColor = Color.LightYellow
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()

        ElseIf ((lbTel3.Text = "91" And woord.Visible = True) Or (lbTel3.Text = "191" And woord.Visible = True) Or (lbTel3.Text = "291" And woord.Visible = True) Or (lbTel4.Text = "91" And woord.Visible = True) Or (lbTel4.Text = "191" And woord.Visible = True)) Then
            ' Slot 10 is the last one. Counter values not ending in 1, or above 291 for lbTel3 or
            ' 191 for lbTel4, fall through every branch and leave the form unchanged.
            woord.Visible = False
            woord10.BackColor = Color.LightYellow
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Works in two phases: an optional reset of the puzzle area, then two independent If chains
    ''' that load a word. Both chains always run, so if lbTel1 and lbTel2 both hold a listed value,
    ''' the lbTel2 word overwrites puz1x, audio.URL and the letters set by lbTel1. If neither
    ''' matches, the previous word and letters stay in place.
    ''' </summary>
    Private Sub btOef_Click_1(sender As Object, e As EventArgs) Handles btOef.Click

        ' The reset runs only while btOef is visible, and it hides btOef itself. A second pass
        ' through this method skips the reset but still reloads the word.
        If btOef.Visible = True Then
            btOef.Visible = False
            klikX.Visible = False
            puz1y.Visible = False
            ' The answer slots puz1a to puz6a are emptied, so letters from the previous word are
            ' not left behind once the new letters are loaded below.
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            goed1.Visible = False
            goed2.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            ' The prompt is built from whatever tbNaam holds. If it is empty, the sentence starts
            ' with a comma.
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste letters."
        End If

        ' lbTel1 selects from 29 words at values 11, 21 and so on up to 291. Most are paired with
        ' a neighbour that has the same letter set, for example 21 "stuk" and 31 "kust" both load
        ' t, k, s, u. The puz labels hold each distinct letter once, in a fixed scrambled order,
        ' not the word spelled out.
        If lbTel1.Text = "11" Then
            puz1x.Text = "slak"
            ' Each word has its own absolute file path. The file name and the puz1x text are kept
            ' in step by hand, so renaming a word needs both changed.
            audio.URL = "C:\Cyrono-cd\Geluiden\slak.mp3"
            puz1.Text = "a"
            puz2.Text = "k"
            puz3.Text = "s"
            puz4.Text = "l"
            ' Slots the word does not need are set to "", clearing letters left by a longer
            ' earlier word. For example, after "stronk" fills puz6 with "n", choosing "slak"
            ' blanks puz5 and puz6.
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "21" Then
            puz1x.Text = "stuk"
            audio.URL = "C:\Cyrono-cd\Geluiden\stuk.mp3"
            puz1.Text = "t"
            puz2.Text = "k"
            puz3.Text = "s"
            puz4.Text = "u"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "31" Then
            puz1x.Text = "kust"
            audio.URL = "C:\Cyrono-cd\Geluiden\kust.mp3"
            puz1.Text = "t"
            puz2.Text = "k"
            puz3.Text = "s"
            puz4.Text = "u"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "41" Then
            puz1x.Text = "knip"
            audio.URL = "C:\Cyrono-cd\Geluiden\knip.mp3"
            puz1.Text = "i"
            puz2.Text = "k"
            puz3.Text = "p"
            puz4.Text = "n"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "51" Then
            puz1x.Text = "pink"
            audio.URL = "C:\Cyrono-cd\Geluiden\pink.mp3"
            puz1.Text = "i"
            puz2.Text = "k"
            puz3.Text = "p"
            puz4.Text = "n"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "61" Then
            puz1x.Text = "vlok"
            audio.URL = "C:\Cyrono-cd\Geluiden\vlok.mp3"
            puz1.Text = "l"
            puz2.Text = "k"
            puz3.Text = "v"
            puz4.Text = "o"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "71" Then
            puz1x.Text = "volk"
            audio.URL = "C:\Cyrono-cd\Geluiden\volk.mp3"
            puz1.Text = "l"
            puz2.Text = "k"
            puz3.Text = "v"
            puz4.Text = "o"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "81" Then
            puz1x.Text = "plus"
            audio.URL = "C:\Cyrono-cd\Geluiden\plus.mp3"
            puz1.Text = "u"
            puz2.Text = "l"
            puz3.Text = "s"
            puz4.Text = "p"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "91" Then
            puz1x.Text = "spul"
            audio.URL = "C:\Cyrono-cd\Geluiden\spul.mp3"
            puz1.Text = "u"
            puz2.Text = "l"
            puz3.Text = "s"
            puz4.Text = "p"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "101" Then
            puz1x.Text = "toets"
            audio.URL = "C:\Cyrono-cd\Geluiden\toets.mp3"
            ' "toets" has five letters but only four distinct ones (e, t, o, s), so only four
            ' slots are filled.
            puz1.Text = "e"
            puz2.Text = "t"
            puz3.Text = "o"
            puz4.Text = "s"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "111" Then
            puz1x.Text = "stoet"
            audio.URL = "C:\Cyrono-cd\Geluiden\stoet.mp3"
            puz1.Text = "e"
            puz2.Text = "t"
            puz3.Text = "o"
            puz4.Text = "s"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "121" Then
            puz1x.Text = "eens"
            audio.URL = "C:\Cyrono-cd\Geluiden\eens.mp3"
            ' "eens" has three distinct letters, so puz4 to puz6 are blanked and only three letter
            ' labels carry text.
            puz1.Text = "n"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "131" Then
            puz1x.Text = "snee"
            audio.URL = "C:\Cyrono-cd\Geluiden\snee.mp3"
            puz1.Text = "n"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "141" Then
            ' "niets" and "niest" share five distinct letters, filling puz1 to puz5.
            puz1x.Text = "niets"
            audio.URL = "C:\Cyrono-cd\Geluiden\niets.mp3"
            puz1.Text = "s"
            puz2.Text = "n"
            puz3.Text = "t"
            puz4.Text = "e"
            puz5.Text = "i"
            puz6.Text = ""
        ElseIf lbTel1.Text = "151" Then
            puz1x.Text = "niest"
            audio.URL = "C:\Cyrono-cd\Geluiden\niest.mp3"
            puz1.Text = "s"
            puz2.Text = "n"
            puz3.Text = "t"
            puz4.Text = "e"
            puz5.Text = "i"
            puz6.Text = ""
        ElseIf lbTel1.Text = "161" Then
            puz1x.Text = "trek"
            audio.URL = "C:\Cyrono-cd\Geluiden\trek.mp3"
            puz1.Text = "r"
            puz2.Text = "k"
            puz3.Text = "e"
            puz4.Text = "t"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "171" Then
            puz1x.Text = "rekt"
            audio.URL = "C:\Cyrono-cd\Geluiden\rekt.mp3"
            puz1.Text = "r"
            puz2.Text = "k"
            puz3.Text = "e"
            puz4.Text = "t"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "181" Then
            puz1x.Text = "stoep"
            audio.URL = "C:\Cyrono-cd\Geluiden\stoep.mp3"
            puz1.Text = "t"
            puz2.Text = "e"
            puz3.Text = "p"
            puz4.Text = "s"
            puz5.Text = "o"
            puz6.Text = ""
        ElseIf lbTel1.Text = "191" Then
            puz1x.Text = "poets"
            audio.URL = "C:\Cyrono-cd\Geluiden\poets.mp3"
            puz1.Text = "t"
            puz2.Text = "e"
            puz3.Text = "p"
            puz4.Text = "s"
            puz5.Text = "o"
            puz6.Text = ""
        ElseIf lbTel1.Text = "201" Then
            ' "speelt" and "spleet" share the five letters l, p, s, t, e. The repeated e appears
            ' once.
            puz1x.Text = "speelt"
            audio.URL = "C:\Cyrono-cd\Geluiden\speelt.mp3"
            puz1.Text = "l"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "t"
            puz5.Text = "e"
            puz6.Text = ""
        ElseIf lbTel1.Text = "211" Then
            puz1x.Text = "spleet"
            audio.URL = "C:\Cyrono-cd\Geluiden\spleet.mp3"
            puz1.Text = "l"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "t"
            puz5.Text = "e"
            puz6.Text = ""
        ElseIf lbTel1.Text = "221" Then
            ' "plaats" and "slaapt" reduce to s, p, a, l, t, five slots from six letters.
            puz1x.Text = "plaats"
            audio.URL = "C:\Cyrono-cd\Geluiden\plaats.mp3"
            puz1.Text = "s"
            puz2.Text = "p"
            puz3.Text = "a"
            puz4.Text = "l"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel1.Text = "231" Then
            puz1x.Text = "slaapt"
            audio.URL = "C:\Cyrono-cd\Geluiden\slaapt.mp3"
            puz1.Text = "s"
            puz2.Text = "p"
            puz3.Text = "a"
            puz4.Text = "l"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel1.Text = "241" Then
            puz1x.Text = "droom"
            audio.URL = "C:\Cyrono-cd\Geluiden\droom.mp3"
            puz1.Text = "o"
            puz2.Text = "d"
            puz3.Text = "m"
            puz4.Text = "r"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "251" Then
            puz1x.Text = "moord"
            audio.URL = "C:\Cyrono-cd\Geluiden\moord.mp3"
            puz1.Text = "o"
            puz2.Text = "d"
            puz3.Text = "m"
            puz4.Text = "r"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "261" Then
            ' The lbTel1 values 261 and 271 are the only entries in either chain that fill all six
            ' slots, with "stronk" and "snorkt" sharing k, o, s, r, t, n.
            puz1x.Text = "stronk"
            audio.URL = "C:\Cyrono-cd\Geluiden\stronk.mp3"
            puz1.Text = "k"
            puz2.Text = "o"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = "t"
            puz6.Text = "n"
        ElseIf lbTel1.Text = "271" Then
            puz1x.Text = "snorkt"
            audio.URL = "C:\Cyrono-cd\Geluiden\snorkt.mp3"
            puz1.Text = "k"
            puz2.Text = "o"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = "t"
            puz6.Text = "n"
        ElseIf lbTel1.Text = "281" Then
            ' "palm" at 281 and "lamp" at 291 close the lbTel1 list with the same four letters.
            puz1x.Text = "palm"
            audio.URL = "C:\Cyrono-cd\Geluiden\palm.mp3"
            puz1.Text = "m"
            puz2.Text = "a"
            puz3.Text = "p"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "291" Then
            puz1x.Text = "lamp"
            audio.URL = "C:\Cyrono-cd\Geluiden\lamp.mp3"
            puz1.Text = "m"
            puz2.Text = "a"
            puz3.Text = "p"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
        End If

        ' This is a separate If, not an ElseIf of the chain above, so it runs after it and takes
        ' priority. lbTel2 selects from 19 words at 11 to 191 in steps of 10, in pairs or triples
        ' with shared letters. For example 31, 41 and 51 ("leest", "steel", "sleet") all load t,
        ' s, e, l.
        If lbTel2.Text = "11" Then
            puz1x.Text = "stap"
            audio.URL = "C:\Cyrono-cd\Geluiden\stap.mp3"
            puz1.Text = "t"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "21" Then
            puz1x.Text = "spat"
            audio.URL = "C:\Cyrono-cd\Geluiden\spat.mp3"
            puz1.Text = "t"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "a"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "31" Then
            ' "leest" has five letters but four distinct ones, so puz5 and puz6 stay empty.
            puz1x.Text = "leest"
            audio.URL = "C:\Cyrono-cd\Geluiden\leest.mp3"
            puz1.Text = "t"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "41" Then
            puz1x.Text = "steel"
            audio.URL = "C:\Cyrono-cd\Geluiden\steel.mp3"
            puz1.Text = "t"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "51" Then
            puz1x.Text = "sleet"
            audio.URL = "C:\Cyrono-cd\Geluiden\sleet.mp3"
            puz1.Text = "t"
            puz2.Text = "s"
            puz3.Text = "e"
            puz4.Text = "l"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "61" Then
            ' 61, 71 and 81 ("strook", "koorts", "kroost") share o, k, t, r, s.
            puz1x.Text = "strook"
            audio.URL = "C:\Cyrono-cd\Geluiden\strook.mp3"
            puz1.Text = "o"
            puz2.Text = "k"
            puz3.Text = "t"
            puz4.Text = "r"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel2.Text = "71" Then
            puz1x.Text = "koorts"
            audio.URL = "C:\Cyrono-cd\Geluiden\koorts.mp3"
            puz1.Text = "o"
            puz2.Text = "k"
            puz3.Text = "t"
            puz4.Text = "r"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel2.Text = "81" Then
            puz1x.Text = "kroost"
            audio.URL = "C:\Cyrono-cd\Geluiden\kroost.mp3"
            puz1.Text = "o"
            puz2.Text = "k"
            puz3.Text = "t"
            puz4.Text = "r"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel2.Text = "91" Then
            ' "angst" at 91 has no partner word. Its five distinct letters fill puz1 to puz5.
            puz1x.Text = "angst"
            audio.URL = "C:\Cyrono-cd\Geluiden\angst.mp3"
            puz1.Text = "g"
            puz2.Text = "t"
            puz3.Text = "a"
            puz4.Text = "n"
            puz5.Text = "s"
            puz6.Text = ""
        ElseIf lbTel2.Text = "101" Then
            ' 101 to 121 ("kerst", "sterk", "strek") share r, e, s, k, t.
            puz1x.Text = "kerst"
            audio.URL = "C:\Cyrono-cd\Geluiden\kerst.mp3"
            puz1.Text = "r"
            puz2.Text = "e"
            puz3.Text = "s"
            puz4.Text = "k"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel2.Text = "111" Then
            puz1x.Text = "sterk"
            audio.URL = "C:\Cyrono-cd\Geluiden\sterk.mp3"
            puz1.Text = "r"
            puz2.Text = "e"
            puz3.Text = "s"
            puz4.Text = "k"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel2.Text = "121" Then
            puz1x.Text = "strek"
            audio.URL = "C:\Cyrono-cd\Geluiden\strek.mp3"
            puz1.Text = "r"
            puz2.Text = "e"
            puz3.Text = "s"
            puz4.Text = "k"
            puz5.Text = "t"
            puz6.Text = ""
        ElseIf lbTel2.Text = "131" Then
            ' 131 to 151 ("slang", "glans", "langs") share a, s, n, l, g.
            puz1x.Text = "slang"
            audio.URL = "C:\Cyrono-cd\Geluiden\slang.mp3"
            puz1.Text = "a"
            puz2.Text = "s"
            puz3.Text = "n"
            puz4.Text = "l"
            puz5.Text = "g"
            puz6.Text = ""
        ElseIf lbTel2.Text = "141" Then
            puz1x.Text = "glans"
            audio.URL = "C:\Cyrono-cd\Geluiden\glans.mp3"
            puz1.Text = "a"
            puz2.Text = "s"
            puz3.Text = "n"
            puz4.Text = "l"
            puz5.Text = "g"
            puz6.Text = ""
        ElseIf lbTel2.Text = "151" Then
            puz1x.Text = "langs"
            audio.URL = "C:\Cyrono-cd\Geluiden\langs.mp3"
            puz1.Text = "a"
            puz2.Text = "s"
            puz3.Text = "n"
            puz4.Text = "l"
            puz5.Text = "g"
            puz6.Text = ""
        ElseIf lbTel2.Text = "161" Then
            ' "straat" and "staart" have six letters but only t, a, s, r are distinct, so four
            ' slots are used.
            puz1x.Text = "straat"
            audio.URL = "C:\Cyrono-cd\Geluiden\straat.mp3"
            puz1.Text = "t"
            puz2.Text = "a"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "171" Then
            puz1x.Text = "staart"
            audio.URL = "C:\Cyrono-cd\Geluiden\staart.mp3"
            puz1.Text = "t"
            puz2.Text = "a"
            puz3.Text = "s"
            puz4.Text = "r"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel2.Text = "181" Then
            ' "storm" and "morst" close the lbTel2 list. Any other lbTel2 text leaves whatever the
            ' lbTel1 chain or an earlier click loaded.
            puz1x.Text = "storm"
            audio.URL = "C:\Cyrono-cd\Geluiden\storm.mp3"
            puz1.Text = "o"
            puz2.Text = "s"
            puz3.Text = "m"
            puz4.Text = "t"
            puz5.Text = "r"
            puz6.Text = ""
        ElseIf lbTel2.Text = "191" Then
            puz1x.Text = "morst"
            audio.URL = "C:\Cyrono-cd\Geluiden\morst.mp3"
            puz1.Text = "o"
            puz2.Text = "s"
            puz3.Text = "m"
            puz4.Text = "t"
            puz5.Text = "r"
            puz6.Text = ""
        End If

    End Sub
End Class
