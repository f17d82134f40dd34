' Runs a step-by-step word and picture exercise, keeping all progress as text in the labels lbTel1
' to lbTel7. Timer4000_Tick is a one-shot step: while goed2c is visible it swaps to the picture
' for the lbTel7 value and assigns a sound file to audio.URL, and at "16" it ends the run by
' starting Timer2000; it then clears a feedback set if goed1b is visible. The click handlers lb1a
' to lb4a test the counters lbTel1 to lbTel6 in a fixed order. The first matching value advances
' that counter by one, hides the clicked label and fills a target label with a word. A click that
' matches nothing shows foutx and fout1 and leaves every counter unchanged.
Partial Public Class voetbalwedstrijd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one Timer4000 tick in two independent parts: a picture step chosen by lbTel7, then a
    ''' reset of the goed1b feedback group. For the values "2" to "15" lbTel7 is only read here; the
    ''' sole write is the jump from "16" to "20".
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        ' Disabling first makes the timer a one-shot, so each time it is enabled the step below
        ' runs once instead of repeating every interval.
        Timer4000.Enabled = False
        ' Each branch hides pic(n-1), shows pic(n) and assigns that step's clip, so moving from
        ' n-1 to n swaps one picture for the next. For example, lbTel7 = "2" hides pic1 and shows
        ' pic2 with boekenkast.mp3. The values are compared as text, so "02" or " 2" match no
        ' branch, and nothing in this chain happens while goed2c is hidden.
        If goed2c.Visible And lbTel7.Text = "2" Then
            pic1.Visible = False
            pic2.Visible = True
            ' The path is absolute and fixed for each branch; it is not built from the lbTel7
            ' value.
            audio.URL = "C:\Cyrono-cd\Geluiden\boekenkast.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "3" Then
            pic2.Visible = False
            pic3.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\circustent.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "4" Then
            pic3.Visible = False
            pic4.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\geneesmiddelen.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "5" Then
            pic4.Visible = False
            pic5.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\vergrootglas.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "6" Then
            pic5.Visible = False
            pic6.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\kleurpotloden.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "7" Then
            pic6.Visible = False
            pic7.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\ziekenwagen.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "8" Then
            pic7.Visible = False
            pic8.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\potloodslijper.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "9" Then
            pic8.Visible = False
            pic9.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\schommelpaard.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "10" Then
            pic9.Visible = False
            pic10.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\sleutelgat.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "11" Then
            pic10.Visible = False
            pic11.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\zandloper.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "12" Then
            pic11.Visible = False
            pic12.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\wegwijzer.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "13" Then
            pic12.Visible = False
            pic13.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\waterketel.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "14" Then
            pic13.Visible = False
            pic14.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\vuurtoren.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "15" Then
            pic14.Visible = False
            pic15.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\televisietoestel.mp3"

        ElseIf goed2c.Visible And lbTel7.Text = "16" Then
            ' No branch tests "20", so once this is written, later ticks with goed2c visible leave
            ' the pictures and the audio untouched.
            lbTel7.Text = "20"
            pic15.Visible = False
            lbInfo.Visible = False
            voor10.Visible = False
            na16.Visible = False
            raad0.Text = ""
            ' Only this final step starts Timer2000. Timer4000 stays disabled because of the first
            ' line of this handler.
            Timer2000.Enabled = True
        End If

        ' Its place after the picture step matters, because it hides goed2c. If it ran first,
        ' every goed2c test above would fail in the same tick. Example: with goed1b and goed2c
        ' both visible and lbTel7 = "5", the tick first shows pic5 and only then hides both
        ' markers.
        If goed1b.Visible Then
            goed1b.Visible = False
            goed2c.Visible = False
            raad2.Visible = False
            zon1.Visible = False
            ' deel1 and deel2 are emptied along with hiding raad2 and zon1, which leaves both text
            ' fields blank.
            deel1.Text = ""
            deel2.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Answers a click on lb1a by searching the counters for a step at which lb1a is the expected
    ''' choice. Across the four click handlers in this class part, each counter value is accepted by
    ''' at most one label, so a given value has a single correct click among lb1a to lb4a.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Order matters here: lbTel1 is tested first and lbTel6 last, and only the first match
        ' acts. If lbTel1 is "4" and lbTel2 is "6" at the same time, only lbTel1 advances, and
        ' lbTel2 needs a second click.
        If lbTel1.Text = "4" Then
            ' Counters advance by writing the next number as text, not by arithmetic. Every branch
            ' in these handlers moves its counter by exactly one, here from "4" to "5".
            lbTel1.Text = "5"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "schicht"
            ' Which tick shows follows the target label's number in every branch of these
            ' handlers. Even-numbered targets (lb2b, lb4b, lb6b, lb8b, lb10b) show goed2 and hide
            ' goed1, and odd-numbered ones (lb1b, lb3b, lb5b, lb7b, lb9b) do the reverse. goedx is
            ' shown on every match.
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "man"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            lb1a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "mand"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            lb1a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "beeld"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            lb1a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "glas"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "taart"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "sprietje"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "vleugel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "lantaarn"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lb1a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "toren"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "water"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "middel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "stroming"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "borstel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            lb1a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "boek"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            lb1a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "telefoon"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            lb1a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "agent"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same ordered search as lb1a_Click, but with the values at which lb2a is the correct label,
    ''' for example lbTel1 "6", "16" and "27".
    ''' </summary>
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "kast"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "bloem"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            lb2a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "hemd"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            lb2a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "paard"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            lb2a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "nest"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "loper"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "papier"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            lb2a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "wagen"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            lb2a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "borstel"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "lichtje"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            lb2a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "wedstrijd"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "wonder"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            lb2a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "gever"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            lb2a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "tent"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            lb2a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "betaling"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            lb2a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "opvoering"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The lb3a version of the search accepts two or three values per counter, such as lbTel1 "8"
    ''' and "19". It tests the counters in the same order, lbTel1 to lbTel6.
    ''' </summary>
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb3a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "arm"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb3a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "bus"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            lb3a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "bak"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            lb3a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "ham"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lb3a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "buitjes"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lb3a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "veter"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            lb3a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "molen"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            lb3a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "kramer"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            lb3a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "stalling"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" Then
            lbTel5.Text = "30"
            lb3a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "wafel"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            lb3a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "vrees"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            lb3a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "museum"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "30"
            lb3a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "chauffeur"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The lb4a version of the search, tried in the same counter order lbTel1 to lbTel6, with two
    ''' or three accepted values per counter.
    ''' </summary>
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        ' lbTel1 "10" moves to "11" and fills lb10b with "tent"; lb10b is even, so goed2 is shown.
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            lb4a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "tent"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            lb4a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "boek"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            lb4a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "baars"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            lb4a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "stuk"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            lb4a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "tuin"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lb4a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "ketting"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb4a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "deksel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            lb4a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "kamer"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            lb4a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "kamer"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            lb4a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "pasta"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            lb4a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "rapport"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            lb4a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "persoon"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            lb4a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "hemel"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            lb4a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "kijker"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            lb4a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "potloden"
            goed1.Visible = True
            goed2.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            lb4a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "kazerne"
            goed2.Visible = True
            goed1.Visible = False
            goedx.Visible = True
        Else
            foutx.Visible = True
            fout1.Visible = True
        End If

    End Sub
End Class
