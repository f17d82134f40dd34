' Advances a listening exercise for mirror-image words by one step each time Timer4000 fires. It
' resets the prompt and answer panels, picks the sound for the current step and, at the start of
' each group of four steps, fills the four answer labels. After the last step it scores the
' series. The step of each of five series is read from the label texts lbTel1 to lbTel5, one label
' per series. The scoring relies on form state set outside this handler: Totaal, op, Goed and
' Fout, the name boxes and the two players. When a series reaches "101" it shows the evaluation
' panel, stores the result through resultaat_invoegen and writes feedback that points to the next
' menu number.
Partial Public Class spiegelbeeldwoorden_auditief
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each Tick of Timer4000. Because the timer is switched off as the first step, one
    ''' pass happens for each time the timer is enabled, and anything that should repeat must
    ''' re-enable it.
    ''' </summary>
    Private Sub Timer4000_Tick(sender As Object, e As EventArgs) Handles Timer4000.Tick

        ' Disabling first turns the timer into a one-shot delay. Without it, the whole handler,
        ' including the sound choice and the call to resultaat_invoegen, would run again on every
        ' interval while the form waits for the next click.
        Timer4000.Enabled = False


        ' The prompt is rebuilt on every tick from the current tbNaam text, so the name typed in
        ' the box is always the one shown. The hyphens split words into syllables, the same way as
        ' the other on-screen texts in this handler.
        raad0.Text = "klik op de wit-te drie-hoek en luis-ter goed, " & tbNaam.Text & " !"


        ' Only the first visible of goed2 and goed3 is handled, and both branches do the same
        ' swap: the feedback image, Panel1b and raad2 are hidden, and the player and Panel2 are
        ' shown for the next listen. If neither image is visible, no visibility changes here.
        If goed2.Visible = True Then

            goed2.Visible = False
            Panel1b.Visible = False
            raad2.Visible = False
            audio.Visible = True    ' MediaPlayer (geluid) zichtbaar
            Panel2.Visible = True


        ElseIf goed3.Visible = True Then

            ' This mirrors the goed2 branch. It is reached only when goed2 is already hidden, so
            ' goed3 is the image being cleared.
            goed3.Visible = False
            Panel1b.Visible = False
            raad2.Visible = False
            audio.Visible = True    ' MediaPlayer (geluid) zichtbaar
            Panel2.Visible = True

        End If


        ' Series 1 sound. lbTel1 holds the step as text and is compared exactly, so a value such
        ' as "011" or " 11" matches nothing and leaves audio.URL as it was. The tens digit picks a
        ' group of four words and the units digit, 1 to 4, the word within it. For example, "12"
        ' plays nek, one of the four words put on lb1 to lb4 when the step was 11.
        If lbTel1.Text = "2" Then                          'KAT-TAK

            ' Steps 2 to 4 play a single sound each without filling lb1 to lb4 in this handler.
            ' Whatever answer labels were showing stay unchanged for these steps.
            audio.URL = "C:\Cyrono-cd\Geluiden\gil.mp3"

        ElseIf lbTel1.Text = "3" Then

            ' Every sound is read from the fixed folder C:\Cyrono-cd\Geluiden. Moving that folder
            ' means changing every path in these chains.
            audio.URL = "C:\Cyrono-cd\Geluiden\pil.mp3"

        ElseIf lbTel1.Text = "4" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\lip.mp3"

        ElseIf lbTel1.Text = "11" Then

            ' Group 1 plays ken, nek, nep and pen for steps 11 to 14. All four are the words
            ' placed on the labels at step 11, so each sound heard in this group has a matching
            ' choice on screen.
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

            ' Group 4 plays let, tel, tem and met. At step 41 the labels read tel, let, met and
            ' tem, which is the same set in a different order.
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

            ' Group 8 holds two mirror pairs, sul/lus and mug/gum, rather than one pair and a near
            ' neighbour. The labels set at 81 show exactly these four.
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



        '____________________________________________________________________________________________________________________________________________________________________________

        If lbTel2.Text = "2" Then                         'RAAM-MAAR 

            ' Series 2 runs after series 1. If more than one lbTel label held a listed value, the
            ' later chain's assignment would overwrite the earlier one. The same holds for series
            ' 3, 4 and 5 below, so lbTel5 has the last word on audio.URL.
            audio.URL = "C:\Cyrono-cd\Geluiden\pool.mp3"


        ElseIf lbTel2.Text = "3" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\pook.mp3"


        ElseIf lbTel2.Text = "4" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\koop.mp3"

        ElseIf lbTel2.Text = "11" Then

            ' Group 1 of series 2 plays paar, raap, reep and peer. The labels set at 21 in the
            ' choice block below are reep, peer, paar and raap, so the heard word is always on
            ' screen.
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

            ' Steps 51 to 54 play raam, maar, maan and naam in turn. The labels set at 51 show
            ' naam, maan, maar and raam, so the correct answer moves from lb4 to lb3, lb2 and then
            ' lb1.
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

            ' Group 7 plays mier, riem, pool and loop. These match the labels riem, mier, loop and
            ' pool set at 71.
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

        '_______________________________________________________________________________________________________________________________________________________

        If lbTel3.Text = "2" Then                             'POES-SOEP 

            ' Series 3 starts with geut, reuk and keur. The same three files come back in group 6
            ' (steps 61 to 64) together with teug, so a file can be heard more than once in one
            ' series.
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

            ' Group 2 of series 3 plays soep, poes, poel and loep. These match the labels poes,
            ' soep, loep and poel set at 21.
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

            ' Group 8 repeats poel and loep from group 2 and adds koel and loek. The labels set at
            ' 81 carry all four, which keeps the played word among the choices.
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

        '____________________________________________________________________________________________________________________________________________________________

        If lbTel4.Text = "2" Then                                  'RAAM-MAAR-...

            ' Series 4 reuses word sets from the earlier series in a new order. For example, its
            ' group 1 plays leem, meel, geel and leeg, the set that series 2 uses as group 2, with
            ' matching labels set at 11 below.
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

            ' Group 5 of series 4 plays lus, sul, gum and mug, the set from series 1 group 8. The
            ' labels set at 51 are gum, mug, sul and lus.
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


        '__________________________________________________________________________________________________________________________________________________________________________

        If lbTel5.Text = "2" Then                                  'RAAM-MAAR-KAT-TAK-...

            ' Series 5 again mixes sets from the other series. Its steps 2 to 4 play tuig, luik
            ' and kuil, and group 1 plays pik, kip, kil and lik, matching the labels lik, kil, kip
            ' and pik set at 11.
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

            ' Group 9 plays guit, tuig, teug and geut. These match the labels tuig, guit, geut and
            ' teug set at 91, the same four words that series 3 uses as its group 9.
            audio.URL = "C:\Cyrono-cd\Geluiden\guit.mp3"

        ElseIf lbTel5.Text = "92" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\tuig.mp3"

        ElseIf lbTel5.Text = "93" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"

        ElseIf lbTel5.Text = "94" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"

        End If

        '......................................................................................................


        If lbTel1.Text = "11" Or lbTel1.Text = "21" Or lbTel1.Text = "31" Or lbTel1.Text = "41" Or lbTel1.Text = "51" Or lbTel1.Text = "61" Or lbTel1.Text = "71" Or lbTel1.Text = "81" Or lbTel1.Text = "91" Or lbTel2.Text = "11" Or lbTel2.Text = "21" Or lbTel2.Text = "31" Or lbTel2.Text = "41" Or lbTel2.Text = "51" Or lbTel2.Text = "61" Or lbTel2.Text = "71" Or lbTel2.Text = "81" Or lbTel2.Text = "91" Or lbTel3.Text = "11" Or lbTel3.Text = "21" Or lbTel3.Text = "31" Or lbTel3.Text = "41" Or lbTel3.Text = "51" Or lbTel3.Text = "61" Or lbTel3.Text = "71" Or lbTel3.Text = "81" Or lbTel3.Text = "91" Or lbTel4.Text = "11" Or lbTel4.Text = "21" Or lbTel4.Text = "31" Or lbTel4.Text = "41" Or lbTel4.Text = "51" Or lbTel4.Text = "61" Or lbTel4.Text = "71" Or lbTel4.Text = "81" Or lbTel4.Text = "91" Or lbTel5.Text = "11" Or lbTel5.Text = "21" Or lbTel5.Text = "31" Or lbTel5.Text = "41" Or lbTel5.Text = "51" Or lbTel5.Text = "61" Or lbTel5.Text = "71" Or lbTel5.Text = "81" Or lbTel5.Text = "91" Or lbTel6.Text = "11" Or lbTel6.Text = "21" Or lbTel6.Text = "31" Or lbTel6.Text = "41" Or lbTel6.Text = "51" Or lbTel6.Text = "61" Or lbTel6.Text = "71" Or lbTel6.Text = "81" Or lbTel6.Text = "91" Then

            ' Reached when any series label, lbTel6 included, sits at the first step of a group,
            ' which is a value ending in 1 from 11 to 91. The lb1a to lb4a texts are emptied so
            ' that they start blank for the new group.
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""


        End If


        '......................................................................................................

        If lbTel1.Text = "11" Then                      '3b. kiezen (1er)


            ' The four choices are replaced only at the first step of a group. Steps ending in 2
            ' to 4 keep these labels, so every sound in a group must be one of these four words.
            ' The right answer's position changes per step: at 11 the heard ken is on lb4, and at
            ' 12 the heard nek is on lb3.
            lb1.Text = "pen"
            lb2.Text = "nep"
            lb3.Text = "nek"
            lb4.Text = "ken"

        ElseIf lbTel1.Text = "21" Then

            ' Each set holds two mirror-image pairs, here los/sol and som/mos. The learner must
            ' tell a word from its reversal as well as from the other pair.
            lb1.Text = "los"
            lb2.Text = "sol"
            lb3.Text = "som"
            lb4.Text = "mos"

        ElseIf lbTel1.Text = "31" Then

            lb1.Text = "lik"
            lb2.Text = "kil"
            lb3.Text = "kip"
            lb4.Text = "pik"

        ElseIf lbTel1.Text = "41" Then

            lb1.Text = "tel"
            lb2.Text = "let"
            lb3.Text = "met"
            lb4.Text = "tem"

        ElseIf lbTel1.Text = "51" Then

            lb1.Text = "mat"
            lb2.Text = "tam"
            lb3.Text = "lam"
            lb4.Text = "mal"

        ElseIf lbTel1.Text = "61" Then

            lb1.Text = "tom"
            lb2.Text = "mot"
            lb3.Text = "rot"
            lb4.Text = "tor"

        ElseIf lbTel1.Text = "71" Then

            lb1.Text = "kat"
            lb2.Text = "tak"
            lb3.Text = "tal"
            lb4.Text = "lat"

        ElseIf lbTel1.Text = "81" Then

            lb1.Text = "gum"
            lb2.Text = "mug"
            lb3.Text = "sul"
            lb4.Text = "lus"

        ElseIf lbTel1.Text = "91" Then

            lb1.Text = "tol"
            lb2.Text = "lot"
            lb3.Text = "kir"
            lb4.Text = "rik"

        End If

        '-----------------------------------------------------------------------------------------------------------------

        '4b. kiezen (2e)

        If lbTel2.Text = "11" Then
            ' The series 2 choices work like series 1: a set is written only at a step ending in
            ' 1. If two lbTel labels both ended in 1 on the same tick, the later block would
            ' overwrite these labels.
            lb1.Text = "reep"
            lb2.Text = "peer"
            lb3.Text = "paar"
            lb4.Text = "raap"

        ElseIf lbTel2.Text = "21" Then

            lb1.Text = "leeg"
            lb2.Text = "meel"
            lb3.Text = "leem"
            lb4.Text = "geel"

        ElseIf lbTel2.Text = "31" Then

            lb1.Text = "tien"
            lb2.Text = "niet"
            lb3.Text = "noot"
            lb4.Text = "toon"

        ElseIf lbTel2.Text = "41" Then

            lb1.Text = "pier"
            lb2.Text = "riep"
            lb3.Text = "riek"
            lb4.Text = "kier"

        ElseIf lbTel2.Text = "51" Then

            lb1.Text = "naam"
            lb2.Text = "maan"
            lb3.Text = "maar"
            lb4.Text = "raam"

        ElseIf lbTel2.Text = "61" Then

            lb1.Text = "moor"
            lb2.Text = "room"
            lb3.Text = "rook"
            lb4.Text = "koor"

        ElseIf lbTel2.Text = "71" Then

            lb1.Text = "riem"
            lb2.Text = "mier"
            lb3.Text = "loop"
            lb4.Text = "pool"

        ElseIf lbTel2.Text = "81" Then

            lb1.Text = "door"
            lb2.Text = "rood"
            lb3.Text = "kool"
            lb4.Text = "look"

        ElseIf lbTel2.Text = "91" Then

            lb1.Text = "neem"
            lb2.Text = "meen"
            lb3.Text = "leek"
            lb4.Text = "keel"

        End If

        '-----------------------------------------------------------------------------------------------------------------

        '5b. kiezen(3er)

        If lbTel3.Text = "11" Then

            ' The series 3 sets follow the same pattern. Group 8 (81) repeats loep and poel from
            ' group 2 with koel and loek, so those two words appear in two different groups.
            lb1.Text = "pijn"
            lb2.Text = "nijp"
            lb3.Text = "nijl"
            lb4.Text = "lijn"


        ElseIf lbTel3.Text = "21" Then

            lb1.Text = "poes"
            lb2.Text = "soep"
            lb3.Text = "loep"
            lb4.Text = "poel"


        ElseIf lbTel3.Text = "31" Then

            lb1.Text = "luim"
            lb2.Text = "muil"
            lb3.Text = "lijm"
            lb4.Text = "mijl"


        ElseIf lbTel3.Text = "41" Then

            lb1.Text = "kuil"
            lb2.Text = "luik"
            lb3.Text = "guit"
            lb4.Text = "tuig"


        ElseIf lbTel3.Text = "51" Then

            lb1.Text = "noem"
            lb2.Text = "moen"
            lb3.Text = "moer"
            lb4.Text = "roem"


        ElseIf lbTel3.Text = "61" Then

            lb1.Text = "teug"
            lb2.Text = "geut"
            lb3.Text = "keur"
            lb4.Text = "reuk"

        ElseIf lbTel3.Text = "71" Then

            lb1.Text = "toer"
            lb2.Text = "roet"
            lb3.Text = "roel"
            lb4.Text = "loer"

        ElseIf lbTel3.Text = "81" Then

            lb1.Text = "koel"
            lb2.Text = "loek"
            lb3.Text = "loep"
            lb4.Text = "poel"

        ElseIf lbTel3.Text = "91" Then

            lb1.Text = "tuig"
            lb2.Text = "guit"
            lb3.Text = "geut"
            lb4.Text = "teug"


        End If

        '-----------------------------------------------------------------------------------------------------------------

        '6b. kiezen (4e)

        If lbTel4.Text = "11" Then

            ' The series 4 sets are copies of sets from other series. Set 11 is the series 2 group
            ' 2 set, and set 51 is the series 1 group 8 set, each matching the sounds series 4
            ' plays for those steps.
            lb1.Text = "leeg"
            lb2.Text = "meel"
            lb3.Text = "leem"
            lb4.Text = "geel"

        ElseIf lbTel4.Text = "21" Then

            lb1.Text = "poes"
            lb2.Text = "soep"
            lb3.Text = "loep"
            lb4.Text = "poel"

        ElseIf lbTel4.Text = "31" Then

            lb1.Text = "teug"
            lb2.Text = "geut"
            lb3.Text = "keur"
            lb4.Text = "reuk"

        ElseIf lbTel4.Text = "41" Then

            lb1.Text = "tien"
            lb2.Text = "niet"
            lb3.Text = "noot"
            lb4.Text = "toon"

        ElseIf lbTel4.Text = "51" Then

            lb1.Text = "gum"
            lb2.Text = "mug"
            lb3.Text = "sul"
            lb4.Text = "lus"

        ElseIf lbTel4.Text = "61" Then

            lb1.Text = "tol"
            lb2.Text = "lot"
            lb3.Text = "kir"
            lb4.Text = "rik"

        ElseIf lbTel4.Text = "71" Then

            lb1.Text = "moor"
            lb2.Text = "room"
            lb3.Text = "rook"
            lb4.Text = "koor"

        ElseIf lbTel4.Text = "81" Then

            lb1.Text = "pijn"
            lb2.Text = "nijp"
            lb3.Text = "nijl"
            lb4.Text = "lijn"

        ElseIf lbTel4.Text = "91" Then

            lb1.Text = "pier"
            lb2.Text = "riep"
            lb3.Text = "riek"
            lb4.Text = "kier"

        End If

        '-----------------------------------------------------------------------------------------------------------------

        '7b. kiezen (5e)

        If lbTel5.Text = "11" Then

            ' The series 5 sets are also borrowed. Set 41 is the series 1 group 4 set, and set 71
            ' is the series 1 group 2 set, with the four sounds of each group drawn from the same
            ' words.
            lb1.Text = "lik"
            lb2.Text = "kil"
            lb3.Text = "kip"
            lb4.Text = "pik"

        ElseIf lbTel5.Text = "21" Then

            lb1.Text = "luim"
            lb2.Text = "muil"
            lb3.Text = "lijm"
            lb4.Text = "mijl"

        ElseIf lbTel5.Text = "31" Then

            lb1.Text = "riem"
            lb2.Text = "mier"
            lb3.Text = "loop"
            lb4.Text = "pool"

        ElseIf lbTel5.Text = "41" Then

            lb1.Text = "tel"
            lb2.Text = "let"
            lb3.Text = "met"
            lb4.Text = "tem"

        ElseIf lbTel5.Text = "51" Then

            lb1.Text = "naam"
            lb2.Text = "maan"
            lb3.Text = "maar"
            lb4.Text = "raam"

        ElseIf lbTel5.Text = "61" Then

            lb1.Text = "noem"
            lb2.Text = "moen"
            lb3.Text = "moer"
            lb4.Text = "roem"

        ElseIf lbTel5.Text = "71" Then

            lb1.Text = "los"
            lb2.Text = "sol"
            lb3.Text = "som"
            lb4.Text = "mos"

        ElseIf lbTel5.Text = "81" Then

            lb1.Text = "neem"
            lb2.Text = "meen"
            lb3.Text = "leek"
            lb4.Text = "keel"

        ElseIf lbTel5.Text = "91" Then

            lb1.Text = "tuig"
            lb2.Text = "guit"
            lb3.Text = "geut"
            lb4.Text = "teug"

        End If


        'EVALUATIE

        If lbTel1.Text = "101" And Totaal = "40" And op >= "45" Or lbTel2.Text = "101" And Totaal = "40" And op >= "45" Or lbTel3.Text = "101" And Totaal = "40" And op >= "45" Or lbTel4.Text = "101" And Totaal = "40" And op >= "45" Or lbTel5.Text = "101" And Totaal = "40" And op >= "45" Then

            ' And binds tighter than Or in Visual Basic, so the condition above reads as five
            ' separate tests, one per series. Each test needs that label at "101", Totaal equal to
            ' "40" and op at or above "45". When any test holds, voldoende becomes "-" and audio2
            ' plays the logoff sound.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            audio2.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "101" Or lbTel2.Text = "101" Or lbTel3.Text = "101" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Then

            ' Any series at "101" that missed the first branch gets "+" and applause. This
            ' includes a series where Totaal is not "40". audio2 plays these end sounds, so audio
            ' keeps the URL set by the chains above.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio2.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"

        End If


        '------------------------------------------------------------------------------------------

        'Resultaat van de evaluatie opnemen in de tabel: resultaten 


        If lbTel1.Text = "101" And Totaal = "40" Then

            ' The save reads voldoende.Text, which the evaluation block has just set, so these two
            ' blocks must stay in this order. Nothing is stored unless Totaal is "40", and only
            ' the first series found at "101" is saved. The first argument names the series; the
            ' name boxes, Goed and Fout are passed unchanged.
            resultaat_invoegen("1-SPIEGELBEELDWOORDEN AUDITIEF - KAT-TAK--het gehoorde aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel2.Text = "101" And Totaal = "40" Then

            resultaat_invoegen("2-SPIEGELBEELDWOORDEN AUDITIEF - RAAM-MAAR--het gehoorde aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel3.Text = "101" And Totaal = "40" Then

            resultaat_invoegen("3-SPIEGELBEELDWOORDEN AUDITIEF - POES-SOEP--het gehoorde aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel4.Text = "101" And Totaal = "40" Then

            resultaat_invoegen("4-SPIEGELBEELDWOORDEN AUDITIEF - RAAM-MAAR-KAT-TAK-...--het gehoorde aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel5.Text = "101" And Totaal = "40" Then

            resultaat_invoegen("5-SPIEGELBEELDWOORDEN AUDITIEF - RAAM-MAAR-KAT-TAK-...--het gehoorde aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        End If


        '-------------------------------------------------------------------------------------------------------------

        If lbTel1.Text = "101" And Totaal = "40" And op = "40" Then

            ' Going by the messages, op "40" means no errors and each step up means one more
            ' error, up to "44" for four. picBlij is shown for zero or one error, picFier for two
            ' to four, and picSip from "45" on. A passed series points to the next menu number.
            picBlij.Visible = True

            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "101" And Totaal = "40" And op = "41" Then

            picBlij.Visible = True

            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "101" And Totaal = "40" And op = "42" Then

            picFier.Visible = True

            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "101" And Totaal = "40" And op = "43" Then

            picFier.Visible = True

            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "101" And Totaal = "40" And op = "44" Then

            picFier.Visible = True

            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "101" And Totaal = "40" And op >= "45" Then

            ' With too many errors, series 1 sends the learner back to menu number 1 instead of on
            ' to 2. This matches the "-" result stored just above.
            picSip.Visible = True

            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."


            '............................................................

        ElseIf lbTel2.Text = "101" And Totaal = "40" And op = "40" Then

            ' Series 2 follows the same scale: a pass points to number 3 and too many errors back
            ' to number 2. The texts are written only when Totaal is "40". Otherwise lbEv1 and
            ' lbEv3 keep whatever text they had, even though the evaluation panel was made visible
            ' above.
            picBlij.Visible = True

            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "101" And Totaal = "40" And op = "41" Then

            picBlij.Visible = True

            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "101" And Totaal = "40" And op = "42" Then

            picFier.Visible = True

            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "101" And Totaal = "40" And op = "43" Then

            picFier.Visible = True

            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "101" And Totaal = "40" And op = "44" Then

            picFier.Visible = True

            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "101" And Totaal = "40" And op >= "45" Then

            picSip.Visible = True

            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."

            '............................................................


        ElseIf lbTel3.Text = "101" And Totaal = "40" And op = "40" Then

            ' For series 3, a pass points to number 4. With op at "45" or more, the learner is
            ' sent back to number 3.
            picBlij.Visible = True

            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "40" And op = "41" Then

            picBlij.Visible = True

            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "40" And op = "42" Then

            picFier.Visible = True

            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "40" And op = "43" Then

            picFier.Visible = True

            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "40" And op = "44" Then

            picFier.Visible = True

            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "101" And Totaal = "40" And op >= "45" Then

            picSip.Visible = True

            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."
            '............................................................


        ElseIf lbTel4.Text = "101" And Totaal = "40" And op = "40" Then

            ' For series 4, a pass points to number 5. Too many errors send the learner back to
            ' number 4.
            picBlij.Visible = True

            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "101" And Totaal = "40" And op = "41" Then

            picBlij.Visible = True

            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "101" And Totaal = "40" And op = "42" Then

            picFier.Visible = True

            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "101" And Totaal = "40" And op = "43" Then

            picFier.Visible = True

            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "101" And Totaal = "40" And op = "44" Then

            picFier.Visible = True

            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "101" And Totaal = "40" And op >= "45" Then

            picSip.Visible = True

            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."
            '............................................................


        ElseIf lbTel5.Text = "101" And Totaal = "40" And op = "40" Then

            ' Series 5 is the last one, so a pass tells the learner they may stop instead of
            ' naming another menu number.
            picBlij.Visible = True

            lbEv1.Text = "al-les juist ! bra-vo,"
            lbEv3.Text = "je mag stop-pen."


        ElseIf lbTel5.Text = "101" And Totaal = "40" And op = "41" Then

            picBlij.Visible = True

            lbEv1.Text = "maar één fout !  flink zo,"
            lbEv3.Text = "je mag stop-pen."


        ElseIf lbTel5.Text = "101" And Totaal = "40" And op = "42" Then

            picFier.Visible = True

            lbEv1.Text = "twee fou-ten ! goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."


        ElseIf lbTel5.Text = "101" And Totaal = "40" And op = "43" Then

            picFier.Visible = True

            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."


        ElseIf lbTel5.Text = "101" And Totaal = "40" And op = "44" Then

            picFier.Visible = True

            lbEv1.Text = "vier   fou-ten ! toch nog goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."


        ElseIf lbTel5.Text = "101" And Totaal = "40" And op >= "45" Then

            ' Too many errors in series 5 point back to number 5, the same menu item, unlike a
            ' pass, which ends the exercise.
            picSip.Visible = True

            lbEv1.Text = "te veel fou-ten ! zeer goed  na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."

        End If


        '_______________________________________________________________________________________________________________________________________________________________________

    End Sub
End Class
