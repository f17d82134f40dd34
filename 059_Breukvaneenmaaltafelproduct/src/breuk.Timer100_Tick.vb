' Runs a timed exercise screen on fractions of a number, where a row such as 7 / 8 van 40 = 35 is
' worked as 40 : 8 = 5 and then 7 x 5 = 35. Each Timer100 tick first pins the layout, then, when
' one of lbTel1 to lbTel4 reads "1+", clears the board and the scores and fills the header row of
' that set. Next it reacts to goedx or foutx by playing a sound, refreshing the score labels
' through GoedScore, FoutScore, TotaalScore and OpScore, and hiding that flag again. It then picks
' a praise message and enables Timer1500 or Timer5000 from whichever goed icon is visible, and
' last it reveals the worked row that matches the text in lbTel4. The order matters: the reset
' runs before the set-up it prepares for, and the sound is chosen before goedx and foutx are
' hidden.
Partial Public Class breuk
    Inherits System.Windows.Forms.Form

#Region "Timer100"

    ''' <summary>
    ''' Handler that drives the exercise flow from label texts and visibility flags. A "1+" in
    ''' lbTel1 to lbTel4 asks for a fresh set, goedx and foutx signal a checked answer, and the text
    ''' of lbTel4 selects which worked row to reveal.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Positions and sizes are set again on every tick, so a change made to them elsewhere
        ' lasts only until the next tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        ' The three lbEv labels form one column at x 599, each 379 wide. lbEv1 runs from y 2 to
        ' 302, which is where lbEv2 begins.
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        ' While the name box is empty, focus is pulled back to it on every tick, so the pupil
        ' cannot work elsewhere until a name is typed.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If
        'Eerst moeten in de beginsituatie terug verdwijnen
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            ' After this reset, titel is shown again only by sets 1 and 2, and mnInfo only by set
            ' 1.
            titel.Visible = False
            ' Showing aan and hiding uit puts sound back on with every new set, because the sound
            ' check further down plays only while aan is visible.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            auteurspanel.Visible = False
            Panel1.Visible = False
            Panel1a.Visible = False
            Panel1b.Visible = False
            Panel1c.Visible = False
            Panel2.Visible = False
            mnInfo.Visible = False
            hulp1.Visible = False
            hulp2.Visible = False
            ' Only the opening instruction raad0 stays visible after a reset. raad1 to raad3
            ' appear later, after the answer check.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            fout1b.Visible = False
            fout1c.Visible = False
            fout1d.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            goed1b.Visible = False
            goed2b.Visible = False
            goed3b.Visible = False
            goed1c.Visible = False
            goed2c.Visible = False
            goed3c.Visible = False
            goed1d.Visible = False
            goed2d.Visible = False
            goed3d.Visible = False
            ' All ten worked rows of set 4 are hidden here. Their texts are kept and are rewritten
            ' only when lbTel4 selects a row again.
            KlikX.Visible = False
            lb1a1.Visible = False : lb1a2.Visible = False : lb1a3.Visible = False
            lb2a1.Visible = False : lb2a2.Visible = False : lb2a3.Visible = False
            lb3a1.Visible = False : lb3a2.Visible = False : lb3a3.Visible = False
            lb4a1.Visible = False : lb4a2.Visible = False : lb4a3.Visible = False
            lb5a1.Visible = False : lb5a2.Visible = False : lb5a3.Visible = False
            lb6a1.Visible = False : lb6a2.Visible = False : lb6a3.Visible = False
            lb7a1.Visible = False : lb7a2.Visible = False : lb7a3.Visible = False
            lb8a1.Visible = False : lb8a2.Visible = False : lb8a3.Visible = False
            lb9a1.Visible = False : lb9a2.Visible = False : lb9a3.Visible = False
            lb10a1.Visible = False : lb10a2.Visible = False : lb10a3.Visible = False
            ' lb1a to lb10a are emptied. Of these, the set 4 set-up refills only lb1a.
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = ""
            lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""
            t0.Text = "" : e0.Text = ""
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            ' The score labels and the fields Goed, Fout, Totaal and op are cleared together, so
            ' the shown score and the fields both start from zero.
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            ' The evaluation panel and its three pictures are hidden, so no earlier result stays
            ' on screen over a new set.
            evaluatiepanel.Visible = False
            picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If
        'Dit past hier in de sub Sub timer100_tick 
        If lbTel1.Text = "1+" Then
            ' Replacing "1+" with "1" makes this set-up run on a single tick only. Leaving "1+"
            ' would clear the board and the scores again on every tick.
            lbTel1.Text = "1"
            mnInfo.Visible = True
            Panel1.Visible = True
            Panel1a.Visible = True
            titel.Visible = True
            ' The pupil's name is copied into the messages only here. A name typed after the set
            ' has started appears only when a set is set up again.
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Goed zo, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Fijn zo, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Kijk naar het voorbeeld en probeer opnieuw."
            titel.Text = "Denk  aan  de  deeltafels."
            titel.Location = New Point(277, 56)
            titel.Size = New Size(329, 45)
            'Vul hier de koprijen zelve in   

            deeltal1a1.Text = "30"
            quot1a1.Text = "6" : quot1a2.Text = "6"
            deler1a1.Text = "?"

            prod1a1.Text = ""
            prod1a2.Text = ""

            teller1a1.Text = ""
            noemer1a1.Text = ""

        ElseIf lbTel2.Text = "1+" Then
            ' Set 2 shows Panel1 with Panel1b and keeps mnInfo hidden after the reset, unlike set
            ' 1.
            lbTel2.Text = "1"
            Panel1.Visible = True
            Panel1b.Visible = True
            titel.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Uitstekend, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Schitterend, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk naar het voorbeeld en probeer opnieuw."
            titel.Text = "Denk  aan  de  deel-  en  de  maaltafels."
            titel.Location = New Point(185, 56)
            titel.Size = New Size(513, 45)
            'Vul hier de koprijen zelve in
            deler2a1.Text = "8"

            deeltal2a1.Text = "40"

            prod2a1.Text = "40"

            quot2a1.Text = "?"

            fac2a1.Text = "" : fac2a2.Text = ""

            teller2a1.Text = "" : noemer2a1.Text = ""

            deeltal2a2.Text = "" : deeltal2a3.Text = ""

        ElseIf lbTel3.Text = "1+" Then
            ' Set 3 does not make titel visible, so the title hidden by the reset stays hidden for
            ' this set.
            lbTel3.Text = "1"
            Panel1.Visible = True
            Panel1c.Visible = True
            raad0.Text = "Vul in bij het vraagteken, " + tbNaam.Text + "."
            raad1.Text = "Proficiat, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Prachtig, " + tbNaam.Text + " !  Je bent goed bezig."
            raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk bovenaan en probeer opnieuw."
            'Vul hier de koprijen zelve in
            oef.Text = "      van  15"
            ' Set 3 asks for the deeltal of 2 / 3 of a number, with oef showing "van 15". Every
            ' quotient, factor and remaining label is cleared so the pupil starts from a blank
            ' row.
            teller3a1.Text = "2"
            noemer3a1.Text = "3"
            oef0.Text = ""
            deeltal3a1.Text = "?"
            deeltal3a2.Text = ""
            deel3a1.Text = ""
            deler3a1.Text = ""
            quot3a1.Text = ""
            quot3a2.Text = ""
            quot3a3.Text = ""
            quot3a4.Text = ""
            quot3a5.Text = ""
            quot3a6.Text = ""
            fac3a1.Text = ""
            fac3a2.Text = ""
            maal3a1.Text = ""
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' Set 4 uses Panel2 on its own, without Panel1.
            Panel2.Visible = True
            raad0.Text = "Denk in twee stappen, " + tbNaam.Text + "."
            raad1.Text = "Fantantisch, " + tbNaam.Text + " !  Doe zo voort."
            raad2.Text = "Formidabel, " + tbNaam.Text + " !  Lees het groene vak."
            raad3.Text = "Fout, " + tbNaam.Text + " !  Probeer opnieuw."
            'Vul hier de koprijen zelve in
            lb1a.Text = "   van  40"
            breuk1.Text = "78"
            streep1.Location = New Point(95, 60)
            breuk1.Location = New Point(97, 27)
        End If
        'Play geluid is altijd zo
        If goedx.Visible And aan.Visible = True Then
            ' On the platform's media player control, assigning URL loads the file and normally
            ' starts it playing. goedx is tested first, so if both flags are visible only the goed
            ' sound is chosen.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If
        'Dit past hier in de sub Sub timer100_tick 
        If goedx.Visible = True Then
            ' Hiding goedx makes this branch run once per correct answer. Otherwise GoedScore
            ' would be called on every tick.
            goedx.Visible = False
            fout1.Visible = False : fout1b.Visible = False : fout1c.Visible = False : fout1d.Visible = False
            hulp1.Visible = False : hulp2.Visible = False
            ' The three score labels take the values returned by GoedScore, TotaalScore and
            ' OpScore, and this happens only on the tick where goedx was seen.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong answer shows the shared raad3 message and both help labels. The score labels
            ' are then refreshed through FoutScore.
            raad3.Visible = True 'Allemaal hetzelfde
            ' Hiding every goed icon on a wrong answer keeps the check below from showing praise
            ' or starting a timer for this answer.
            hulp1.Visible = True : hulp2.Visible = True
            ' As with goedx, hiding foutx means FoutScore runs once for each wrong answer rather
            ' than on every tick.
            foutx.Visible = False 'Allemaal verschillend
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False
            goed1b.Visible = False : goed2b.Visible = False : goed3b.Visible = False
            goed1c.Visible = False : goed2c.Visible = False : goed3c.Visible = False
            goed1d.Visible = False : goed2d.Visible = False : goed3d.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        'Timer1500 start (eerst controleren)
        If goed1.Visible = True Or goed1b.Visible = True Or goed1c.Visible = True Or goed1d.Visible = True Then
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False
            ' The goed icons are not hidden in this handler. As long as one stays visible, this
            ' branch runs again on each tick.
            Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed2.Visible = True Or goed2b.Visible = True Or goed2c.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed3.Visible = True Or goed3b.Visible = True Or goed3c.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer1500.Enabled = True : KlikX.Visible = True
        ElseIf goed2d.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer5000.Enabled = True : KlikX.Visible = True
        ElseIf goed3d.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer5000.Enabled = True : KlikX.Visible = True
        End If

        'Hier de bijkomende oefeningen
        If lbTel4.Text = "11" Then
            lb1a1.Text = "40 : 8         =           5"
            lb1a2.Text = "  7 x 5         =         35"
            lb1a3.Text = "7 / 8  van  40   =   35"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel4.Text = "21" Then
            ' Like every row except "101", this branch leaves lbTel4 unchanged. It writes the same
            ' texts again on each tick until lbTel4 changes.
            lb2a1.Text = "49 : 7         =           7"
            lb2a2.Text = "  5 x 7         =         35"
            lb2a3.Text = "5 / 7  van  49   =   35"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lb3a1.Text = "25 : 5         =           5"
            lb3a2.Text = "  3 x 5         =         15"
            lb3a3.Text = "3 / 5  van  25   =   15"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lb4a1.Text = "48 : 6         =           8"
            lb4a2.Text = "  5 x 8         =         40"
            lb4a3.Text = "5 / 6  van  48   =   40"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lb5a1.Text = "27 : 9         =           3"
            lb5a2.Text = "  7 x 3         =         21"
            lb5a3.Text = "7 / 9  van  27   =   21"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lb6a1.Text = "24 : 8         =           3"
            lb6a2.Text = "  5 x 3         =         15"
            lb6a3.Text = "5 / 8  van  24   =   15"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lb7a1.Text = "36 : 4         =           9"
            lb7a2.Text = "  2 x 9         =         18"
            lb7a3.Text = "2 / 4  van  36   =   18"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lb8a1.Text = "42 : 7         =           6"
            lb8a2.Text = "  4 x 6         =         24"
            lb8a3.Text = "4 / 7  van  42   =   24"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lb9a1.Text = "54 : 6         =           9"
            lb9a2.Text = "  5 x 9         =         45"
            lb9a3.Text = "5 / 6  van  54   =   45"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel4.Text = "101" Then
            ' Changing "101" to "101-" lets this branch match only once. The other branches keep
            ' their text, so they rewrite the same row on every tick until lbTel4 changes.
            lbTel4.Text = "101-"
            lb10a1.Text = "45 : 5         =           9"
            lb10a2.Text = "  3 x 9         =         27"
            lb10a3.Text = "3 / 5  van  45   =   27"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        ElseIf lbTel4.Text = "111" Then
            ' From "111" onward the rows reuse the labels lb1a to lb10a. "111" overwrites the
            ' texts written for "11", so the row then shows 2 / 3 van 15 = 10.
            lb1a1.Text = "15 : 3         =           5"
            lb1a2.Text = "  2 x 5         =         10"
            lb1a3.Text = "2 / 3  van  15   =   10"
            lb1a1.Visible = True : lb1a2.Visible = True : lb1a3.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lb2a1.Text = "72 : 9         =           8"
            lb2a2.Text = "  6 x 8         =         48"
            lb2a3.Text = "6 / 9  van  72   =   48"
            lb2a1.Visible = True : lb2a2.Visible = True : lb2a3.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lb3a1.Text = "28 : 4         =           7"
            lb3a2.Text = "  3 x 7         =         21"
            lb3a3.Text = "3 / 4  van  28   =   21"
            lb3a1.Visible = True : lb3a2.Visible = True : lb3a3.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lb4a1.Text = "42 : 6         =           7"
            lb4a2.Text = "  5 x 7         =         35"
            lb4a3.Text = "5 / 6  van  42   =   35"
            lb4a1.Visible = True : lb4a2.Visible = True : lb4a3.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lb5a1.Text = "30 : 5         =           6"
            lb5a2.Text = "  3 x 6         =         18"
            lb5a3.Text = "3 / 5  van  30   =   18"
            lb5a1.Visible = True : lb5a2.Visible = True : lb5a3.Visible = True
        ElseIf lbTel4.Text = "161" Then
            ' "161" fills the sixth label row again, replacing 5 / 8 van 24 = 15 with 4 / 7 van 56
            ' = 32: 56 : 7 = 8, then 4 x 8 = 32.
            lb6a1.Text = "56 : 7         =           8"
            lb6a2.Text = "  4 x 8         =         32"
            lb6a3.Text = "4 / 7  van  56   =   32"
            lb6a1.Visible = True : lb6a2.Visible = True : lb6a3.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lb7a1.Text = "63 : 9         =           7"
            lb7a2.Text = "  5 x 7         =         35"
            lb7a3.Text = "5 / 9  van  63   =   35"
            lb7a1.Visible = True : lb7a2.Visible = True : lb7a3.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lb8a1.Text = "35 : 7         =           5"
            lb8a2.Text = "  6 x 5         =         30"
            lb8a3.Text = "6 / 7  van  35   =   30"
            lb8a1.Visible = True : lb8a2.Visible = True : lb8a3.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lb9a1.Text = "64 : 8         =           8"
            lb9a2.Text = "  7 x 8         =         56"
            lb9a3.Text = "7 / 8  van  64   =   56"
            lb9a1.Visible = True : lb9a2.Visible = True : lb9a3.Visible = True
        ElseIf lbTel4.Text = "201" Then
            ' "201" is the last code and fills the tenth row a second time, after "101". It shows
            ' 36 : 6 = 6, then 4 x 6 = 24. Unlike "101", this branch does not change lbTel4.
            lb10a1.Text = "36 : 6         =           6"
            lb10a2.Text = "  4 x 6         =         24"
            lb10a3.Text = "4 / 6  van  36   =   24"
            lb10a1.Visible = True : lb10a2.Visible = True : lb10a3.Visible = True
        End If
    End Sub
#End Region

End Class
