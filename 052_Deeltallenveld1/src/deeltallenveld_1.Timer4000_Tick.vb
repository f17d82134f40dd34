' Moves an on-screen exercise forward by one scripted step each time Timer4000 fires, keeping all
' of its progress in control properties (Text, Visible, BackColor, Location) that the form's other
' handlers also read and write. The counters lbTel1 to lbTel3 are read and advanced here: each
' matching value moves the vraagteken control to a position on a 10-by-10 layout and tints one
' numbered lb label Aqua. At five fixed steps, a batch of earlier labels is blanked and returned
' to LemonChiffon. The counters lbTel4 to lbTel7 are only read; each matching value fills
' deler1/quot1/prod1 or deler2/quot2/prod2, marks a label with "?" and shows one of the Panel1b
' panels. The handler switches its own timer off first, clears the answer inputs while goed2 is
' showing, and enables Timer1200 once a counter reaches its end value.
Partial Public Class deeltallenveld_1
    Inherits Form

    ''' <summary>
    ''' Works only by exact string comparison on the counters' Text, so "3", " 3" and "03" are three
    ''' different values and only the first one matches. The If statements are independent and run
    ''' top to bottom, so several counters can trigger work in the same tick. When more than one
    ''' lbTel1 to lbTel3 block fires, each one rewrites vraagteken.Location, and the last one in
    ''' source order decides where the marker ends up.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        'na 4000 gaat de code uit en het bericht "goedzo!" gaat uit
        Timer4000.Enabled = False

        ' This test runs before the step ladders below, so it sees the counter values as they were
        ' when the tick arrived. lbTel1 to lbTel3 finish at "120" and lbTel4 to lbTel7 at "101".
        ' This method never writes either value (the highest it writes is "118"); it only reacts
        ' to them. Or evaluates every comparison, which has no effect here because none of them
        ' has side effects.
        If lbTel1.Text = "120" Or lbTel2.Text = "120" Or lbTel3.Text = "120" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Or lbTel7.Text = "101" Then
            Timer1200.Enabled = True 'de deeltallen veranderen opnieuw na 1 seconde
        End If

        'als de timer afloopt, gaat alles terug uit wat bij goede antwoorden op de code
        If goed2.Visible = True Then
            'sluiten alles waar ingevuld kon worden
            Som1.Text = ""
            Som2.Text = ""
            Hon1.Text = ""
            Hon2.Text = ""
            Hon3.Text = ""
            ' The answer boxes are blanked before raad2, raadx and KlikX are hidden. goed2 is
            ' hidden last, so later ticks skip this block until goed2 is made visible again.
            raad2.Visible = False
            raadx.Visible = False
            KlikX.Visible = False
            goed2.Visible = False
        End If

        ' lbTel1 chain: every trigger is a multiple of 3 (3, 6, … 117), and each branch writes the
        ' trigger plus one, which is never a multiple of 3. A counter can therefore match at most
        ' one block per tick, and a second tick with no outside change matches none. Example: "3"
        ' becomes "4", vraagteken moves to (135, 439) and lb94 turns Aqua.
        If lbTel1.Text = "3" Then lbTel1.Text = "4" : vraagteken.Location = New Point(135, 439) : vraagteken.Visible = True : lb94.BackColor = Color.Aqua
        ' The coordinates follow a 10-by-10 pattern. x takes 6, 49, 92, 135, 178, 226, 269, 312,
        ' 355, 398 for columns 1 to 10, and y takes 48, 91, 134, 177, 220, 268, 311, 354, 397, 439
        ' for rows 1 to 10. The tinted label's number equals (row−1)×10+column; here (398, 311) is
        ' column 10, row 7, which gives lb70.
        If lbTel1.Text = "6" Then lbTel1.Text = "7" : vraagteken.Location = New Point(398, 311) : vraagteken.Visible = True : lb70.BackColor = Color.Aqua
        If lbTel1.Text = "9" Then lbTel1.Text = "10" : vraagteken.Location = New Point(269, 439) : vraagteken.Visible = True : lb97.BackColor = Color.Aqua
        If lbTel1.Text = "12" Then lbTel1.Text = "13" : vraagteken.Location = New Point(398, 48) : vraagteken.Visible = True : lb10.BackColor = Color.Aqua
        If lbTel1.Text = "15" Then lbTel1.Text = "16" : vraagteken.Location = New Point(6, 439) : vraagteken.Visible = True : lb91.BackColor = Color.Aqua
        ' First batch reset of this chain: the marker moves to lb50, and the labels tinted at
        ' steps 3 to 15 (lb94, lb70, lb97, lb10, lb91), plus lb40, are blanked and set back to
        ' LemonChiffon. The new highlight lb50 is not in the reset list, so it keeps the Aqua
        ' colour set a few lines earlier.
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            vraagteken.Location = New Point(398, 220)
            vraagteken.Visible = True
            lb50.BackColor = Color.Aqua
            lb40.Text = ""
            lb94.Text = ""
            lb70.Text = ""
            lb97.Text = ""
            lb10.Text = ""
            lb91.Text = ""
            ' Text is blanked first and BackColor reset second, but neither list depends on the
            ' other. LemonChiffon is the colour that every batch reset in this method restores.
            lb40.BackColor = Color.LemonChiffon
            lb94.BackColor = Color.LemonChiffon
            lb70.BackColor = Color.LemonChiffon
            lb97.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb91.BackColor = Color.LemonChiffon
        End If

        ' From step 21 the chain walks lb95, lb80, lb98, lb30 and lb93, all on row 10 or column 10
        ' like every position before step 60. Together with lb50, lb100 and lb10, these are the
        ' eight labels cleared at step 42.
        If lbTel1.Text = "21" Then lbTel1.Text = "22" : vraagteken.Location = New Point(178, 439) : vraagteken.Visible = True : lb95.BackColor = Color.Aqua
        If lbTel1.Text = "24" Then lbTel1.Text = "25" : vraagteken.Location = New Point(398, 354) : vraagteken.Visible = True : lb80.BackColor = Color.Aqua
        If lbTel1.Text = "27" Then lbTel1.Text = "28" : vraagteken.Location = New Point(312, 439) : vraagteken.Visible = True : lb98.BackColor = Color.Aqua
        If lbTel1.Text = "30" Then lbTel1.Text = "31" : vraagteken.Location = New Point(398, 134) : vraagteken.Visible = True : lb30.BackColor = Color.Aqua
        If lbTel1.Text = "33" Then lbTel1.Text = "34" : vraagteken.Location = New Point(92, 439) : vraagteken.Visible = True : lb93.BackColor = Color.Aqua

        ' Besides moving the marker, step 36 swaps the input panels: Som1 and Som2 are blanked,
        ' Panel1a1 is hidden and Panel1a2 is shown. Step 39 reverses this, so Panel1a2 is the
        ' visible one while lbTel1 holds "37" to "39".
        If lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            vraagteken.Location = New Point(398, 439)
            vraagteken.Visible = True
            lb100.BackColor = Color.Aqua
            'For dit antwoord vraagt de code een deler1:> hier is het GROTE deeltal
            Som1.Text = ""
            Som2.Text = ""
            Panel1a1.Visible = False
            Panel1a2.Visible = True
        End If

        ' Step 39 blanks Hon1 to Hon3 and brings Panel1a1 back in place of Panel1a2. It also
        ' re-tints lb10, which was first tinted at step 12 and reset at step 18.
        If lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            vraagteken.Location = New Point(398, 48)
            vraagteken.Visible = True
            lb10.BackColor = Color.Aqua
            Hon1.Text = ""
            Hon2.Text = ""
            Hon3.Text = ""
            Panel1a1.Visible = True
            Panel1a2.Visible = False
        End If

        ' Second batch reset: lb20 is highlighted and the eight labels tinted since step 18 are
        ' cleared. lb10, tinted again at step 39, is in that list, so it ends this tick
        ' LemonChiffon.
        If lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            vraagteken.Location = New Point(398, 91)
            vraagteken.Visible = True
            lb20.BackColor = Color.Aqua
            lb50.Text = ""
            lb95.Text = ""
            lb80.Text = ""
            lb98.Text = ""
            lb30.Text = ""
            lb93.Text = ""
            lb100.Text = ""
            lb10.Text = ""
            lb50.BackColor = Color.LemonChiffon
            lb95.BackColor = Color.LemonChiffon
            lb80.BackColor = Color.LemonChiffon
            lb98.BackColor = Color.LemonChiffon
            lb30.BackColor = Color.LemonChiffon
            lb93.BackColor = Color.LemonChiffon
            lb100.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
        End If

        ' Steps 45 to 57 tint lb92, lb90, lb99, lb60 and lb96. Together with lb20 from step 42,
        ' these six make up the list cleared at step 60.
        If lbTel1.Text = "45" Then lbTel1.Text = "46" : vraagteken.Location = New Point(49, 439) : vraagteken.Visible = True : lb92.BackColor = Color.Aqua
        If lbTel1.Text = "48" Then lbTel1.Text = "49" : vraagteken.Location = New Point(398, 397) : vraagteken.Visible = True : lb90.BackColor = Color.Aqua
        If lbTel1.Text = "51" Then lbTel1.Text = "52" : vraagteken.Location = New Point(355, 439) : vraagteken.Visible = True : lb99.BackColor = Color.Aqua
        If lbTel1.Text = "54" Then lbTel1.Text = "55" : vraagteken.Location = New Point(398, 268) : vraagteken.Visible = True : lb60.BackColor = Color.Aqua
        If lbTel1.Text = "57" Then lbTel1.Text = "58" : vraagteken.Location = New Point(226, 439) : vraagteken.Visible = True : lb96.BackColor = Color.Aqua

        ' Step 60 is the first position in this chain off row 10 and column 10: (178, 177) is
        ' column 5, row 4, so lb35. The six labels tinted from step 42 to 57 are reset.
        If lbTel1.Text = "60" Then
            lbTel1.Text = "61"
            vraagteken.Location = New Point(178, 177)
            vraagteken.Visible = True
            lb35.BackColor = Color.Aqua
            lb20.Text = ""
            lb92.Text = ""
            lb90.Text = ""
            lb99.Text = ""
            lb60.Text = ""
            lb96.Text = ""
            lb20.BackColor = Color.LemonChiffon
            lb92.BackColor = Color.LemonChiffon
            lb90.BackColor = Color.LemonChiffon
            lb99.BackColor = Color.LemonChiffon
            lb60.BackColor = Color.LemonChiffon
            lb96.BackColor = Color.LemonChiffon
        End If

        ' From step 60 the positions lie on row 5 or column 5: lb44, lb95, lb50, lb65, lb47. lb95
        ' and lb50 were both reset at step 42 and are tinted here a second time.
        If lbTel1.Text = "63" Then lbTel1.Text = "64" : vraagteken.Location = New Point(135, 220) : vraagteken.Visible = True : lb44.BackColor = Color.Aqua
        If lbTel1.Text = "66" Then lbTel1.Text = "67" : vraagteken.Location = New Point(178, 439) : vraagteken.Visible = True : lb95.BackColor = Color.Aqua
        If lbTel1.Text = "69" Then lbTel1.Text = "70" : vraagteken.Location = New Point(398, 220) : vraagteken.Visible = True : lb50.BackColor = Color.Aqua
        If lbTel1.Text = "72" Then lbTel1.Text = "73" : vraagteken.Location = New Point(178, 311) : vraagteken.Visible = True : lb65.BackColor = Color.Aqua
        If lbTel1.Text = "75" Then lbTel1.Text = "76" : vraagteken.Location = New Point(269, 220) : vraagteken.Visible = True : lb47.BackColor = Color.Aqua

        ' Step 78 tints lb25 at (178, 134), column 5 row 3, and clears lb35 and the five labels
        ' tinted at steps 63 to 75.
        If lbTel1.Text = "78" Then
            lbTel1.Text = "79"
            vraagteken.Location = New Point(178, 134)
            vraagteken.Visible = True
            lb25.BackColor = Color.Aqua
            lb35.Text = ""
            lb44.Text = ""
            lb95.Text = ""
            lb50.Text = ""
            lb65.Text = ""
            lb47.Text = ""
            lb35.BackColor = Color.LemonChiffon
            lb44.BackColor = Color.LemonChiffon
            lb95.BackColor = Color.LemonChiffon
            lb50.BackColor = Color.LemonChiffon
            lb65.BackColor = Color.LemonChiffon
            lb47.BackColor = Color.LemonChiffon
        End If

        ' Steps 81 to 99 tint lb43, lb85, lb49, lb55, lb46, lb15 and lb42, each on row 5 or column
        ' 5 of the layout.
        If lbTel1.Text = "81" Then lbTel1.Text = "82" : vraagteken.Location = New Point(92, 220) : vraagteken.Visible = True : lb43.BackColor = Color.Aqua
        If lbTel1.Text = "84" Then lbTel1.Text = "85" : vraagteken.Location = New Point(178, 397) : vraagteken.Visible = True : lb85.BackColor = Color.Aqua
        If lbTel1.Text = "87" Then lbTel1.Text = "88" : vraagteken.Location = New Point(355, 220) : vraagteken.Visible = True : lb49.BackColor = Color.Aqua
        If lbTel1.Text = "90" Then lbTel1.Text = "91" : vraagteken.Location = New Point(178, 268) : vraagteken.Visible = True : lb55.BackColor = Color.Aqua
        If lbTel1.Text = "93" Then lbTel1.Text = "94" : vraagteken.Location = New Point(226, 220) : vraagteken.Visible = True : lb46.BackColor = Color.Aqua

        If lbTel1.Text = "96" Then lbTel1.Text = "97" : vraagteken.Location = New Point(178, 91) : vraagteken.Visible = True : lb15.BackColor = Color.Aqua
        ' "100" is the first three-digit value written. The length change does not matter to the
        ' tests below, because each one is an exact string match.
        If lbTel1.Text = "99" Then lbTel1.Text = "100" : vraagteken.Location = New Point(49, 220) : vraagteken.Visible = True : lb42.BackColor = Color.Aqua

        ' Last batch reset of lbTel1: lb45 at (178, 220), column 5 row 5, is tinted, and eight
        ' labels are cleared (lb25 from step 78 and the seven from steps 81 to 99).
        If lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            vraagteken.Location = New Point(178, 220)
            vraagteken.Visible = True
            lb45.BackColor = Color.Aqua
            lb25.Text = ""
            lb43.Text = ""
            lb85.Text = ""
            lb49.Text = ""
            lb55.Text = ""
            lb46.Text = ""
            lb15.Text = ""
            lb42.Text = ""
            lb25.BackColor = Color.LemonChiffon
            lb43.BackColor = Color.LemonChiffon
            lb85.BackColor = Color.LemonChiffon
            lb49.BackColor = Color.LemonChiffon
            lb55.BackColor = Color.LemonChiffon
            lb46.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb42.BackColor = Color.LemonChiffon
        End If


        ' Steps 105 to 117 tint lb47, lb5, lb41, lb75 and lb48. No later block in this method
        ' resets them or lb45, so they keep their Aqua colour after the chain ends.
        If lbTel1.Text = "105" Then lbTel1.Text = "106" : vraagteken.Location = New Point(269, 220) : vraagteken.Visible = True : lb47.BackColor = Color.Aqua
        If lbTel1.Text = "108" Then lbTel1.Text = "109" : vraagteken.Location = New Point(178, 48) : vraagteken.Visible = True : lb5.BackColor = Color.Aqua
        If lbTel1.Text = "111" Then lbTel1.Text = "112" : vraagteken.Location = New Point(6, 220) : vraagteken.Visible = True : lb41.BackColor = Color.Aqua
        If lbTel1.Text = "114" Then lbTel1.Text = "115" : vraagteken.Location = New Point(178, 354) : vraagteken.Visible = True : lb75.BackColor = Color.Aqua
        ' "117" becomes "118". No branch here tests "118" or "119"; past this point only the end
        ' test against "120" at the top of the method reacts to lbTel1.
        If lbTel1.Text = "117" Then lbTel1.Text = "118" : vraagteken.Location = New Point(312, 220) : vraagteken.Visible = True : lb48.BackColor = Color.Aqua

        '----------------------------------------------------------------------------------
        'BEGIN x2-vraagteken
        If lbTel2.Text = "3" Then lbTel2.Text = "4" : vraagteken.Location = New Point(92, 91) : vraagteken.Visible = True : lb13.BackColor = Color.Aqua
        ' lbTel2 uses the same trigger values as lbTel1 with its own positions, on row 2 or column
        ' 2 before step 60. Its "3" branch tints lb13 at (92, 91), column 3 row 2, and this one
        ' tints lb62 at (49, 311), column 2 row 7.
        If lbTel2.Text = "6" Then lbTel2.Text = "7" : vraagteken.Location = New Point(49, 311) : vraagteken.Visible = True : lb62.BackColor = Color.Aqua
        If lbTel2.Text = "9" Then lbTel2.Text = "10" : vraagteken.Location = New Point(269, 91) : vraagteken.Visible = True : lb17.BackColor = Color.Aqua
        If lbTel2.Text = "12" Then lbTel2.Text = "13" : vraagteken.Location = New Point(49, 439) : vraagteken.Visible = True : lb92.BackColor = Color.Aqua
        ' Besides moving the marker to lb20, step 15 blanks Som1 and Som2. Unlike lbTel1's step
        ' 36, it leaves Panel1a1 and Panel1a2 as they are.
        If lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            vraagteken.Location = New Point(398, 91)
            vraagteken.Visible = True
            lb20.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
        End If

        ' First lbTel2 batch reset: lb42 is tinted, and lb22 plus the five labels tinted at steps
        ' 3 to 15 are blanked and recoloured.
        If lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            vraagteken.Location = New Point(49, 220)
            vraagteken.Visible = True
            lb42.BackColor = Color.Aqua
            lb22.Text = ""
            lb13.Text = ""
            lb62.Text = ""
            lb17.Text = ""
            lb92.Text = ""
            lb20.Text = ""
            lb22.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb62.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb92.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
        End If
        ' Steps 21 to 39 tint lb15, lb12, lb17, lb72, lb18, lb82 and lb19. lb17 was tinted at step
        ' 9 and reset at step 18, so step 27 tints it a second time.
        If lbTel2.Text = "21" Then lbTel2.Text = "22" : vraagteken.Location = New Point(178, 91) : vraagteken.Visible = True : lb15.BackColor = Color.Aqua
        If lbTel2.Text = "24" Then lbTel2.Text = "25" : vraagteken.Location = New Point(49, 91) : vraagteken.Visible = True : lb12.BackColor = Color.Aqua
        If lbTel2.Text = "27" Then lbTel2.Text = "28" : vraagteken.Location = New Point(269, 91) : vraagteken.Visible = True : lb17.BackColor = Color.Aqua
        If lbTel2.Text = "30" Then lbTel2.Text = "31" : vraagteken.Location = New Point(49, 354) : vraagteken.Visible = True : lb72.BackColor = Color.Aqua
        If lbTel2.Text = "33" Then lbTel2.Text = "34" : vraagteken.Location = New Point(312, 91) : vraagteken.Visible = True : lb18.BackColor = Color.Aqua
        If lbTel2.Text = "36" Then lbTel2.Text = "37" : vraagteken.Location = New Point(49, 397) : vraagteken.Visible = True : lb82.BackColor = Color.Aqua
        If lbTel2.Text = "39" Then lbTel2.Text = "40" : vraagteken.Location = New Point(355, 91) : vraagteken.Visible = True : lb19.BackColor = Color.Aqua
        ' Step 42 tints lb2 at (49, 48), column 2 row 1. It clears the eight labels tinted from
        ' step 18 to 39, including lb42, which was highlighted at step 18.
        If lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            vraagteken.Location = New Point(49, 48)
            vraagteken.Visible = True
            lb2.BackColor = Color.Aqua
            lb42.Text = ""
            lb15.Text = ""
            lb12.Text = ""
            lb17.Text = ""
            lb72.Text = ""
            lb18.Text = ""
            lb82.Text = ""
            lb19.Text = ""
            lb42.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb72.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb82.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
        End If

        ' Steps 45 to 57 tint lb11, lb52, lb16, lb32 and lb14, still on row 2 or column 2. These
        ' five plus lb2 form the list cleared at step 60.
        If lbTel2.Text = "45" Then lbTel2.Text = "46" : vraagteken.Location = New Point(6, 91) : vraagteken.Visible = True : lb11.BackColor = Color.Aqua
        If lbTel2.Text = "48" Then lbTel2.Text = "49" : vraagteken.Location = New Point(49, 268) : vraagteken.Visible = True : lb52.BackColor = Color.Aqua
        If lbTel2.Text = "51" Then lbTel2.Text = "52" : vraagteken.Location = New Point(226, 91) : vraagteken.Visible = True : lb16.BackColor = Color.Aqua
        If lbTel2.Text = "54" Then lbTel2.Text = "55" : vraagteken.Location = New Point(49, 177) : vraagteken.Visible = True : lb32.BackColor = Color.Aqua
        If lbTel2.Text = "57" Then lbTel2.Text = "58" : vraagteken.Location = New Point(135, 91) : vraagteken.Visible = True : lb14.BackColor = Color.Aqua

        ' Step 60 switches lbTel2 to positions on row 3 or column 3: lb33 at (92, 177) is column
        ' 3, row 4. The six labels tinted from step 42 to 57 are cleared.
        If lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            vraagteken.Location = New Point(92, 177)
            vraagteken.Visible = True
            lb33.BackColor = Color.Aqua
            lb2.Text = ""
            lb11.Text = ""
            lb52.Text = ""
            lb16.Text = ""
            lb32.Text = ""
            lb14.Text = ""
            lb2.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb52.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb32.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
        End If

        ' Steps 63 to 75 tint lb24, lb73, lb28, lb93 and lb30. lb93 and lb30 are also tinted by
        ' the lbTel1 chain, so a batch reset in either chain blanks them.
        If lbTel2.Text = "63" Then lbTel2.Text = "64" : vraagteken.Location = New Point(135, 134) : vraagteken.Visible = True : lb24.BackColor = Color.Aqua
        If lbTel2.Text = "66" Then lbTel2.Text = "67" : vraagteken.Location = New Point(92, 354) : vraagteken.Visible = True : lb73.BackColor = Color.Aqua
        If lbTel2.Text = "69" Then lbTel2.Text = "70" : vraagteken.Location = New Point(312, 134) : vraagteken.Visible = True : lb28.BackColor = Color.Aqua
        If lbTel2.Text = "72" Then lbTel2.Text = "73" : vraagteken.Location = New Point(92, 439) : vraagteken.Visible = True : lb93.BackColor = Color.Aqua
        If lbTel2.Text = "75" Then lbTel2.Text = "76" : vraagteken.Location = New Point(398, 134) : vraagteken.Visible = True : lb30.BackColor = Color.Aqua

        ' Step 78 tints lb23 at (92, 134), column 3 row 3, and resets lb33 and the five labels
        ' tinted at steps 63 to 75.
        If lbTel2.Text = "78" Then
            lbTel2.Text = "79"
            vraagteken.Location = New Point(92, 134)
            vraagteken.Visible = True
            lb23.BackColor = Color.Aqua
            lb33.Text = ""
            lb24.Text = ""
            lb73.Text = ""
            lb28.Text = ""
            lb93.Text = ""
            lb30.Text = ""
            lb33.BackColor = Color.LemonChiffon
            lb24.BackColor = Color.LemonChiffon
            lb73.BackColor = Color.LemonChiffon
            lb28.BackColor = Color.LemonChiffon
            lb93.BackColor = Color.LemonChiffon
            lb30.BackColor = Color.LemonChiffon
        End If

        ' Steps 81 to 99 tint lb27, lb83, lb29, lb53, lb26, lb3 and lb21, each on row 3 or column
        ' 3.
        If lbTel2.Text = "81" Then lbTel2.Text = "82" : vraagteken.Location = New Point(269, 134) : vraagteken.Visible = True : lb27.BackColor = Color.Aqua
        If lbTel2.Text = "84" Then lbTel2.Text = "85" : vraagteken.Location = New Point(92, 397) : vraagteken.Visible = True : lb83.BackColor = Color.Aqua
        If lbTel2.Text = "87" Then lbTel2.Text = "88" : vraagteken.Location = New Point(355, 134) : vraagteken.Visible = True : lb29.BackColor = Color.Aqua
        If lbTel2.Text = "90" Then lbTel2.Text = "91" : vraagteken.Location = New Point(92, 268) : vraagteken.Visible = True : lb53.BackColor = Color.Aqua
        If lbTel2.Text = "93" Then lbTel2.Text = "94" : vraagteken.Location = New Point(226, 134) : vraagteken.Visible = True : lb26.BackColor = Color.Aqua
        If lbTel2.Text = "96" Then lbTel2.Text = "97" : vraagteken.Location = New Point(92, 48) : vraagteken.Visible = True : lb3.BackColor = Color.Aqua
        If lbTel2.Text = "99" Then lbTel2.Text = "100" : vraagteken.Location = New Point(6, 134) : vraagteken.Visible = True : lb21.BackColor = Color.Aqua
        ' Last lbTel2 batch reset: lb43 at (92, 220), column 3 row 5, is tinted, and the eight
        ' labels from steps 78 to 99 are cleared.
        If lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            vraagteken.Location = New Point(92, 220)
            vraagteken.Visible = True
            lb43.BackColor = Color.Aqua
            lb23.Text = ""
            lb27.Text = ""
            lb83.Text = ""
            lb29.Text = ""
            lb53.Text = ""
            lb26.Text = ""
            lb3.Text = ""
            lb21.Text = ""
            lb23.BackColor = Color.LemonChiffon
            lb27.BackColor = Color.LemonChiffon
            lb83.BackColor = Color.LemonChiffon
            lb29.BackColor = Color.LemonChiffon
            lb53.BackColor = Color.LemonChiffon
            lb26.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb21.BackColor = Color.LemonChiffon
        End If

        ' Steps 105 to 117 tint lb25, lb13, lb22, lb63 and lb27, with no later reset in this
        ' method. lb13 and lb27 were each reset once before (at steps 18 and 102) and are tinted
        ' here a second time.
        If lbTel2.Text = "105" Then lbTel2.Text = "106" : vraagteken.Location = New Point(178, 134) : vraagteken.Visible = True : lb25.BackColor = Color.Aqua
        If lbTel2.Text = "108" Then lbTel2.Text = "109" : vraagteken.Location = New Point(92, 91) : vraagteken.Visible = True : lb13.BackColor = Color.Aqua
        If lbTel2.Text = "111" Then lbTel2.Text = "112" : vraagteken.Location = New Point(49, 134) : vraagteken.Visible = True : lb22.BackColor = Color.Aqua
        If lbTel2.Text = "114" Then lbTel2.Text = "115" : vraagteken.Location = New Point(92, 311) : vraagteken.Visible = True : lb63.BackColor = Color.Aqua
        If lbTel2.Text = "117" Then lbTel2.Text = "118" : vraagteken.Location = New Point(269, 134) : vraagteken.Visible = True : lb27.BackColor = Color.Aqua
        '----------------------------------------------------------------------------

        '-------------------------------------------------
        'BEGIN MAAG 3
        If lbTel3.Text = "3" Then lbTel3.Text = "4" : vraagteken.Location = New Point(178, 48) : vraagteken.Visible = True : lb5.BackColor = Color.Aqua
        ' lbTel3 uses the same trigger values, with positions on row 1 or column 1 before step 60.
        ' Its "3" branch tints lb5 at (178, 48), column 5 row 1, and this one tints lb61 at (6,
        ' 311), column 1 row 7.
        If lbTel3.Text = "6" Then lbTel3.Text = "7" : vraagteken.Location = New Point(6, 311) : vraagteken.Visible = True : lb61.BackColor = Color.Aqua
        If lbTel3.Text = "9" Then lbTel3.Text = "10" : vraagteken.Location = New Point(269, 48) : vraagteken.Visible = True : lb7.BackColor = Color.Aqua
        If lbTel3.Text = "12" Then lbTel3.Text = "13" : vraagteken.Location = New Point(6, 439) : vraagteken.Visible = True : lb91.BackColor = Color.Aqua
        If lbTel3.Text = "15" Then lbTel3.Text = "16" : vraagteken.Location = New Point(398, 48) : vraagteken.Visible = True : lb10.BackColor = Color.Aqua

        ' First lbTel3 batch reset: lb71 is tinted, and lb41 plus the five labels from steps 3 to
        ' 15 are cleared. lb10 is in this list and also in lbTel1's first reset list, so both
        ' chains act on the same label.
        If lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            vraagteken.Location = New Point(6, 354)
            vraagteken.Visible = True
            lb71.BackColor = Color.Aqua
            lb41.Text = ""
            lb5.Text = ""
            lb61.Text = ""
            lb7.Text = ""
            lb91.Text = ""
            lb10.Text = ""
            lb41.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb61.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb91.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
        End If

        ' Steps 21 to 39 tint lb8, lb51, lb6, lb31, lb4, lb11 and lb2. Together with lb71, these
        ' eight are cleared at step 42.
        If lbTel3.Text = "21" Then lbTel3.Text = "22" : vraagteken.Location = New Point(312, 48) : vraagteken.Visible = True : lb8.BackColor = Color.Aqua
        If lbTel3.Text = "24" Then lbTel3.Text = "25" : vraagteken.Location = New Point(6, 268) : vraagteken.Visible = True : lb51.BackColor = Color.Aqua
        If lbTel3.Text = "27" Then lbTel3.Text = "28" : vraagteken.Location = New Point(226, 48) : vraagteken.Visible = True : lb6.BackColor = Color.Aqua
        If lbTel3.Text = "30" Then lbTel3.Text = "31" : vraagteken.Location = New Point(6, 177) : vraagteken.Visible = True : lb31.BackColor = Color.Aqua
        If lbTel3.Text = "33" Then lbTel3.Text = "34" : vraagteken.Location = New Point(135, 48) : vraagteken.Visible = True : lb4.BackColor = Color.Aqua
        If lbTel3.Text = "36" Then lbTel3.Text = "37" : vraagteken.Location = New Point(6, 91) : vraagteken.Visible = True : lb11.BackColor = Color.Aqua
        If lbTel3.Text = "39" Then lbTel3.Text = "40" : vraagteken.Location = New Point(49, 48) : vraagteken.Visible = True : lb2.BackColor = Color.Aqua

        ' Step 42 moves the marker to (6, 134), column 1 row 3, tinting lb21. It clears the eight
        ' labels tinted from step 18 through 39.
        If lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            vraagteken.Location = New Point(6, 134)
            vraagteken.Visible = True
            lb21.BackColor = Color.Aqua
            lb71.Text = ""
            lb8.Text = ""
            lb51.Text = ""
            lb6.Text = ""
            lb31.Text = ""
            lb4.Text = ""
            lb11.Text = ""
            lb2.Text = ""
            lb71.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb51.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb31.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
        End If

        ' Steps 45 to 57 tint lb3, lb1, lb10, lb81 and lb9. lb10 is tinted here for the second
        ' time in this chain, having been reset at step 18.
        If lbTel3.Text = "45" Then lbTel3.Text = "46" : vraagteken.Location = New Point(92, 48) : vraagteken.Visible = True : lb3.BackColor = Color.Aqua
        If lbTel3.Text = "48" Then lbTel3.Text = "49" : vraagteken.Location = New Point(6, 48) : vraagteken.Visible = True : lb1.BackColor = Color.Aqua
        If lbTel3.Text = "51" Then lbTel3.Text = "52" : vraagteken.Location = New Point(398, 48) : vraagteken.Visible = True : lb10.BackColor = Color.Aqua
        If lbTel3.Text = "54" Then lbTel3.Text = "55" : vraagteken.Location = New Point(6, 397) : vraagteken.Visible = True : lb81.BackColor = Color.Aqua
        If lbTel3.Text = "57" Then lbTel3.Text = "58" : vraagteken.Location = New Point(355, 48) : vraagteken.Visible = True : lb9.BackColor = Color.Aqua

        ' Step 60 switches lbTel3 to positions on row 4 or column 4, starting with lb44 at (135,
        ' 220), column 4 row 5. lb21 and the five labels tinted at steps 45 to 57 are reset.
        If lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            vraagteken.Location = New Point(135, 220)
            vraagteken.Visible = True
            lb44.BackColor = Color.Aqua
            lb21.Text = ""
            lb3.Text = ""
            lb1.Text = ""
            lb10.Text = ""
            lb81.Text = ""
            lb9.Text = ""
            lb21.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb1.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb81.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
        End If

        ' Steps 63 to 75 tint lb35, lb24, lb33, lb64 and lb37, each on row 4 or column 4.
        If lbTel3.Text = "63" Then lbTel3.Text = "64" : vraagteken.Location = New Point(178, 177) : vraagteken.Visible = True : lb35.BackColor = Color.Aqua
        If lbTel3.Text = "66" Then lbTel3.Text = "67" : vraagteken.Location = New Point(135, 134) : vraagteken.Visible = True : lb24.BackColor = Color.Aqua
        If lbTel3.Text = "69" Then lbTel3.Text = "70" : vraagteken.Location = New Point(92, 177) : vraagteken.Visible = True : lb33.BackColor = Color.Aqua
        If lbTel3.Text = "72" Then lbTel3.Text = "73" : vraagteken.Location = New Point(135, 311) : vraagteken.Visible = True : lb64.BackColor = Color.Aqua
        If lbTel3.Text = "75" Then lbTel3.Text = "76" : vraagteken.Location = New Point(269, 177) : vraagteken.Visible = True : lb37.BackColor = Color.Aqua

        ' Step 78 tints lb4 at (135, 48), column 4 row 1, and resets the six labels tinted from
        ' step 60 to 75. lb4 was tinted at step 33 and reset at step 42; it is Aqua again here and
        ' is reset once more at step 102.
        If lbTel3.Text = "78" Then
            lbTel3.Text = "79"
            vraagteken.Location = New Point(135, 48)
            vraagteken.Visible = True
            lb4.BackColor = Color.Aqua
            lb44.Text = ""
            lb35.Text = ""
            lb24.Text = ""
            lb33.Text = ""
            lb64.Text = ""
            lb37.Text = ""
            lb44.BackColor = Color.LemonChiffon
            lb35.BackColor = Color.LemonChiffon
            lb24.BackColor = Color.LemonChiffon
            lb33.BackColor = Color.LemonChiffon
            lb64.BackColor = Color.LemonChiffon
            lb37.BackColor = Color.LemonChiffon
        End If
        ' Steps 81 to 99 tint lb31, lb54, lb36, lb74, lb38, lb94 and lb40. lb31 returns to the
        ' same (6, 177) position it had at step 30.
        If lbTel3.Text = "81" Then lbTel3.Text = "82" : vraagteken.Location = New Point(6, 177) : vraagteken.Visible = True : lb31.BackColor = Color.Aqua
        If lbTel3.Text = "84" Then lbTel3.Text = "85" : vraagteken.Location = New Point(135, 268) : vraagteken.Visible = True : lb54.BackColor = Color.Aqua
        If lbTel3.Text = "87" Then lbTel3.Text = "88" : vraagteken.Location = New Point(226, 177) : vraagteken.Visible = True : lb36.BackColor = Color.Aqua
        If lbTel3.Text = "90" Then lbTel3.Text = "91" : vraagteken.Location = New Point(135, 354) : vraagteken.Visible = True : lb74.BackColor = Color.Aqua
        If lbTel3.Text = "93" Then lbTel3.Text = "94" : vraagteken.Location = New Point(312, 177) : vraagteken.Visible = True : lb38.BackColor = Color.Aqua
        If lbTel3.Text = "96" Then lbTel3.Text = "97" : vraagteken.Location = New Point(135, 439) : vraagteken.Visible = True : lb94.BackColor = Color.Aqua
        If lbTel3.Text = "99" Then lbTel3.Text = "100" : vraagteken.Location = New Point(398, 177) : vraagteken.Visible = True : lb40.BackColor = Color.Aqua

        ' Step 102 tints lb34 at (135, 177), column 4 row 4. It clears the eight labels from steps
        ' 78 to 99, lb4 included.
        If lbTel3.Text = "102" Then
            lbTel3.Text = "103"
            vraagteken.Location = New Point(135, 177)
            vraagteken.Visible = True
            lb34.BackColor = Color.Aqua
            lb4.Text = ""
            lb31.Text = ""
            lb54.Text = ""
            lb36.Text = ""
            lb74.Text = ""
            lb38.Text = ""
            lb94.Text = ""
            lb40.Text = ""
            lb4.BackColor = Color.LemonChiffon
            lb31.BackColor = Color.LemonChiffon
            lb54.BackColor = Color.LemonChiffon
            lb36.BackColor = Color.LemonChiffon
            lb74.BackColor = Color.LemonChiffon
            lb38.BackColor = Color.LemonChiffon
            lb94.BackColor = Color.LemonChiffon
            lb40.BackColor = Color.LemonChiffon
        End If

        ' Steps 105 to 117 tint lb4, lb84, lb39, lb14 and lb32, and no batch reset follows in this
        ' method. This is the third time lb4 is tinted in this chain.
        If lbTel3.Text = "105" Then lbTel3.Text = "106" : vraagteken.Location = New Point(135, 48) : vraagteken.Visible = True : lb4.BackColor = Color.Aqua
        If lbTel3.Text = "108" Then lbTel3.Text = "109" : vraagteken.Location = New Point(135, 397) : vraagteken.Visible = True : lb84.BackColor = Color.Aqua
        If lbTel3.Text = "111" Then lbTel3.Text = "112" : vraagteken.Location = New Point(355, 177) : vraagteken.Visible = True : lb39.BackColor = Color.Aqua
        If lbTel3.Text = "114" Then lbTel3.Text = "115" : vraagteken.Location = New Point(135, 91) : vraagteken.Visible = True : lb14.BackColor = Color.Aqua
        If lbTel3.Text = "117" Then lbTel3.Text = "118" : vraagteken.Location = New Point(49, 177) : vraagteken.Visible = True : lb32.BackColor = Color.Aqua

        '---------------------------------------------------------
        'MAG 4: DELER 1
        If lbTel4.Text = "11" Or lbTel4.Text = "21" Or lbTel4.Text = "31" Or lbTel4.Text = "41" Or lbTel4.Text = "51" Or lbTel4.Text = "61" Or lbTel4.Text = "71" Or lbTel4.Text = "81" Or lbTel4.Text = "91" _
            Or lbTel5.Text = "11" Or lbTel5.Text = "21" Or lbTel5.Text = "31" Or lbTel5.Text = "41" Or lbTel5.Text = "51" Or lbTel5.Text = "61" Or lbTel5.Text = "71" Or lbTel5.Text = "81" Or lbTel5.Text = "91" _
            Or lbTel6.Text = "11" Or lbTel6.Text = "21" Or lbTel6.Text = "31" Or lbTel6.Text = "41" Or lbTel6.Text = "51" Or lbTel6.Text = "61" Or lbTel6.Text = "71" Or lbTel6.Text = "81" Or lbTel6.Text = "91" _
            Or lbTel7.Text = "11" Or lbTel7.Text = "21" Or lbTel7.Text = "31" Or lbTel7.Text = "41" Or lbTel7.Text = "51" Or lbTel7.Text = "61" Or lbTel7.Text = "71" Or lbTel7.Text = "81" Or lbTel7.Text = "91" Then
            'als een ander deler1 is aangeboden --> stop hoofdstappen.
            deeltalT1.Text = "" : deeltalE1.Text = "" : prod1.Text = "" : fac1.Text = "" : fac2.Text = ""
            ' This line and the one above run when any of lbTel4 to lbTel7 holds 11, 21, … 91,
            ' that is, at the first step of every round after the first. They blank both worked
            ' rows, but not deler1, deler2 or quot1. They then hide Panel1b1, Panel1b3 and
            ' Panel1b4 and show Panel1b2. Because this block sits before the per-counter blocks,
            ' the block for the same value (for example lbTel4 "11") runs afterwards in the same
            ' tick and fills deler1 and quot1 again. deler2 keeps its old text until that round's
            ' third step.
            deeltalT2.Text = "" : deeltalE2.Text = "" : quot2.Text = "" : prod2.Text = "" : fac3.Text = "" : fac4.Text = ""
            Panel1b1.Visible = False
            Panel1b3.Visible = False        'hoofdstap2.2: eind deeltallen
            Panel1b4.Visible = False        'hoofdstap3.3: eind deeltallen
            Panel1b2.Visible = True         'hoofdstap4.4: product
        End If
        ' lbTel4 is only read here, never written, so a branch repeats its writes on every tick
        ' until the counter moves. Rounds are ten values wide and test values ending in 1, 3, 5
        ' and 7; the first round starts at 3, and "1" is never tested. Step 3 shows prod1 "18" on
        ' Panel1b1.
        If lbTel4.Text = "3" Then prod1.Text = "18" : Panel1b1.Visible = True
        ' Step 5 marks lb53 with "?" and Aqua and fills the second row with deler2 ": 3" and quot2
        ' "6". Since 3 × 6 = 18, this matches the product shown at step 3 and the prod2 written at
        ' step 7.
        If lbTel4.Text = "5" Then
            lb53.Text = "?"
            lb53.BackColor = Color.Aqua
            deler2.Text = ": 3"
            quot2.Text = "6"
            Panel1b3.Visible = True        'hoofdstap2.2: eind deeltallen
        End If

        ' Step 7 copies the round's product into prod2 and shows Panel1b4. In every lbTel4 round
        ' except the last, prod2 equals prod1; the last round writes 36 at step 93 but 6 at step
        ' 97.
        If lbTel4.Text = "7" Then prod2.Text = "18" : Panel1b4.Visible = True
        ' Step 11 opens the second round after the reset block above. It sets deler1 ": 6" and
        ' quot1 "8", whose product 48 is what steps 13 and 17 write. It also blanks lb26 and lb53,
        ' the second being the "?" label from step 5.
        If lbTel4.Text = "11" Then
            lb76.Text = "?"
            lb76.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "8"
            lb26.Text = "" : lb53.Text = ""
            lb26.BackColor = Color.LemonChiffon : lb53.BackColor = Color.LemonChiffon
        End If

        ' prod1 "48" is step 11's factors multiplied: 6 × 8.
        If lbTel4.Text = "13" Then prod1.Text = "48" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        ' Step 15 swaps the factors into the second row (deler2 ": 8", quot2 "6"), so step 17's
        ' prod2 "48" is the same product computed the other way round.
        If lbTel4.Text = "15" Then
            lb58.Text = "?"
            lb58.BackColor = Color.Aqua
            deler2.Text = ": 8"
            quot2.Text = "6"
            Panel1b3.Visible = True
        End If
        If lbTel4.Text = "17" Then prod2.Text = "48" : Panel1b4.Visible = True
        ' Each round's first block clears exactly the two "?" labels of the previous round, here
        ' lb76 (step 11) and lb58 (step 15). It sets deler1 ": 6" and quot1 "4", which gives 24 at
        ' steps 23 and 27.
        If lbTel4.Text = "21" Then
            lb36.Text = "?"
            lb36.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "4"
            lb76.Text = "" : lb58.Text = ""
            lb76.BackColor = Color.LemonChiffon : lb58.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "23" Then prod1.Text = "24" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "25" Then
            lb54.Text = "?"
            lb54.BackColor = Color.Aqua
            deler2.Text = ": 4"
            quot2.Text = "6"
            Panel1b3.Visible = True
        End If
        If lbTel4.Text = "27" Then prod2.Text = "24" : Panel1b4.Visible = True

        ' Step 31: deler1 ": 6" with quot1 "9" leads to 54 in prod1 and prod2. Step 35 writes the
        ' swapped pair deler2 ": 9" and quot2 "6".
        If lbTel4.Text = "31" Then
            lb86.Text = "?"
            lb86.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "9"
            lb36.Text = "" : lb54.Text = ""
            lb36.BackColor = Color.LemonChiffon : lb54.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "33" Then prod1.Text = "54" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "35" Then
            lb59.Text = "?"
            lb59.BackColor = Color.Aqua
            deler2.Text = ": 9"
            quot2.Text = "6"
            Panel1b3.Visible = True
        End If
        If lbTel4.Text = "37" Then prod2.Text = "54" : Panel1b4.Visible = True

        If lbTel4.Text = "41" Then
            lb46.Text = "?"
            lb46.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "5"
            lb86.Text = "" : lb59.Text = ""
            lb86.BackColor = Color.LemonChiffon : lb59.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "43" Then prod1.Text = "30" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "45" Then
            lb55.Text = "?"
            lb55.BackColor = Color.Aqua
            deler2.Text = ": 5"
            quot2.Text = "6"
            Panel1b3.Visible = True
        End If
        If lbTel4.Text = "47" Then prod2.Text = "30" : Panel1b4.Visible = True


        ' Step 51 departs from deler1 ": 6": here deler1 is ": 2" and quot1 "6", and step 55
        ' mirrors them as deler2 ": 6", quot2 "2". Both give 12, which is written at steps 53 and
        ' 57.
        If lbTel4.Text = "51" Then
            lb52.Text = "?"
            lb52.BackColor = Color.Aqua
            deler1.Text = ": 2"
            quot1.Text = "6"
            lb46.Text = "" : lb55.Text = ""
            lb46.BackColor = Color.LemonChiffon : lb55.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "53" Then prod1.Text = "12" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "55" Then
            lb16.Text = "?"
            lb16.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "2"
            Panel1b3.Visible = True
        End If

        If lbTel4.Text = "57" Then prod2.Text = "12" : Panel1b4.Visible = True

        If lbTel4.Text = "61" Then
            lb66.Text = "?"
            lb66.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "7"
            lb52.Text = "" : lb16.Text = ""
            lb52.BackColor = Color.LemonChiffon : lb16.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "63" Then prod1.Text = "42" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "65" Then
            lb57.Text = "?"
            lb57.BackColor = Color.Aqua
            deler2.Text = ": 7"
            quot2.Text = "6"
            Panel1b3.Visible = True
        End If

        If lbTel4.Text = "67" Then prod2.Text = "42" : Panel1b4.Visible = True
        If lbTel4.Text = "71" Then
            lb76.Text = "?"
            lb76.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "8"
            lb66.Text = "" : lb57.Text = ""
            lb66.BackColor = Color.LemonChiffon : lb57.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "73" Then prod1.Text = "48" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "75" Then
            lb58.Text = "?"
            lb58.BackColor = Color.Aqua
            deler2.Text = ": 8"
            quot2.Text = "6"
            Panel1b3.Visible = True
        End If

        If lbTel4.Text = "77" Then prod2.Text = "48" : Panel1b4.Visible = True
        ' Step 81 likewise uses deler1 ": 4" and quot1 "6" (24 at step 83). Step 85 mirrors them
        ' with deler2 ": 6" and quot2 "4" (24 at step 87).
        If lbTel4.Text = "81" Then
            lb54.Text = "?"
            lb54.BackColor = Color.Aqua
            deler1.Text = ": 4"
            quot1.Text = "6"
            lb76.Text = "" : lb58.Text = ""
            lb76.BackColor = Color.LemonChiffon : lb58.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "83" Then prod1.Text = "24" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel4.Text = "85" Then
            lb36.Text = "?"
            lb36.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "4"
            Panel1b3.Visible = True
        End If

        If lbTel4.Text = "87" Then prod2.Text = "24" : Panel1b4.Visible = True
        ' Step 91 opens the last lbTel4 round with deler1 ": 6" and quot1 "6", which gives prod1
        ' "36" at step 93.
        If lbTel4.Text = "91" Then
            lb56.Text = "?"
            lb56.BackColor = Color.Aqua
            deler1.Text = ": 6"
            quot1.Text = "6"
            lb54.Text = "" : lb36.Text = ""
            lb54.BackColor = Color.LemonChiffon : lb36.BackColor = Color.LemonChiffon
        End If

        If lbTel4.Text = "93" Then prod1.Text = "36" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        ' Step 95 differs from the other third steps: deler2 ": 6" with quot2 "1", marking lb6.
        ' The round-opening clears stop at step 91, so no block in this method blanks lb6
        ' afterwards.
        If lbTel4.Text = "95" Then
            lb6.Text = "?"
            lb6.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "1"
            Panel1b3.Visible = True
        End If

        ' The final product 6 × 1 is written as two spaces followed by "6" rather than as "6".
        ' lbTel5 to lbTel7 write their last product the same way.
        If lbTel4.Text = "97" Then prod2.Text = "  6" : Panel1b4.Visible = True
        'MAG 5: DELER 1
        If lbTel5.Text = "3" Then prod1.Text = "21" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "5" Then
            lb63.Text = "?"
            lb63.BackColor = Color.Aqua
            deler2.Text = ": 3"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "7" Then prod2.Text = "21" : Panel1b4.Visible = True
        ' Step 11 follows the shared reset block. It sets deler1 ": 7" and quot1 "8", giving 56 at
        ' steps 13 and 17, and clears lb27 and the step-5 "?" label lb63.
        If lbTel5.Text = "11" Then
            lb77.Text = "?"
            lb77.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "8"
            lb27.Text = "" : lb63.Text = ""
            lb27.BackColor = Color.LemonChiffon : lb63.BackColor = Color.LemonChiffon
        End If


        If lbTel5.Text = "13" Then prod1.Text = "56" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "15" Then
            lb68.Text = "?"
            lb68.BackColor = Color.Aqua
            deler2.Text = ": 8"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "17" Then prod2.Text = "56" : Panel1b4.Visible = True
        ' Step 21: deler1 ": 7", quot1 "4" gives prod1 "28" at step 23. Step 25 writes the swapped
        ' pair deler2 ": 4", quot2 "7", and step 27 echoes 28.
        If lbTel5.Text = "21" Then
            lb37.Text = "?"
            lb37.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "4"
            lb77.Text = "" : lb68.Text = ""
            lb77.BackColor = Color.LemonChiffon : lb68.BackColor = Color.LemonChiffon
        End If

        If lbTel5.Text = "23" Then prod1.Text = "28" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "25" Then
            lb64.Text = "?"
            lb64.BackColor = Color.Aqua
            deler2.Text = ": 4"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If
        If lbTel5.Text = "27" Then prod2.Text = "28" : Panel1b4.Visible = True
        If lbTel5.Text = "31" Then
            lb87.Text = "?"
            lb87.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "9"
            lb37.Text = "" : lb64.Text = ""
            lb37.BackColor = Color.LemonChiffon : lb64.BackColor = Color.LemonChiffon
        End If

        If lbTel5.Text = "33" Then prod1.Text = "63" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "35" Then
            lb69.Text = "?"
            lb69.BackColor = Color.Aqua
            deler2.Text = ": 9"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If
        If lbTel5.Text = "37" Then prod2.Text = "63" : Panel1b4.Visible = True

        If lbTel5.Text = "41" Then
            lb47.Text = "?"
            lb47.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "5"
            lb87.Text = "" : lb69.Text = ""
            lb87.BackColor = Color.LemonChiffon : lb69.BackColor = Color.LemonChiffon
        End If

        If lbTel5.Text = "43" Then prod1.Text = "35" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "45" Then
            lb65.Text = "?"
            lb65.BackColor = Color.Aqua
            deler2.Text = ": 5"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "47" Then prod2.Text = "35" : Panel1b4.Visible = True
        ' Step 51 sets deler1 ": 7" and quot1 "2" (14 at step 53), and step 55 mirrors them as
        ' deler2 ": 2", quot2 "7". Unlike lbTel4, lbTel5's round-opening deler1 is ": 7" in all
        ' nine rounds.
        If lbTel5.Text = "51" Then
            lb17.Text = "?"
            lb17.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "2"
            lb47.Text = "" : lb65.Text = ""
            lb47.BackColor = Color.LemonChiffon : lb65.BackColor = Color.LemonChiffon
        End If


        If lbTel5.Text = "53" Then prod1.Text = "14" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "55" Then
            lb62.Text = "?"
            lb62.BackColor = Color.Aqua
            deler2.Text = ": 2"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "57" Then prod2.Text = "14" : Panel1b4.Visible = True
        ' Steps 61 to 67 repeat the numbers of steps 11 to 17 (lb77, lb68, 7 × 8 = 56). Steps 81
        ' to 87 repeat those of steps 31 to 37 (lb87, lb69, 63).
        If lbTel5.Text = "61" Then
            lb77.Text = "?"
            lb77.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "8"
            lb17.Text = "" : lb62.Text = ""
            lb17.BackColor = Color.LemonChiffon : lb62.BackColor = Color.LemonChiffon
        End If

        If lbTel5.Text = "63" Then prod1.Text = "56" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "65" Then
            lb68.Text = "?"
            lb68.BackColor = Color.Aqua
            deler2.Text = ": 8"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "67" Then prod2.Text = "56" : Panel1b4.Visible = True
        If lbTel5.Text = "71" Then
            lb57.Text = "?"
            lb57.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "6"
            lb77.Text = "" : lb68.Text = ""
            lb77.BackColor = Color.LemonChiffon : lb68.BackColor = Color.LemonChiffon
        End If

        If lbTel5.Text = "73" Then prod1.Text = "42" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "75" Then
            lb66.Text = "?"
            lb66.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "77" Then prod2.Text = "42" : Panel1b4.Visible = True
        If lbTel5.Text = "81" Then
            lb87.Text = "?"
            lb87.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "9"
            lb57.Text = "" : lb66.Text = ""
            lb57.BackColor = Color.LemonChiffon : lb66.BackColor = Color.LemonChiffon
        End If


        If lbTel5.Text = "83" Then prod1.Text = "63" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "85" Then
            lb69.Text = "?"
            lb69.BackColor = Color.Aqua
            deler2.Text = ": 9"
            quot2.Text = "7"
            Panel1b3.Visible = True
        End If

        If lbTel5.Text = "87" Then prod2.Text = "63" : Panel1b4.Visible = True
        If lbTel5.Text = "91" Then
            lb67.Text = "?"
            lb67.BackColor = Color.Aqua
            deler1.Text = ": 7"
            quot1.Text = "7"
            lb87.Text = "" : lb69.Text = ""
            lb87.BackColor = Color.LemonChiffon : lb69.BackColor = Color.LemonChiffon
        End If

        ' prod1 "49" is 7 × 7 from step 91. Step 95 then uses deler2 ": 7" with quot2 "1", so this
        ' round's last product is 7.
        If lbTel5.Text = "93" Then prod1.Text = "49" : Panel1b1.Visible = True    'hoofdstap1.1: eind deeltallen
        If lbTel5.Text = "95" Then
            lb7.Text = "?"
            lb7.BackColor = Color.Aqua
            deler2.Text = ": 7"
            quot2.Text = "1"
            Panel1b3.Visible = True
        End If

        ' As in lbTel4, the one-digit final product carries two leading spaces.
        If lbTel5.Text = "97" Then prod2.Text = "  7" : Panel1b4.Visible = True

        '------------------------------------------------------
        If lbTel6.Text = "3" Then prod1.Text = "24" : Panel1b1.Visible = True   'hoofdstap1.1: eind deeltallen
        If lbTel6.Text = "5" Then
            lb73.Text = "?"
            lb73.BackColor = Color.Aqua
            deler2.Text = ": 3"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If

        If lbTel6.Text = "7" Then prod2.Text = "24" : Panel1b4.Visible = True
        ' Step 11 sets deler1 ": 8" and quot1 "7" (56 at steps 13 and 17), and clears lb28 and the
        ' step-5 label lb73. lb68, marked here, is cleared at step 21, marked again at step 61 and
        ' cleared again at step 71.
        If lbTel6.Text = "11" Then
            lb68.Text = "?"
            lb68.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "7"
            lb28.Text = "" : lb73.Text = ""
            lb28.BackColor = Color.LemonChiffon : lb73.BackColor = Color.LemonChiffon
        End If


        If lbTel6.Text = "13" Then prod1.Text = "56" : Panel1b1.Visible = True   'hoofdstap1.1: eind deeltallen
        If lbTel6.Text = "15" Then
            lb77.Text = "?"
            lb77.BackColor = Color.Aqua
            deler2.Text = ": 7"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If

        If lbTel6.Text = "17" Then prod2.Text = "56" : Panel1b4.Visible = True
        If lbTel6.Text = "21" Then
            lb38.Text = "?"
            lb38.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "4"
            lb68.Text = "" : lb77.Text = ""
            lb68.BackColor = Color.LemonChiffon : lb77.BackColor = Color.LemonChiffon
        End If


        ' prod1 "32" is 8 × 4 from step 21. Step 25 marks lb74 with the swapped pair deler2 ": 4",
        ' quot2 "8".
        If lbTel6.Text = "23" Then prod1.Text = "32" : Panel1b1.Visible = True
        If lbTel6.Text = "25" Then
            lb74.Text = "?"
            lb74.BackColor = Color.Aqua
            deler2.Text = ": 4"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If
        If lbTel6.Text = "27" Then prod2.Text = "32" : Panel1b4.Visible = True
        If lbTel6.Text = "31" Then
            lb88.Text = "?"
            lb88.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "9"
            lb38.Text = "" : lb74.Text = ""
            lb38.BackColor = Color.LemonChiffon : lb74.BackColor = Color.LemonChiffon
        End If

        If lbTel6.Text = "33" Then prod1.Text = "72" : Panel1b1.Visible = True
        If lbTel6.Text = "35" Then
            lb79.Text = "?"
            lb79.BackColor = Color.Aqua
            deler2.Text = ": 9"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If
        If lbTel6.Text = "37" Then prod2.Text = "72" : Panel1b4.Visible = True
        If lbTel6.Text = "41" Then
            lb48.Text = "?"
            lb48.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "5"
            lb88.Text = "" : lb79.Text = ""
            lb88.BackColor = Color.LemonChiffon : lb79.BackColor = Color.LemonChiffon
        End If

        If lbTel6.Text = "43" Then prod1.Text = "40" : Panel1b1.Visible = True
        If lbTel6.Text = "45" Then
            lb75.Text = "?"
            lb75.BackColor = Color.Aqua
            deler2.Text = ": 5"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If

        If lbTel6.Text = "47" Then prod2.Text = "40" : Panel1b4.Visible = True
        ' Step 51: deler1 ": 8", quot1 "2" gives 16 at step 53. Step 55 marks lb72 with deler2 ":
        ' 2", quot2 "8", and step 57 echoes 16.
        If lbTel6.Text = "51" Then
            lb18.Text = "?"
            lb18.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "2"
            lb48.Text = "" : lb75.Text = ""
            lb48.BackColor = Color.LemonChiffon : lb75.BackColor = Color.LemonChiffon
        End If

        If lbTel6.Text = "53" Then prod1.Text = "16" : Panel1b1.Visible = True
        If lbTel6.Text = "55" Then
            lb72.Text = "?"
            lb72.BackColor = Color.Aqua
            deler2.Text = ": 2"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If
        If lbTel6.Text = "57" Then prod2.Text = "16" : Panel1b4.Visible = True
        If lbTel6.Text = "61" Then
            lb68.Text = "?"
            lb68.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "7"
            lb18.Text = "" : lb72.Text = ""
            lb18.BackColor = Color.LemonChiffon : lb72.BackColor = Color.LemonChiffon
        End If

        If lbTel6.Text = "63" Then prod1.Text = "56" : Panel1b1.Visible = True
        If lbTel6.Text = "65" Then
            lb77.Text = "?"
            lb77.BackColor = Color.Aqua
            deler2.Text = ": 7"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If
        If lbTel6.Text = "67" Then prod2.Text = "56" : Panel1b4.Visible = True
        If lbTel6.Text = "71" Then
            lb58.Text = "?"
            lb58.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "6"
            lb68.Text = "" : lb77.Text = ""
            lb68.BackColor = Color.LemonChiffon : lb77.BackColor = Color.LemonChiffon
        End If

        If lbTel6.Text = "73" Then prod1.Text = "48" : Panel1b1.Visible = True
        If lbTel6.Text = "75" Then
            lb76.Text = "?"
            lb76.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If
        If lbTel6.Text = "77" Then prod2.Text = "48" : Panel1b4.Visible = True
        If lbTel6.Text = "81" Then
            lb88.Text = "?"
            lb88.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "9"
            lb58.Text = "" : lb76.Text = ""
            lb58.BackColor = Color.LemonChiffon : lb76.BackColor = Color.LemonChiffon
        End If

        ' Steps 81 to 87 repeat the numbers of steps 31 to 37: lb88 and lb79 are marked and 72 = 8
        ' × 9 is written twice.
        If lbTel6.Text = "83" Then prod1.Text = "72" : Panel1b1.Visible = True
        If lbTel6.Text = "85" Then
            lb79.Text = "?"
            lb79.BackColor = Color.Aqua
            deler2.Text = ": 9"
            quot2.Text = "8"
            Panel1b3.Visible = True
        End If

        If lbTel6.Text = "87" Then prod2.Text = "72" : Panel1b4.Visible = True
        ' Step 91: deler1 ": 8", quot1 "8" gives prod1 "64" at step 93. Step 95 marks lb8 with
        ' deler2 ": 8", quot2 "1".
        If lbTel6.Text = "91" Then
            lb78.Text = "?"
            lb78.BackColor = Color.Aqua
            deler1.Text = ": 8"
            quot1.Text = "8"
            lb88.Text = "" : lb79.Text = ""
            lb88.BackColor = Color.LemonChiffon : lb79.BackColor = Color.LemonChiffon
        End If

        If lbTel6.Text = "93" Then prod1.Text = "64" : Panel1b1.Visible = True
        If lbTel6.Text = "95" Then
            lb8.Text = "?"
            lb8.BackColor = Color.Aqua
            deler2.Text = ": 8"
            quot2.Text = "1"
            Panel1b3.Visible = True
        End If

        ' The last lbTel6 product, 8 × 1, uses the same two-space padding. lbTel7's branches
        ' follow directly.
        If lbTel6.Text = "97" Then prod2.Text = "  8" : Panel1b4.Visible = True
        ' lbTel7 uses ": 9" in every round-opening deler1. Step 3: prod1 "27" matches step 5's
        ' deler2 ": 3" times quot2 "9".
        If lbTel7.Text = "3" Then prod1.Text = "27" : Panel1b1.Visible = True
        If lbTel7.Text = "5" Then
            lb83.Text = "?"
            lb83.BackColor = Color.Aqua
            deler2.Text = ": 3"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "7" Then prod2.Text = "27" : Panel1b4.Visible = True
        ' Step 11: deler1 ": 9", quot1 "7" gives 63. Step 15 marks lb87 with the swapped pair
        ' deler2 ": 7", quot2 "9". lb29 and the step-5 label lb83 are cleared.
        If lbTel7.Text = "11" Then
            lb69.Text = "?"
            lb69.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "7"
            lb29.Text = "" : lb83.Text = ""
            lb29.BackColor = Color.LemonChiffon : lb83.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "13" Then prod1.Text = "63" : Panel1b1.Visible = True
        If lbTel7.Text = "15" Then
            lb87.Text = "?"
            lb87.BackColor = Color.Aqua
            deler2.Text = ": 7"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "17" Then prod2.Text = "63" : Panel1b4.Visible = True
        If lbTel7.Text = "21" Then
            lb39.Text = "?"
            lb39.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "4"
            lb69.Text = "" : lb87.Text = ""
            lb69.BackColor = Color.LemonChiffon : lb87.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "23" Then prod1.Text = "36" : Panel1b1.Visible = True
        If lbTel7.Text = "25" Then
            lb84.Text = "?"
            lb84.BackColor = Color.Aqua
            deler2.Text = ": 4"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If
        If lbTel7.Text = "27" Then prod2.Text = "36" : Panel1b4.Visible = True
        ' Step 31: deler1 ": 9", quot1 "6" gives prod1 "54" at step 33. Step 35 mirrors this with
        ' deler2 ": 6", quot2 "9" for prod2 at step 37.
        If lbTel7.Text = "31" Then
            lb59.Text = "?"
            lb59.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "6"
            lb39.Text = "" : lb84.Text = ""
            lb39.BackColor = Color.LemonChiffon : lb84.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "33" Then prod1.Text = "54" : Panel1b1.Visible = True
        If lbTel7.Text = "35" Then
            lb86.Text = "?"
            lb86.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "37" Then prod2.Text = "54" : Panel1b4.Visible = True
        If lbTel7.Text = "41" Then
            lb49.Text = "?"
            lb49.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "5"
            lb59.Text = "" : lb86.Text = ""
            lb59.BackColor = Color.LemonChiffon : lb86.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "43" Then prod1.Text = "45" : Panel1b1.Visible = True
        If lbTel7.Text = "45" Then
            lb85.Text = "?"
            lb85.BackColor = Color.Aqua
            deler2.Text = ": 5"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "47" Then prod2.Text = "45" : Panel1b4.Visible = True
        ' Step 51: deler1 ": 9", quot1 "2" gives 18. Step 55 marks lb82 with deler2 ": 2", quot2
        ' "9".
        If lbTel7.Text = "51" Then
            lb19.Text = "?"
            lb19.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "2"
            lb49.Text = "" : lb85.Text = ""
            lb49.BackColor = Color.LemonChiffon : lb85.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "53" Then prod1.Text = "18" : Panel1b1.Visible = True
        If lbTel7.Text = "55" Then
            lb82.Text = "?"
            lb82.BackColor = Color.Aqua
            deler2.Text = ": 2"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "57" Then prod2.Text = "18" : Panel1b4.Visible = True
        ' Steps 61 to 67 repeat the numbers of steps 11 to 17 (lb69, lb87, 63), and steps 71 to 77
        ' repeat those of steps 31 to 37 (lb59, lb86, 54). Each round still clears the two labels
        ' of the round before.
        If lbTel7.Text = "61" Then
            lb69.Text = "?"
            lb69.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "7"
            lb19.Text = "" : lb82.Text = ""
            lb19.BackColor = Color.LemonChiffon : lb82.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "63" Then prod1.Text = "63" : Panel1b1.Visible = True
        If lbTel7.Text = "65" Then
            lb87.Text = "?"
            lb87.BackColor = Color.Aqua
            deler2.Text = ": 7"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "67" Then prod2.Text = "63" : Panel1b4.Visible = True
        If lbTel7.Text = "71" Then
            lb59.Text = "?"
            lb59.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "6"
            lb69.Text = "" : lb87.Text = ""
            lb69.BackColor = Color.LemonChiffon : lb87.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "73" Then prod1.Text = "54" : Panel1b1.Visible = True
        If lbTel7.Text = "75" Then
            lb86.Text = "?"
            lb86.BackColor = Color.Aqua
            deler2.Text = ": 6"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "77" Then prod2.Text = "54" : Panel1b4.Visible = True
        If lbTel7.Text = "81" Then
            lb79.Text = "?"
            lb79.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "8"
            lb59.Text = "" : lb86.Text = ""
            lb59.BackColor = Color.LemonChiffon : lb86.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "83" Then prod1.Text = "72" : Panel1b1.Visible = True
        If lbTel7.Text = "85" Then
            lb88.Text = "?"
            lb88.BackColor = Color.Aqua
            deler2.Text = ": 8"
            quot2.Text = "9"
            Panel1b3.Visible = True
        End If

        If lbTel7.Text = "87" Then prod2.Text = "72" : Panel1b4.Visible = True
        ' Step 91: deler1 ": 9", quot1 "9" gives prod1 "81" at step 93. This block clears lb79 and
        ' lb88 from steps 81 and 85.
        If lbTel7.Text = "91" Then
            lb89.Text = "?"
            lb89.BackColor = Color.Aqua
            deler1.Text = ": 9"
            quot1.Text = "9"
            lb79.Text = "" : lb88.Text = ""
            lb79.BackColor = Color.LemonChiffon : lb88.BackColor = Color.LemonChiffon
        End If

        If lbTel7.Text = "93" Then prod1.Text = "81" : Panel1b1.Visible = True
        If lbTel7.Text = "95" Then
            lb9.Text = "?"
            lb9.BackColor = Color.Aqua
            deler2.Text = ": 9"
            quot2.Text = "1"
            Panel1b3.Visible = True
        End If

        ' 9 × 1 = 9 is the last value this method writes for lbTel4 to lbTel7. From here the test
        ' at the top of the method waits for "101" before it enables Timer1200.
        If lbTel7.Text = "97" Then prod2.Text = "  9" : Panel1b4.Visible = True
    End Sub
End Class
