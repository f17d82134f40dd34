' A one-shot tick clears whichever goed picture is showing, records which one it was in lbTel10,
' and then picks the next word to present from the counter labels. Four separate If chains read
' the text of lbTel1, lbTel2, lbTel4 and lbTel5 in that order, and each match writes a word into
' puz1x and points the audio player at an mp3 of the same name. All state is shared through
' control properties rather than variables, so whatever code advances the counters and re-enables
' Timer2000 drives which word comes up next.
Imports AxWMPLib
Partial Public Class slang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The visibility of goed1 and goed2 is the only thing the tick reads to choose which set of
    ''' controls to hide; if both are visible, goed1 wins and goed2 stays on screen.
    ''' </summary>
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each matching case replaces the player's URL; when no case matches, the player keeps
    ''' whatever clip it already had.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents klikX As System.Windows.Forms.Label
    ''' <summary>
    ''' If more than one chain matches on the same tick, this label ends up with the word from the
    ''' last matching chain, since later chains overwrite earlier ones.
    ''' </summary>
    Friend WithEvents puz1x As System.Windows.Forms.Label
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Set to "1" or "2" to record which picture was cleared; left unchanged when neither picture
    ''' was visible.
    ''' </summary>
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The counter labels are compared as exact strings, so "6" matches but "06" or " 6" does not,
    ''' and a value between listed steps selects nothing.
    ''' </summary>
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs the clear-then-select sequence once per Timer2000 tick; it has no return value and
    ''' reports only through the controls it changes.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first makes each tick fire once; the code that enables Timer2000
        ' must enable it again to get another run.
        Timer2000.Enabled = False
        ' The ElseIf means at most one picture and its matching raad control are hidden per tick,
        ' and klikX is hidden in either case.
        If goed1.Visible = True Then
            lbTel10.Text = "1"
            goed1.Visible = False
            raad1.Visible = False
            klikX.Visible = False
        ElseIf goed2.Visible = True Then
            lbTel10.Text = "2"
            goed2.Visible = False
            klikX.Visible = False
            raad2.Visible = False
        End If
        ' lbTel1 steps by 10 from "6" to "146", which gives 15 words; for example "16" selects
        ' "morst" and "146" selects "sterk".
        If lbTel1.Text = "6" Then
            puz1x.Text = "slang"
            ' In every case the file name is the word plus ".mp3" in the same folder, so a new
            ' entry needs both the text and a file with that exact name.
            audio.URL = "C:\Cyrono-cd\Geluiden\slang.mp3"
        ElseIf lbTel1.Text = "16" Then
            puz1x.Text = "morst"
            audio.URL = "C:\Cyrono-cd\Geluiden\morst.mp3"
        ElseIf lbTel1.Text = "26" Then
            puz1x.Text = "slaapt"
            audio.URL = "C:\Cyrono-cd\Geluiden\slaapt.mp3"
        ElseIf lbTel1.Text = "36" Then
            puz1x.Text = "strook"
            audio.URL = "C:\Cyrono-cd\Geluiden\strook.mp3"
        ElseIf lbTel1.Text = "46" Then
            puz1x.Text = "klemt"
            audio.URL = "C:\Cyrono-cd\Geluiden\klemt.mp3"
        ElseIf lbTel1.Text = "56" Then
            puz1x.Text = "stang"
            audio.URL = "C:\Cyrono-cd\Geluiden\stang.mp3"
        ElseIf lbTel1.Text = "66" Then
            puz1x.Text = "proest"
            audio.URL = "C:\Cyrono-cd\Geluiden\proest.mp3"
        ElseIf lbTel1.Text = "76" Then
            puz1x.Text = "kermt"
            audio.URL = "C:\Cyrono-cd\Geluiden\kermt.mp3"
        ElseIf lbTel1.Text = "86" Then
            puz1x.Text = "stroop"
            audio.URL = "C:\Cyrono-cd\Geluiden\stroop.mp3"
        ElseIf lbTel1.Text = "96" Then
            puz1x.Text = "sleept"
            audio.URL = "C:\Cyrono-cd\Geluiden\sleept.mp3"
        ElseIf lbTel1.Text = "106" Then
            puz1x.Text = "stoort"
            audio.URL = "C:\Cyrono-cd\Geluiden\stoort.mp3"
        ElseIf lbTel1.Text = "116" Then
            puz1x.Text = "strijk"
            audio.URL = "C:\Cyrono-cd\Geluiden\strijk.mp3"
        ElseIf lbTel1.Text = "126" Then
            puz1x.Text = "frats"
            audio.URL = "C:\Cyrono-cd\Geluiden\frats.mp3"
        ElseIf lbTel1.Text = "136" Then
            puz1x.Text = "sport"
            audio.URL = "C:\Cyrono-cd\Geluiden\sport.mp3"
        ElseIf lbTel1.Text = "146" Then
            puz1x.Text = "sterk"
            audio.URL = "C:\Cyrono-cd\Geluiden\sterk.mp3"
        End If

        ' lbTel2 uses the same 6, 16, …, 146 steps as lbTel1, but with its own word list; "smart"
        ' is used at both "16" and "126".
        If lbTel2.Text = "6" Then
            puz1x.Text = "storm"
            audio.URL = "C:\Cyrono-cd\Geluiden\storm.mp3"
        ElseIf lbTel2.Text = "16" Then
            puz1x.Text = "smart"
            audio.URL = "C:\Cyrono-cd\Geluiden\smart.mp3"
        ElseIf lbTel2.Text = "26" Then
            puz1x.Text = "krast"
            audio.URL = "C:\Cyrono-cd\Geluiden\krast.mp3"
        ElseIf lbTel2.Text = "36" Then
            puz1x.Text = "snorkt"
            audio.URL = "C:\Cyrono-cd\Geluiden\snorkt.mp3"
        ElseIf lbTel2.Text = "46" Then
            puz1x.Text = "grenst"
            audio.URL = "C:\Cyrono-cd\Geluiden\grenst.mp3"
        ElseIf lbTel2.Text = "56" Then
            puz1x.Text = "staart"
            audio.URL = "C:\Cyrono-cd\Geluiden\staart.mp3"
        ElseIf lbTel2.Text = "66" Then
            puz1x.Text = "knort"
            audio.URL = "C:\Cyrono-cd\Geluiden\knort.mp3"
        ElseIf lbTel2.Text = "76" Then
            puz1x.Text = "stort"
            audio.URL = "C:\Cyrono-cd\Geluiden\stort.mp3"
        ElseIf lbTel2.Text = "86" Then
            puz1x.Text = "glans"
            audio.URL = "C:\Cyrono-cd\Geluiden\glans.mp3"
        ElseIf lbTel2.Text = "96" Then
            puz1x.Text = "strook"
            audio.URL = "C:\Cyrono-cd\Geluiden\strook.mp3"
        ElseIf lbTel2.Text = "106" Then
            puz1x.Text = "sport"
            audio.URL = "C:\Cyrono-cd\Geluiden\sport.mp3"
        ElseIf lbTel2.Text = "116" Then
            puz1x.Text = "kerst"
            audio.URL = "C:\Cyrono-cd\Geluiden\kerst.mp3"
        ElseIf lbTel2.Text = "126" Then
            puz1x.Text = "smart"
            audio.URL = "C:\Cyrono-cd\Geluiden\smart.mp3"
        ElseIf lbTel2.Text = "136" Then
            puz1x.Text = "sproet"
            audio.URL = "C:\Cyrono-cd\Geluiden\sproet.mp3"
        ElseIf lbTel2.Text = "146" Then
            puz1x.Text = "proost"
            audio.URL = "C:\Cyrono-cd\Geluiden\proost.mp3"
        End If

        ' lbTel4 alternates gaps of 4 and 8 (5, 9, 17, 21, …, 113, 117), and each pair of
        ' neighbouring steps holds two words with the same letters, such as "stol" at 5 and "lost"
        ' at 9.
        If lbTel4.Text = "5" Then
            puz1x.Text = "stol"
            ' The first word of each lbTel4 pair sits at the lower value of the pair and its
            ' rearranged partner sits 4 higher.
            audio.URL = "C:\Cyrono-cd\Geluiden\stol.mp3"
        ElseIf lbTel4.Text = "9" Then
            puz1x.Text = "lost"
            audio.URL = "C:\Cyrono-cd\Geluiden\lost.mp3"
        ElseIf lbTel4.Text = "17" Then
            puz1x.Text = "spat"
            audio.URL = "C:\Cyrono-cd\Geluiden\spat.mp3"
        ElseIf lbTel4.Text = "21" Then
            puz1x.Text = "stap"
            audio.URL = "C:\Cyrono-cd\Geluiden\stap.mp3"
        ElseIf lbTel4.Text = "29" Then
            puz1x.Text = "trap"
            audio.URL = "C:\Cyrono-cd\Geluiden\trap.mp3"
        ElseIf lbTel4.Text = "33" Then
            puz1x.Text = "prat"
            audio.URL = "C:\Cyrono-cd\Geluiden\prat.mp3"
        ElseIf lbTel4.Text = "41" Then
            puz1x.Text = "brak"
            audio.URL = "C:\Cyrono-cd\Geluiden\brak.mp3"
        ElseIf lbTel4.Text = "45" Then
            puz1x.Text = "bark"
            audio.URL = "C:\Cyrono-cd\Geluiden\bark.mp3"
        ElseIf lbTel4.Text = "53" Then
            puz1x.Text = "kost"
            audio.URL = "C:\Cyrono-cd\Geluiden\kost.mp3"
        ElseIf lbTel4.Text = "57" Then
            puz1x.Text = "kots"
            audio.URL = "C:\Cyrono-cd\Geluiden\kots.mp3"
        ElseIf lbTel4.Text = "65" Then
            puz1x.Text = "stip"
            audio.URL = "C:\Cyrono-cd\Geluiden\stip.mp3"
        ElseIf lbTel4.Text = "69" Then
            puz1x.Text = "pist"
            audio.URL = "C:\Cyrono-cd\Geluiden\pist.mp3"
        ElseIf lbTel4.Text = "77" Then
            puz1x.Text = "spil"
            audio.URL = "C:\Cyrono-cd\Geluiden\spil.mp3"
        ElseIf lbTel4.Text = "81" Then
            puz1x.Text = "pils"
            audio.URL = "C:\Cyrono-cd\Geluiden\pils.mp3"
        ElseIf lbTel4.Text = "89" Then
            puz1x.Text = "trok"
            audio.URL = "C:\Cyrono-cd\Geluiden\trok.mp3"
        ElseIf lbTel4.Text = "93" Then
            puz1x.Text = "krot"
            audio.URL = "C:\Cyrono-cd\Geluiden\krot.mp3"
        ElseIf lbTel4.Text = "101" Then
            puz1x.Text = "slak"
            audio.URL = "C:\Cyrono-cd\Geluiden\slak.mp3"
        ElseIf lbTel4.Text = "105" Then
            puz1x.Text = "laks"
            audio.URL = "C:\Cyrono-cd\Geluiden\laks.mp3"
        ElseIf lbTel4.Text = "113" Then
            puz1x.Text = "trog"
            audio.URL = "C:\Cyrono-cd\Geluiden\trog.mp3"
        ElseIf lbTel4.Text = "117" Then
            puz1x.Text = "gort"
            audio.URL = "C:\Cyrono-cd\Geluiden\gort.mp3"
        End If

        ' lbTel5 alternates gaps of 5 and 10 (6, 11, 21, 26, …, 141, 146), again in pairs of words
        ' with the same letters, such as "tronk" at 6 and "knort" at 11.
        If lbTel5.Text = "6" Then
            puz1x.Text = "tronk"
            ' Because this chain runs last, a match here overrides any word and clip chosen by the
            ' lbTel1, lbTel2 or lbTel4 chains on the same tick.
            audio.URL = "C:\Cyrono-cd\Geluiden\tronk.mp3"
        ElseIf lbTel5.Text = "11" Then
            puz1x.Text = "knort"
            audio.URL = "C:\Cyrono-cd\Geluiden\knort.mp3"
        ElseIf lbTel5.Text = "21" Then
            puz1x.Text = "sport"
            audio.URL = "C:\Cyrono-cd\Geluiden\sport.mp3"
        ElseIf lbTel5.Text = "26" Then
            puz1x.Text = "strop"
            audio.URL = "C:\Cyrono-cd\Geluiden\strop.mp3"
        ElseIf lbTel5.Text = "36" Then
            puz1x.Text = "sterk"
            audio.URL = "C:\Cyrono-cd\Geluiden\sterk.mp3"
        ElseIf lbTel5.Text = "41" Then
            puz1x.Text = "kerst"
            audio.URL = "C:\Cyrono-cd\Geluiden\kerst.mp3"
        ElseIf lbTel5.Text = "51" Then
            puz1x.Text = "trams"
            audio.URL = "C:\Cyrono-cd\Geluiden\trams.mp3"
        ElseIf lbTel5.Text = "56" Then
            puz1x.Text = "smart"
            audio.URL = "C:\Cyrono-cd\Geluiden\smart.mp3"
        ElseIf lbTel5.Text = "66" Then
            puz1x.Text = "stort"
            audio.URL = "C:\Cyrono-cd\Geluiden\stort.mp3"
        ElseIf lbTel5.Text = "71" Then
            puz1x.Text = "strot"
            audio.URL = "C:\Cyrono-cd\Geluiden\strot.mp3"
        ElseIf lbTel5.Text = "81" Then
            puz1x.Text = "glans"
            audio.URL = "C:\Cyrono-cd\Geluiden\glans.mp3"
        ElseIf lbTel5.Text = "86" Then
            puz1x.Text = "langs"
            audio.URL = "C:\Cyrono-cd\Geluiden\langs.mp3"
        ElseIf lbTel5.Text = "96" Then
            puz1x.Text = "strook"
            audio.URL = "C:\Cyrono-cd\Geluiden\strook.mp3"
        ElseIf lbTel5.Text = "101" Then
            puz1x.Text = "koorts"
            audio.URL = "C:\Cyrono-cd\Geluiden\koorts.mp3"
        ElseIf lbTel5.Text = "111" Then
            puz1x.Text = "leest"
            audio.URL = "C:\Cyrono-cd\Geluiden\leest.mp3"
        ElseIf lbTel5.Text = "116" Then
            puz1x.Text = "steel"
            audio.URL = "C:\Cyrono-cd\Geluiden\steel.mp3"
        ElseIf lbTel5.Text = "126" Then
            ' "niets" at 126 and "stien" at 131 form one pair of this chain, with the partner 5
            ' higher, as in every other lbTel5 pair.
            puz1x.Text = "niets"
            audio.URL = "C:\Cyrono-cd\Geluiden\niets.mp3"
        ElseIf lbTel5.Text = "131" Then
            puz1x.Text = "stien"
            audio.URL = "C:\Cyrono-cd\Geluiden\stien.mp3"
        ElseIf lbTel5.Text = "141" Then
            puz1x.Text = "rots"
            audio.URL = "C:\Cyrono-cd\Geluiden\rots.mp3"
        ElseIf lbTel5.Text = "146" Then
            ' "tors" at 146 is the highest value handled here; larger counter values leave puz1x
            ' and the player unchanged.
            puz1x.Text = "tors"
            audio.URL = "C:\Cyrono-cd\Geluiden\tors.mp3"
        End If

    End Sub

End Class
