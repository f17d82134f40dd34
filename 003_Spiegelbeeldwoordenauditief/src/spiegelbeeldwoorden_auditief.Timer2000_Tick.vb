' Runs when a countdown timer fires and moves the form from its previous screen to a listening
' prompt that greets the user by the name in tbNaam. It then picks one sound file for the audio
' control from a fixed folder. The choice is made by reading five counter labels, lbTel1 through
' lbTel5, in turn. Each label has its own lookup table from a short numeric string to a file name.
' The tables run one after another, so the last label holding a recognised value sets the file.
' Other code must set the labels, and a label that should not take part must hold a value outside
' its table.
Imports System.Data.SqlServerCe

Partial Public Class spiegelbeeldwoorden_auditief
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the Tick event of Timer2000. All of its work happens on the UI thread, so it can
    ''' change controls directly. It returns nothing; its only results are which controls are
    ''' visible, the prompt text, and the audio control's URL.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Turning the timer off first makes this a one-shot handler, so the screen switch and the
        ' file choice happen once per start of Timer2000. Without this line it would fire again
        ' every interval and keep resetting the prompt and the URL until something else stopped
        ' it.
        Timer2000.Enabled = False
        ' The audio control is shown before any URL is chosen. It also stays visible when no label
        ' matches, and then it keeps whatever URL it held before.
        audio.Visible = True
        goed1.Visible = False
        raad1.Visible = False
        ' The prompt joins a fixed sentence with the current contents of tbNaam. An empty name box
        ' still gives a sentence, just with nothing before the final " !". The hyphens are part of
        ' the literal text shown on screen.
        raad0.Text = "klik op de wit-te drie-hoek en luis-ter goed, " & tbNaam.Text & " !"
        ' Panel2 is shown and Panel3 and Panel1b are hidden. This makes Panel2 the active screen
        ' while the sound is offered.
        Panel2.Visible = True
        Panel3.Visible = False
        Panel1b.Visible = False
        ' Each table accepts only the exact strings "2", "3", "4" and the four values 11–14,
        ' 21–24, and so on up to 91–94. Values such as "1", "5", "15" or "02" match nothing. The
        ' comparison is ordinary string equality on the label text, so no numeric parsing happens.
        If lbTel1.Text = "2" Then
            ' Paths are absolute and fixed to one folder on drive C. The running machine must have
            ' each referenced mp3 at exactly that location.
            audio.URL = "C:\Cyrono-cd\Geluiden\gil.mp3"
        ElseIf lbTel1.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pil.mp3"
        ElseIf lbTel1.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lip.mp3"
        ElseIf lbTel1.Text = "11" Then
            ' Within a group of ten, the file names come in letter-reversed pairs: ken at 11 and
            ' nek at 12, then nep at 13 and pen at 14. A key's last digit says which word of its
            ' group is played.
            audio.URL = "C:\Cyrono-cd\Geluiden\ken.mp3"
        ElseIf lbTel1.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nek.mp3"
        ElseIf lbTel1.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nep.mp3"
        ElseIf lbTel1.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pen.mp3"
        ElseIf lbTel1.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\som.mp3"
        ElseIf lbTel1.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mos.mp3"
        ElseIf lbTel1.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\los.mp3"
        ElseIf lbTel1.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sol.mp3"
        ElseIf lbTel1.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kip.mp3"
        ElseIf lbTel1.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pik.mp3"
        ElseIf lbTel1.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lik.mp3"
        ElseIf lbTel1.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kil.mp3"
        ElseIf lbTel1.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\let.mp3"
        ElseIf lbTel1.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tel.mp3"
        ElseIf lbTel1.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tem.mp3"
        ElseIf lbTel1.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\met.mp3"
        ElseIf lbTel1.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lam.mp3"
        ElseIf lbTel1.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mal.mp3"
        ElseIf lbTel1.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mat.mp3"
        ElseIf lbTel1.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tam.mp3"
        ElseIf lbTel1.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tor.mp3"
        ElseIf lbTel1.Text = "62" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rot.mp3"
        ElseIf lbTel1.Text = "63" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mot.mp3"
        ElseIf lbTel1.Text = "64" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tom.mp3"
        ElseIf lbTel1.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tal.mp3"
        ElseIf lbTel1.Text = "72" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lat.mp3"
        ElseIf lbTel1.Text = "73" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kat.mp3"
        ElseIf lbTel1.Text = "74" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tak.mp3"
        ElseIf lbTel1.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sul.mp3"
        ElseIf lbTel1.Text = "82" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lus.mp3"
        ElseIf lbTel1.Text = "83" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mug.mp3"
        ElseIf lbTel1.Text = "84" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gum.mp3"
        ElseIf lbTel1.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lot.mp3"
        ElseIf lbTel1.Text = "92" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tol.mp3"
        ElseIf lbTel1.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rik.mp3"
        ElseIf lbTel1.Text = "94" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kir.mp3"
        End If
        ' This chain is a separate If, not an ElseIf of the first one. A match here overwrites any
        ' URL the lbTel1 table just set. For example, lbTel1 = "12" first selects nek.mp3; if
        ' lbTel2 is also "12", raap.mp3 replaces it.
        If lbTel2.Text = "2" Then
            ' Keys in the lbTel2 table map to longer words than the lbTel1 table. The same file
            ' can still appear under more than one key, as pool does here for "2" and for "73".
            audio.URL = "C:\Cyrono-cd\Geluiden\pool.mp3"
        ElseIf lbTel2.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pook.mp3"
        ElseIf lbTel2.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koop.mp3"
        ElseIf lbTel2.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\paar.mp3"
        ElseIf lbTel2.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raap.mp3"
        ElseIf lbTel2.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\reep.mp3"
        ElseIf lbTel2.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\peer.mp3"
        ElseIf lbTel2.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geel.mp3"
        ElseIf lbTel2.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leeg.mp3"
        ElseIf lbTel2.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leem.mp3"
        ElseIf lbTel2.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meel.mp3"
        ElseIf lbTel2.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niet.mp3"
        ElseIf lbTel2.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tien.mp3"
        ElseIf lbTel2.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toon.mp3"
        ElseIf lbTel2.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noot.mp3"
        ElseIf lbTel2.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riek.mp3"
        ElseIf lbTel2.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kier.mp3"
        ElseIf lbTel2.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pier.mp3"
        ElseIf lbTel2.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riep.mp3"
        ElseIf lbTel2.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raam.mp3"
        ElseIf lbTel2.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maar.mp3"
        ElseIf lbTel2.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maan.mp3"
        ElseIf lbTel2.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\naam.mp3"
        ElseIf lbTel2.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rook.mp3"
        ElseIf lbTel2.Text = "62" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koor.mp3"
        ElseIf lbTel2.Text = "63" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moor.mp3"
        ElseIf lbTel2.Text = "64" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\room.mp3"
        ElseIf lbTel2.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mier.mp3"
        ElseIf lbTel2.Text = "72" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riem.mp3"
        ElseIf lbTel2.Text = "73" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pool.mp3"
        ElseIf lbTel2.Text = "74" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loop.mp3"
        ElseIf lbTel2.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kool.mp3"
        ElseIf lbTel2.Text = "82" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\look.mp3"
        ElseIf lbTel2.Text = "83" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rood.mp3"
        ElseIf lbTel2.Text = "84" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\door.mp3"
        ElseIf lbTel2.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keel.mp3"
        ElseIf lbTel2.Text = "92" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leek.mp3"
        ElseIf lbTel2.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\neem.mp3"
        ElseIf lbTel2.Text = "94" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meen.mp3"
        End If
        ' The third table overrides both earlier ones whenever lbTel3 matches. Example: lbTel1 =
        ' "12" and lbTel3 = "2" end with geut.mp3, not nek.mp3.
        If lbTel3.Text = "2" Then
            ' Several lbTel3 keys share files: geut appears for "2", "63" and "92", and reuk and
            ' keur also repeat. A file name alone therefore cannot tell which key chose it.
            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"
        ElseIf lbTel3.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\reuk.mp3"
        ElseIf lbTel3.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keur.mp3"
        ElseIf lbTel3.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijn.mp3"
        ElseIf lbTel3.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nijl.mp3"
        ElseIf lbTel3.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nijp.mp3"
        ElseIf lbTel3.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pijn.mp3"
        ElseIf lbTel3.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\soep.mp3"
        ElseIf lbTel3.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poes.mp3"
        ElseIf lbTel3.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poel.mp3"
        ElseIf lbTel3.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loep.mp3"
        ElseIf lbTel3.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\luim.mp3"
        ElseIf lbTel3.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\muil.mp3"
        ElseIf lbTel3.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mijl.mp3"
        ElseIf lbTel3.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijm.mp3"
        ElseIf lbTel3.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\guit.mp3"
        ElseIf lbTel3.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuig.mp3"
        ElseIf lbTel3.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kuil.mp3"
        ElseIf lbTel3.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\luik.mp3"
        ElseIf lbTel3.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moer.mp3"
        ElseIf lbTel3.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roem.mp3"
        ElseIf lbTel3.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moen.mp3"
        ElseIf lbTel3.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noem.mp3"
        ElseIf lbTel3.Text = "61" Then
            ' Keys 61 and 62 reuse the reuk and keur files already chosen by keys 3 and 4 of this
            ' same table.
            audio.URL = "C:\Cyrono-cd\Geluiden\reuk.mp3"
        ElseIf lbTel3.Text = "62" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keur.mp3"
        ElseIf lbTel3.Text = "63" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"
        ElseIf lbTel3.Text = "64" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"
        ElseIf lbTel3.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roet.mp3"
        ElseIf lbTel3.Text = "72" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toer.mp3"
        ElseIf lbTel3.Text = "73" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loer.mp3"
        ElseIf lbTel3.Text = "74" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roel.mp3"
        ElseIf lbTel3.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poel.mp3"
        ElseIf lbTel3.Text = "82" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loep.mp3"
        ElseIf lbTel3.Text = "83" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koel.mp3"
        ElseIf lbTel3.Text = "84" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loek.mp3"
        ElseIf lbTel3.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"
        ElseIf lbTel3.Text = "92" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"
        ElseIf lbTel3.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\guit.mp3"
        ElseIf lbTel3.Text = "94" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuig.mp3"
        End If
        ' The fourth table again runs regardless of the earlier matches. Among the first four
        ' tables, lbTel4 has the final say.
        If lbTel4.Text = "2" Then
            ' The lbTel4 table reuses files from the other tables under different keys. tal, tak
            ' and kat here match lbTel1 keys 71, 74 and 73. So the same key value can play
            ' different files depending on which label holds it.
            audio.URL = "C:\Cyrono-cd\Geluiden\tal.mp3"
        ElseIf lbTel4.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tak.mp3"
        ElseIf lbTel4.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kat.mp3"
        ElseIf lbTel4.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leem.mp3"
        ElseIf lbTel4.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meel.mp3"
        ElseIf lbTel4.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geel.mp3"
        ElseIf lbTel4.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leeg.mp3"
        ElseIf lbTel4.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\soep.mp3"
        ElseIf lbTel4.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poes.mp3"
        ElseIf lbTel4.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poel.mp3"
        ElseIf lbTel4.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loep.mp3"
        ElseIf lbTel4.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\reuk.mp3"
        ElseIf lbTel4.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keur.mp3"
        ElseIf lbTel4.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"
        ElseIf lbTel4.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"
        ElseIf lbTel4.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niet.mp3"
        ElseIf lbTel4.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tien.mp3"
        ElseIf lbTel4.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toon.mp3"
        ElseIf lbTel4.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noot.mp3"
        ElseIf lbTel4.Text = "51" Then
            ' Keys 51–54 of this table use the same four files as lbTel1 keys 81–84, but in a
            ' different order.
            audio.URL = "C:\Cyrono-cd\Geluiden\lus.mp3"
        ElseIf lbTel4.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sul.mp3"
        ElseIf lbTel4.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gum.mp3"
        ElseIf lbTel4.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mug.mp3"
        ElseIf lbTel4.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tol.mp3"
        ElseIf lbTel4.Text = "62" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lot.mp3"
        ElseIf lbTel4.Text = "63" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rik.mp3"
        ElseIf lbTel4.Text = "64" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kir.mp3"
        ElseIf lbTel4.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rook.mp3"
        ElseIf lbTel4.Text = "72" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koor.mp3"
        ElseIf lbTel4.Text = "73" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moor.mp3"
        ElseIf lbTel4.Text = "74" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\room.mp3"
        ElseIf lbTel4.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nijp.mp3"
        ElseIf lbTel4.Text = "82" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pijn.mp3"
        ElseIf lbTel4.Text = "83" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijn.mp3"
        ElseIf lbTel4.Text = "84" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nijl.mp3"
        ElseIf lbTel4.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riek.mp3"
        ElseIf lbTel4.Text = "92" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kier.mp3"
        ElseIf lbTel4.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pier.mp3"
        ElseIf lbTel4.Text = "94" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riep.mp3"
        End If
        ' The last table has the final word. If lbTel5 holds any key it recognises, its file is
        ' the one the audio control ends up with, whatever lbTel1 through lbTel4 contain.
        If lbTel5.Text = "2" Then
            ' Key "2" and key "92" of this table both select tuig.mp3. A change to one row does
            ' not change the other.
            audio.URL = "C:\Cyrono-cd\Geluiden\tuig.mp3"
        ElseIf lbTel5.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\luik.mp3"
        ElseIf lbTel5.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kuil.mp3"
        ElseIf lbTel5.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pik.mp3"
        ElseIf lbTel5.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kip.mp3"
        ElseIf lbTel5.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kil.mp3"
        ElseIf lbTel5.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lik.mp3"
        ElseIf lbTel5.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijm.mp3"
        ElseIf lbTel5.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mijl.mp3"
        ElseIf lbTel5.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\muil.mp3"
        ElseIf lbTel5.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\luim.mp3"
        ElseIf lbTel5.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mier.mp3"
        ElseIf lbTel5.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riem.mp3"
        ElseIf lbTel5.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pool.mp3"
        ElseIf lbTel5.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loop.mp3"
        ElseIf lbTel5.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\met.mp3"
        ElseIf lbTel5.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tem.mp3"
        ElseIf lbTel5.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tel.mp3"
        ElseIf lbTel5.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\let.mp3"
        ElseIf lbTel5.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maar.mp3"
        ElseIf lbTel5.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raam.mp3"
        ElseIf lbTel5.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\naam.mp3"
        ElseIf lbTel5.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maan.mp3"
        ElseIf lbTel5.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moen.mp3"
        ElseIf lbTel5.Text = "62" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noem.mp3"
        ElseIf lbTel5.Text = "63" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roem.mp3"
        ElseIf lbTel5.Text = "64" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moer.mp3"
        ElseIf lbTel5.Text = "71" Then
            ' Keys 71–74 here repeat, in the same order, the four files that lbTel1 uses for keys
            ' 21–24.
            audio.URL = "C:\Cyrono-cd\Geluiden\som.mp3"
        ElseIf lbTel5.Text = "72" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mos.mp3"
        ElseIf lbTel5.Text = "73" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\los.mp3"
        ElseIf lbTel5.Text = "74" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sol.mp3"
        ElseIf lbTel5.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meen.mp3"
        ElseIf lbTel5.Text = "82" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\neem.mp3"
        ElseIf lbTel5.Text = "83" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keel.mp3"
        ElseIf lbTel5.Text = "84" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leek.mp3"
        ElseIf lbTel5.Text = "91" Then
            ' The 91–94 rows close the lbTel5 table. A value such as "95" or "100" falls through
            ' every branch and leaves the URL from an earlier table, or from before this tick.
            audio.URL = "C:\Cyrono-cd\Geluiden\guit.mp3"
        ElseIf lbTel5.Text = "92" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuig.mp3"
        ElseIf lbTel5.Text = "93" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"
        ElseIf lbTel5.Text = "94" Then
            ' The final assignment in the handler. When lbTel5 is "94", geut.mp3 is the selected
            ' file no matter what the four earlier labels held.
            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"
        End If
    End Sub
End Class
