' Seven click handlers, one for each label lb1 to lb7, turn a click into a short question built
' from up to three labels. Each handler reads the two counter labels lbTel1 and lbTel2 as text and
' never writes them. It walks a chain of exact string matches, and the first match hides picx and
' picy, shows fout0 and foutx, and writes raad3a, raad3b and sometimes raad3c with a new Location.
' Nothing is reset between clicks, so what a click shows depends on the current counter texts and
' on what the last matching branch left in the labels.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First answer choice. Each handler only reacts to counter values whose tens digit, after
    ''' dropping the hundreds, is one less than its own number. This holds in both the low series
    ''' and the 100+ series. Example: "123" gives 123 mod 100 = 23, tens digit 2, so only lb3 lists
    ''' it. A value listed in no handler makes that click do nothing, so a new exercise needs a
    ''' branch in the handler that matches its tens digit.
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' lbTel1 is tested before lbTel2 and only the first matching branch runs. If lbTel1 holds
        ' any value listed in this handler, the lbTel2 branches are never reached. An lbTel2 hint
        ' only appears while lbTel1 holds a value outside this handler's lbTel1 list. When neither
        ' counter matches, every control keeps its current state.
        If lbTel1.Text = "1" Then
            ' Every matched branch in all seven handlers makes the same four visibility changes:
            ' picx and picy hidden, fout0 and foutx shown. Only the texts and raad3c's position
            ' differ between branches, so a change to what a click reveals or hides must be
            ' repeated in every branch.
            picx.Visible = False
            picy.Visible = False
            ' Setting Visible to a value it already has changes nothing, so clicking the same
            ' label again with unchanged counters gives the same screen.
            fout0.Visible = True
            ' Branches that write only raad3a and raad3b leave raad3c alone. Its text and location
            ' stay as the last branch that wrote them set them.
            raad3a.Text = "Vertelt"
            ' The match is an exact string comparison on lbTel1.Text. "1" matches here, but "01"
            ' or "1 " matches no branch in any of the seven handlers, and the click changes
            ' nothing.
            raad3b.Text = "opa ?"
            ' foutx is shown last, after the texts are written. All of these changes happen inside
            ' one click event.
            foutx.Visible = True
        ElseIf lbTel1.Text = "2" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Worked example: with lbTel1 at "2", a click on lb1 shows "Geloof" and "ik ?",
            ' whatever lbTel2 holds.
            raad3a.Text = "Geloof"
            raad3b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' "101" lands in lb1 because 101 mod 100 = 1, which has tens digit 0. This is the same
            ' digit as "1" in the low series.
            raad3a.Text = "Dacht"
            raad3b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "102" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Vermoedde"
            raad3b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "103" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Deed"
            raad3b.Text = "hij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Worked example: with lbTel1 at "5", which no lb1 branch lists, and lbTel2 at "1",
            ' the lbTel1 tests all fail and this branch shows "Blijven" and "de kleuters ?".
            raad3a.Text = "Blijven"
            raad3b.Text = "de kleuters ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Schijnt"
            raad3b.Text = "de zon ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Spreekt"
            raad3b.Text = "Bart ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "102" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' This layout writes raad3b and raad3c but not raad3a, so raad3a keeps whatever text
            ' it already had. Every branch of this shape puts raad3c at x 615. Branches that write
            ' all three parts each use their own x, from 687 to 775. Positions are relative to
            ' raad3c's container.
            raad3c.Location = New Point(615, 575)
            ' In this shape raad3b holds the word "al" and raad3c the following word. The question
            ' text is spread over raad3b and raad3c instead of raad3a and raad3b.
            raad3b.Text = "al"
            raad3c.Text = "troostend"
            foutx.Visible = True
        ElseIf lbTel2.Text = "103" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' The two parts here carry no question mark. The code adds no punctuation, so each
            ' label shows its string exactly as written.
            raad3a.Text = "gevallen"
            raad3b.Text = "vriend"
            foutx.Visible = True
        ElseIf lbTel2.Text = "104" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' "104" is the only lbTel2 value in this handler with a units digit above 3. It gives
            ' 104 mod 100 = 4, tens digit 0, so it belongs to lb1 like "1" and "2".
            raad3a.Text = "gezwollen"
            raad3b.Text = "knie"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Second answer choice. It handles tens digit 1: 11, 12 and 111 to 114 on lbTel1, and 11, 12,
    ''' 111 and 112 on lbTel2.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        ' lbTel1 takes precedence over lbTel2 here too, so the same value in both counters always
        ' shows the lbTel1 question.
        If lbTel1.Text = "11" Then
            ' Worked example: lbTel1 at "11" gives 11 mod 100 = 11, tens digit 1, so only this
            ' handler reacts to it. A click on lb1 or lb3 with the same counters falls through to
            ' the lbTel2 tests.
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' raad3c is moved in the same branch that fills it. A three-part question without its
            ' own Location would reuse the x of whichever branch last moved raad3c.
            raad3c.Location = New Point(693, 575)
            raad3a.Text = "Belde"
            raad3b.Text = "mijn neef"
            raad3c.Text = "aan ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Worked example of carried-over text: with lbTel1 at "12" and lbTel2 at "34", lb4
            ' first shows "Werd", "zijn auto" and "teruggevonden ?" at x 687. lb2 then writes
            ' "Stopte" and "ik ?" here, while raad3c still shows "teruggevonden ?" at x 687.
            raad3a.Text = "Stopte"
            raad3b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Hebben"
            raad3b.Text = "boer en boerin ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "112" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' "112" takes the raad3b-and-raad3c shape, so it repositions raad3c to 615 before
            ' filling it. raad3a keeps the text of the previous matching branch.
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "huilend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "113" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "uitgebrande"
            raad3b.Text = "boerderij"
            foutx.Visible = True
        ElseIf lbTel1.Text = "114" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 750 is the second largest x used for raad3c in these handlers. Only the lbTel2 "144"
            ' branch in lb5, at 775, sits further right.
            raad3c.Location = New Point(750, 575)
            raad3a.Text = "Hebben"
            raad3b.Text = "boer en boerin"
            raad3c.Text = "gekeken ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Worked example: lbTel1 at "61" and lbTel2 at "11". lb2 finds no lbTel1 match and
            ' shows "Kleedden" and "jullie ?", while lb7 matches lbTel1 and shows "Kijkt" and
            ' "Veerle ?". So one pair of counters can give a different question for each label
            ' clicked.
            raad3a.Text = "Kleedden"
            raad3b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Vroor"
            raad3b.Text = "het ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "111" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Beweerden"
            raad3b.Text = "de jagers ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "112" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Schoten"
            raad3b.Text = "ze ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Third answer choice. It handles tens digit 2: 21, 22 and 121 to 124 on lbTel1, and 21 to 24,
    ''' 121 and 122 on lbTel2.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        ' Worked example: "121" gives 121 mod 100 = 21, tens digit 2, so lb3 is the only handler
        ' with a branch for it, in both lbTel1 and lbTel2.
        If lbTel1.Text = "21" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Vochten"
            raad3b.Text = "de jongens ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Kregen"
            raad3b.Text = "de jongens ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Hebben"
            raad3b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "122" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "joelend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "123" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' This is a two-part branch with no question mark, like "sneeuw" beside it. raad3c
            ' keeps any text from an earlier three-part question.
            raad3a.Text = "neerdwarrelende"
            raad3b.Text = "sneeuw"
            foutx.Visible = True
        ElseIf lbTel1.Text = "124" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' The y here is 571, while every other branch that moves raad3c uses 575. This raad3c
            ' sits 4 pixels higher than in the other three-part questions.
            raad3c.Location = New Point(719, 571)
            raad3a.Text = "Hebben"
            raad3b.Text = "de kinderen"
            raad3c.Text = "gespeeld ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' lbTel2 values 21 to 24 form the longest run of low-series lbTel2 values in one
            ' handler, matched by lbTel2 "31" to "34" in lb4.
            raad3a.Text = "tekenende"
            raad3b.Text = "zus"
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "verbrande"
            raad3b.Text = "hand"
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Is"
            raad3b.Text = "haar hand ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 703 is used only here. The other three-part branches in this handler use 719 for
            ' lbTel1 "124".
            raad3c.Location = New Point(703, 575)
            raad3a.Text = "Is"
            raad3b.Text = "haar hand"
            raad3c.Text = "genezen ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "121" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' lbTel2 "121" is reached only while lbTel1 holds a value this handler does not list.
            ' For example, lbTel1 at "5" with lbTel2 at "121" shows "Vindt" and "broer ?".
            raad3a.Text = "Vindt"
            raad3b.Text = "broer ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "122" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Werkt"
            raad3b.Text = "zus ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fourth answer choice. It handles tens digit 3: 31 to 33 and 131 to 134 on lbTel1, and 31 to
    ''' 34 and 131 to 135 on lbTel2.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        ' Worked example: "133" gives 133 mod 100 = 33, tens digit 3, so it is handled here.
        ' Across all seven handlers no listed value ends in 0, so counters such as "10" or "130"
        ' match nothing in any of them.
        If lbTel1.Text = "31" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "wachtende"
            raad3b.Text = "kinderen"
            foutx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Hebben"
            raad3b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' The lbTel1 "33" question is built from the same raad3a and raad3b words as "32"
            ' ("Hebben", "de kinderen"). raad3c is added here at x 725.
            raad3c.Location = New Point(725, 575)
            raad3a.Text = "Hebben"
            raad3b.Text = "de kinderen"
            raad3c.Text = "uitgekeken ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Lachte"
            raad3b.Text = "iedereen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "132" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Juichte"
            raad3b.Text = "iedereen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "133" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Danste"
            raad3b.Text = "de clown ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "134" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Zong"
            raad3b.Text = "de clown ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "glimmende"
            raad3b.Text = "auto"
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Werd"
            raad3b.Text = "zijn auto ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Single-word layout: only raad3a carries text. If raad3c was filled by an earlier
            ' three-part branch, it is not cleared here and stays on screen.
            raad3a.Text = "beschadigd"
            ' raad3b is cleared rather than skipped, so text from an earlier question does not
            ' stay beside the single word in raad3a.
            raad3b.Text = ""
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(687, 575)
            raad3a.Text = "Werd"
            raad3b.Text = "zijn auto"
            raad3c.Text = "teruggevonden ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(615, 575)
            ' The lbTel2 "131" and "134" branches in this handler both use the 615 shape. Each
            ' branch sets the Location itself, so the order of the branches does not matter for
            ' the position.
            raad3b.Text = "al"
            raad3c.Text = "hijgend"
            foutx.Visible = True
        ElseIf lbTel2.Text = "132" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "mijn broer ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "133" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "zwetende"
            raad3b.Text = "broer"
            foutx.Visible = True
        ElseIf lbTel2.Text = "134" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "blazend"
            foutx.Visible = True
        ElseIf lbTel2.Text = "135" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' Worked example: lbTel2 at "135" with lbTel1 at "5" falls past every lbTel1 test here
            ' and shows "Heeft", "mijn broer" and "gerust ?" at x 705. "135" is the only listed
            ' value, in either counter, with units digit 5.
            raad3c.Location = New Point(705, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "mijn broer"
            raad3c.Text = "gerust ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fifth answer choice. It handles tens digit 4: 41 to 44 and 141 on lbTel1, and 41, 42 and 141
    ''' to 144 on lbTel2.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        ' Worked example: "141" gives 141 mod 100 = 41, tens digit 4. lbTel1 "141" is the only
        ' value from the 100+ series that lbTel1 reaches in this handler.
        If lbTel1.Text = "41" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "verliezende"
            raad3b.Text = "ploeg"
            foutx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "die ploeg ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "beslissende"
            raad3b.Text = "wedstrijd"
            foutx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(695, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "die ploeg"
            raad3c.Text = "verloren ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "141" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Zaten"
            raad3b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Droomde"
            raad3b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Begint"
            raad3b.Text = "die reis ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "flitsende"
            raad3b.Text = "wagens"
            foutx.Visible = True
        ElseIf lbTel2.Text = "142" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Zijn"
            raad3b.Text = "heel wat wagens?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "143" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' The "143" branch uses the 615 shape and "144" the three-part shape at 775. A click
            ' with lbTel2 at "143" therefore moves raad3c back to 615 even if "144" had placed it
            ' at 775.
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "slippend"
            foutx.Visible = True
        ElseIf lbTel2.Text = "144" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 775 is the largest x in these handlers. raad3b holds "heel wat wagens", the longest
            ' second part of any three-part question here.
            raad3c.Location = New Point(775, 575)
            raad3a.Text = "Zijn"
            raad3b.Text = "heel wat wagens"
            raad3c.Text = "gebotst ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sixth answer choice. It handles tens digit 5: 51 to 54 and 151 to 154 on lbTel1, and 51 to
    ''' 53, 151 and 152 on lbTel2.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        ' Worked example: "153" gives 153 mod 100 = 53, tens digit 5. Both lbTel1 series in this
        ' handler run to a units digit of 4: 51 to 54 and 151 to 154.
        If lbTel1.Text = "51" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "blaffend"
            raad3b.Text = "hondje"
            foutx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Komt"
            raad3b.Text = "het hondje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' The lbTel1 "53" and "153" branches both use the 615 shape. Each is followed by a
            ' three-part branch, for "54" and "154", that sets its own x.
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "kwispelend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(707, 575)
            raad3a.Text = "Komt"
            raad3b.Text = "het hondje"
            raad3c.Text = "toegelopen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "voetballende"
            raad3b.Text = "vriend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "152" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Heeft"
            raad3b.Text = "mijn vriend ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "153" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "snurkend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "154" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' 713 is used only by the lbTel1 "154" branch. Every three-part branch here sets
            ' raad3c.Location before writing raad3c.Text.
            raad3c.Location = New Point(713, 575)
            raad3a.Text = "Heeft"
            raad3b.Text = "mijn vriend"
            raad3c.Text = "geslapen ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' lbTel2 "51" is reached only when lbTel1 holds none of the eight lbTel1 values listed
            ' above.
            raad3a.Text = "Deelde"
            raad3b.Text = "broertje ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "huilende"
            raad3b.Text = "zus"
            foutx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Snikte"
            raad3b.Text = "die ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "151" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Kocht"
            raad3b.Text = "je ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "152" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Schonk"
            raad3b.Text = "je ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Seventh answer choice. It handles tens digit 6: 61, 62 and 161 to 164 on lbTel1, and 61, 62,
    ''' 161 and 162 on lbTel2.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        ' Worked example: "164" gives 164 mod 100 = 64, tens digit 6, the highest tens digit any
        ' of the seven handlers lists. Values such as "71" or "171" match no branch, so every
        ' click leaves the controls unchanged.
        If lbTel1.Text = "61" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Kijkt"
            raad3b.Text = "Veerle ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Antwoordt"
            raad3b.Text = "ze ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "161" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "schaatsend"
            raad3b.Text = "meisje"
            foutx.Visible = True
        ElseIf lbTel1.Text = "162" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Werd"
            raad3b.Text = "het meisje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "163" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' The lbTel1 "163" branch uses the 615 shape. "164" then uses x 705, the same x as the
            ' lbTel2 "135" branch in lb4.
            raad3c.Location = New Point(615, 575)
            raad3b.Text = "al"
            raad3c.Text = "bewonderend"
            foutx.Visible = True
        ElseIf lbTel1.Text = "164" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3c.Location = New Point(705, 575)
            raad3a.Text = "Werd"
            raad3b.Text = "het meisje"
            raad3c.Text = "toegejuicht ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Snapte"
            raad3b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            raad3a.Text = "Verstrekte"
            raad3b.Text = "de juf ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "161" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' lbTel2 "161" and "162" are the last values tested in the last handler. They show
            ' only when lbTel1 is not "61", "62" or "161" to "164".
            raad3a.Text = "Bedelde"
            raad3b.Text = "die man ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "162" Then
            picx.Visible = False
            picy.Visible = False
            fout0.Visible = True
            ' When no branch matches, the handler ends without touching any control. picx and picy
            ' keep their visibility, and fout0, foutx and the raad3 labels keep their earlier
            ' state.
            raad3a.Text = "Zwierf"
            raad3b.Text = "hij ?"
            foutx.Visible = True
        End If
    End Sub

End Class
