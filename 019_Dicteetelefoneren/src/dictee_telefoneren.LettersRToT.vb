' Three click handlers for the letters r, s and t advance a spelling exercise whose progress is
' kept in the Text of the labels lbTel3 to lbTel10, each used as a counter held as a string. A
' click compares those counters in order, lbTel3 first, against the values at which its letter is
' expected. The first match moves that counter to its next value, writes the word so far into one
' of tb1 to tb5, and makes tbx visible, or makes goed1a or goed2a visible together with goedx on a
' step that finishes a word. If nothing matches, fout1b and foutx become visible and nothing else
' changes. n_Click and p_Click drive the same counters and slots, so one word is built across all
' five handlers: lbTel3 goes from 56 to 57 on s, 57 to 58 on t, 59 to 60 on r and 61 to 71 on n
' while tb3 grows towards "eergisteren", and lbTel7 to lbTel10 accept the same values as lbTel3 to
' lbTel6 and write the same slots.
Partial Public Class dictee_telefoneren
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Handles the letter r. Each counter is compared against the positions where r is the next
  ''' letter, and the first match advances that counter and writes the longer prefix into its word
  ''' slot. Example: with lbTel3 at "19", a click sets it to "20" and tb1 to "telefoner". If nothing
  ''' matches, only the error pictures change.
  ''' </summary>
  Private Sub r_Click(sender As System.Object, e As System.EventArgs) Handles r.Click
    ' Only one branch runs per click. If lbTel3 and lbTel4 both read "53", only lbTel3 advances,
    ' and lbTel4 waits for the next r.
    If lbTel3.Text = "19" Then
      ' Counters hold text and are compared as text, so a step is a string assignment and not an
      ' addition. A value written as "019" or with a stray space would match no branch here or in
      ' the other letter handlers, and every letter would then fall through to fout1b and foutx.
      lbTel3.Text = "20" 'r voeren
      ' tb1 gets the full prefix. On the steps before the last, this word's counter ends up at 11
      ' plus the number of letters shown: "telefoner" has 9 letters and goes with 20, just as
      ' n_Click pairs "telefon" (7 letters) with 18.
      tb1.Text = "telefoner"
      ' tbx marks an accepted letter that does not finish a word. These three handlers only ever
      ' set it to True, and none of them clears it.
      tbx.Visible = True
    Else
      ' Start of the lbTel3 steps for "eergisteren" in tb3. The word is built across handlers: r
      ' here at 53, s_Click at 56, t_Click at 57, r again at 59, and n_Click at 61, which writes
      ' the finished word and moves the counter on to 71.
      If lbTel3.Text = "53" Then
        lbTel3.Text = "54" 'r voeren
        ' On this word the counter is 51 plus the letters shown, so "eer", three letters, goes
        ' with 54. The slot's earlier text is replaced, not extended.
        tb3.Text = "eer"
        tbx.Visible = True
      Else
        ' Second r of "eergisteren". "eergister" has 9 letters, and 51 plus 9 gives the new value
        ' 60. n_Click then accepts 61 to finish the word.
        If lbTel3.Text = "59" Then
          lbTel3.Text = "60" 'r voeren
          tb3.Text = "eergister"
          tbx.Visible = True
        Else
          ' Steps for "gebeurtenissen" in tb4 on lbTel3: r here at 76 gives "gebeur", t_Click at
          ' 77 "gebeurt", n_Click at 79 "gebeurten", s_Click at 81 and 82 the two s's, and n_Click
          ' at 84 writes the whole word and moves the counter to 91.
          If lbTel3.Text = "76" Then
            lbTel3.Text = "77" 'r voeren
            ' This tb4 word counts from 71: the six letters of "gebeur" give 77.
            tb4.Text = "gebeur"
            tbx.Visible = True
          Else
            ' The r turns n_Click's "on" (92 to 93) into "onder" in tb5, and n_Click later
            ' finishes "onderzoeken" at 101. The new value 96 is 91 plus the five letters.
            If lbTel3.Text = "95" Then
              lbTel3.Text = "96" 'r voeren
              tb5.Text = "onder"
              tbx.Visible = True
            Else
              ' 193 begins a new prefix "ver" in tb5 for lbTel3, 191 plus three letters. The
              ' assignment replaces whatever tb5 held, including the "onderzoeken" this counter
              ' wrote earlier. n_Click takes the word on at 196 with "vermen", 191 plus six.
              If lbTel3.Text = "193" Then
                lbTel3.Text = "194" 'r voeren
                tb5.Text = "ver"
                tbx.Visible = True

                'regel 4
              Else
                ' Reached only when lbTel3 holds none of 19, 53, 59, 76, 95 or 193.
                If lbTel4.Text = "13" Then
                  ' lbTel4's first word starts here with "ver" in tb1: 11 plus three letters gives
                  ' 14. s_Click follows at 14 with "vers", and n_Click at 21 writes "verschillen"
                  ' and moves to 22.
                  lbTel4.Text = "14" 'r voeren
                  tb1.Text = "ver"
                  tbx.Visible = True
                Else
                  ' The same "ver" prefix as at 13, but written to tb2 and counted from 31: 31
                  ' plus three letters gives 34. s_Click adds "vers" at 34, and the 37 branch
                  ' below adds "verschr".
                  If lbTel4.Text = "33" Then
                    lbTel4.Text = "34" 'r voeren
                    tb2.Text = "ver"
                    tbx.Visible = True
                  Else
                    If lbTel4.Text = "37" Then
                      lbTel4.Text = "38" 'r voeren
                      ' "verschr" has seven letters, and 31 plus 7 gives the value 38 set just
                      ' above.
                      tb2.Text = "verschr"
                      tbx.Visible = True
                    Else
                      ' With lbTel4 at 53 the slot is tb3, counted from 51, and "ver" gives 54.
                      ' n_Click continues this word at 58 with "vervelen", eight letters and 59.
                      If lbTel4.Text = "53" Then
                        lbTel4.Text = "54" 'r voeren
                        tb3.Text = "ver"
                        tbx.Visible = True
                      Else
                        ' "waar" in tb4 opens another lbTel4 word, counted from 71. s_Click moves
                        ' 75 to 76 with "waars", and n_Click moves 79 to 80 with "waarschijn", ten
                        ' letters.
                        If lbTel4.Text = "74" Then
                          lbTel4.Text = "75" 'r voeren
                          tb4.Text = "waar"
                          tbx.Visible = True
                        Else
                          ' tb3 also receives "ver" from lbTel4 at 53 and "eer" from lbTel3.
                          ' Whichever branch ran last decides what the slot shows.
                          If lbTel4.Text = "152" Then
                            ' n_Click leaves lbTel4 at 151 when "inlichtingen" is done (142 to
                            ' 151), so "vr" here is 151 plus two letters. t_Click writes "vracht"
                            ' at 156, n_Click "vrachtwagen" at 161, and the 170 branch below
                            ' finishes the word.
                            lbTel4.Text = "153" 'r voeren
                            tb3.Text = "vr"
                            tbx.Visible = True

                          Else
                            ' Last letter of "vrachtwagenchauffeur". The tick pictures are shown
                            ' and tbx is left untouched on this branch.
                            If lbTel4.Text = "170" Then
                              ' At 170, which is 151 plus 19, one letter of the 20-letter word is
                              ' left. 151 plus 20 is 171, which is also where the counter's next
                              ' word in tb4 counts from: the 173 branch below writes "aar" and
                              ' sets 174.
                              lbTel4.Text = "171" 'r voeren
                              tb3.Text = "vrachtwagenchauffeur"
                              goed2a.Visible = True
                              goedx.Visible = True
                            Else
                              ' "aar" is followed by p_Click, which adds the two p's at 176 and
                              ' 177. n_Click then writes "aardappelen" at 181 and moves the
                              ' counter to 191, where p_Click starts the next word in tb5.
                              If lbTel4.Text = "173" Then
                                lbTel4.Text = "174" 'r voeren
                                tb4.Text = "aar"
                                tbx.Visible = True
                                'anders
                              Else
                                'regel 5
                                If lbTel5.Text = "65" Then
                                  ' The r arrives at 65, 51 plus the 14 letters before it, after
                                  ' s_Click wrote "bliks" at 55. The counter then goes to 71, not
                                  ' 66, so lbTel5's next word, "belan" in tb4 at 75 from n_Click,
                                  ' counts from 71.
                                  lbTel5.Text = "71" 'r voeren
                                  ' Completes "bliksemafleider", so the tick is shown instead of
                                  ' tbx.
                                  tb3.Text = "bliksemafleider"
                                  goed1a.Visible = True
                                  goedx.Visible = True
                                Else
                                  ' "belangr" comes between n_Click's "belan" (75 to 76) and the s
                                  ' and t steps at 80 and 81. The seven letters counted from 71
                                  ' give 78.
                                  If lbTel5.Text = "77" Then
                                    lbTel5.Text = "78" 'r voeren
                                    tb4.Text = "belangr"
                                    tbx.Visible = True
                                  Else
                                    ' This is the last of four single-letter steps in tb2 counted
                                    ' from 131: s_Click at 140 ("gevangenis") and 141
                                    ' ("gevangeniss"), t_Click at 142 ("gevangenisst"), then this
                                    ' r at 143. Each adds one letter and one count, and 131 plus
                                    ' 13 letters is 144.
                                    If lbTel5.Text = "143" Then
                                      lbTel5.Text = "144" 'r voeren
                                      tb2.Text = "gevangenisstr"
                                      tbx.Visible = True
                                    Else
                                      ' lbTel5 writes "ver" into tb3 counted from 151, and the
                                      ' three letters give 154. n_Click continues this word at 160
                                      ' with "verzamelin" and finishes it at 163.
                                      If lbTel5.Text = "153" Then
                                        lbTel5.Text = "154" 'r voeren
                                        tb3.Text = "ver"
                                        tbx.Visible = True
                                      Else
                                        ' t_Click writes "acht" at 194, which is 191 plus four.
                                        ' The r here makes "achter", six letters and 197, and
                                        ' n_Click writes "achtervolgen" at 203.
                                        If lbTel5.Text = "196" Then
                                          lbTel5.Text = "197" 'r voeren
                                          tb5.Text = "achter"
                                          tbx.Visible = True
                                        Else
                                          'regel 6
                                          If lbTel6.Text = "13" Then
                                            ' lbTel6's first word starts with "ver" in tb1, like
                                            ' lbTel4's at 13. When both counters read "13", lbTel4
                                            ' is tested earlier in this chain and takes the click,
                                            ' and lbTel6 waits for another r.
                                            lbTel6.Text = "14" 'r voeren
                                            tb1.Text = "ver"
                                            tbx.Visible = True
                                          Else
                                            ' With lbTel6 at "16", t_Click writes "verbet". This
                                            ' branch, at "18", writes "verbeter".
                                            If lbTel6.Text = "18" Then
                                              ' "verbeter" has eight letters, and 11 plus 8 gives
                                              ' 19. n_Click then takes 20 to 21 with "verbeterin".
                                              lbTel6.Text = "19" 'r voeren
                                              tb1.Text = "verbeter"
                                              tbx.Visible = True
                                            Else
                                              ' "voor" is 51 plus four letters. t_Click adds
                                              ' "voorzicht" at 59 and moves the counter to 60.
                                              If lbTel6.Text = "54" Then
                                                lbTel6.Text = "55" 'r voeren
                                                tb3.Text = "voor"
                                                tbx.Visible = True
                                              Else
                                                ' "plattegr" follows p_Click's "p" at 71 and
                                                ' t_Click's "plat" and "platt" at 74 and 75. n_Click
                                                ' follows with "plattegron" at 80 and
                                                ' "plattegronden" at 83, moving to 91. 71 plus eight
                                                ' letters is 79.
                                                If lbTel6.Text = "78" Then
                                                  lbTel6.Text = "79" 'r voeren
                                                  tb4.Text = "plattegr"
                                                  tbx.Visible = True
                                                Else
                                                  ' 95 is also tested for lbTel3 earlier in this
                                                  ' chain. With lbTel3 and lbTel6 both at "95", an r
                                                  ' writes "onder" for lbTel3 and lbTel6 keeps 95.
                                                  ' Here "zater" builds on t_Click's "zat" at 93, and
                                                  ' n_Click continues at 102.
                                                  If lbTel6.Text = "95" Then
                                                    lbTel6.Text = "96" 'r voeren
                                                    tb5.Text = "zater"
                                                    tbx.Visible = True
                                                  Else
                                                    ' "her" opens lbTel6's tb2 word, counted from 131.
                                                    ' n_Click adds the double n at 135 and 136, the 138
                                                    ' branch below adds "herinner", and n_Click finishes
                                                    ' "herinneringen" at 143, moving the counter to 151.
                                                    If lbTel6.Text = "133" Then
                                                      lbTel6.Text = "134" 'r voeren
                                                      tb2.Text = "her"
                                                      tbx.Visible = True
                                                    Else
                                                      If lbTel6.Text = "138" Then
                                                        ' Eight letters counted from 131 give 139. n_Click's
                                                        ' next step for this word is at 140, "herinnerin".
                                                        lbTel6.Text = "139" 'r voeren
                                                        tb2.Text = "herinner"
                                                        tbx.Visible = True
                                                      Else
                                                        ' t_Click leaves lbTel6 at 152 with a lone "t" in
                                                        ' tb3. "teleur" here is 151 plus six letters.
                                                        ' s_Click at 157 and t_Click at 158 follow, so r, s
                                                        ' and t are accepted at three successive values.
                                                        If lbTel6.Text = "156" Then
                                                          lbTel6.Text = "157" 'r voeren
                                                          tb3.Text = "teleur"
                                                          tbx.Visible = True
                                                        Else
                                                          ' "langzamer" is counted from 171, and its nine
                                                          ' letters give 180. n_Click wrote "lan" at 173 and
                                                          ' writes "langzamerhan" at 182.
                                                          If lbTel6.Text = "179" Then
                                                            lbTel6.Text = "180" 'r voeren
                                                            tb4.Text = "langzamer"
                                                            tbx.Visible = True
                                                          Else
                                                            ' The r extends the "mededelingen" that n_Click
                                                            ' wrote when it moved lbTel6 from 203 to 204. The
                                                            ' step takes 206 to 207 and replaces tb5 with the
                                                            ' longer prefix.
                                                            If lbTel6.Text = "206" Then
                                                              lbTel6.Text = "207" 'r voeren
                                                              tb5.Text = "mededelingenbor"
                                                              tbx.Visible = True
                                                            Else
                                                              'lijn7
                                                              If lbTel7.Text = "19" Then
                                                                ' The lbTel7 branches repeat the lbTel3 branches
                                                                ' value for value and word for word. In the same
                                                                ' way, lbTel8, lbTel9 and lbTel10 repeat lbTel4,
                                                                ' lbTel5 and lbTel6, in all three handlers. A change
                                                                ' to one block needs the same change in its twin, or
                                                                ' the paired counters stop behaving alike.
                                                                lbTel7.Text = "20" 'r voeren
                                                                ' lbTel7 writes the same slots as lbTel3, so a step
                                                                ' on either counter overwrites what the other left
                                                                ' in tb1.
                                                                tb1.Text = "telefoner"
                                                                tbx.Visible = True
                                                              Else
                                                                ' Reached only when none of the lbTel3 to lbTel6
                                                                ' values above matched. With lbTel3 and lbTel7 both
                                                                ' at "53", the click goes to lbTel3, as for every
                                                                ' value the two blocks share.
                                                                If lbTel7.Text = "53" Then
                                                                  lbTel7.Text = "54" 'r voeren
                                                                  tb3.Text = "eer"
                                                                  tbx.Visible = True
                                                                Else
                                                                  If lbTel7.Text = "59" Then
                                                                    lbTel7.Text = "60" 'r voeren
                                                                    tb3.Text = "eergister"
                                                                    tbx.Visible = True
                                                                  Else
                                                                    If lbTel7.Text = "76" Then
                                                                      lbTel7.Text = "77" 'r voeren
                                                                      tb4.Text = "gebeur"
                                                                      tbx.Visible = True
                                                                    Else
                                                                      ' For r, 95 is tested on four counters: lbTel3,
                                                                      ' lbTel6, lbTel7 and lbTel10, in that order. The
                                                                      ' earliest of them holding "95" takes the click.
                                                                      If lbTel7.Text = "95" Then
                                                                        lbTel7.Text = "96" 'r voeren
                                                                        tb5.Text = "onder"
                                                                        tbx.Visible = True
                                                                      Else
                                                                        ' lbTel7's "ver" in tb5 at 193, the same step as
                                                                        ' lbTel3's, replacing whatever tb5 held.
                                                                        If lbTel7.Text = "193" Then
                                                                          lbTel7.Text = "194" 'r voeren
                                                                          tb5.Text = "ver"
                                                                          tbx.Visible = True
                                                                        Else
                                                                          'regel 8
                                                                          If lbTel8.Text = "13" Then
                                                                            ' Same values and words as the lbTel4 block. Because
                                                                            ' lbTel4 is tested first, lbTel8 only advances here
                                                                            ' when lbTel4 holds a different value.
                                                                            lbTel8.Text = "14" 'r voeren
                                                                            tb1.Text = "ver"
                                                                            tbx.Visible = True
                                                                          Else
                                                                            If lbTel8.Text = "33" Then
                                                                              lbTel8.Text = "34" 'r voeren
                                                                              tb2.Text = "ver"
                                                                              tbx.Visible = True
                                                                            Else
                                                                              If lbTel8.Text = "37" Then
                                                                                lbTel8.Text = "38" 'r voeren
                                                                                tb2.Text = "verschr"
                                                                                tbx.Visible = True
                                                                              Else
                                                                                ' "53" for lbTel8 can only take the click when
                                                                                ' lbTel3, lbTel4 and lbTel7 do not hold 53, since
                                                                                ' all three are tested earlier.
                                                                                If lbTel8.Text = "53" Then
                                                                                  lbTel8.Text = "54" 'r voeren
                                                                                  tb3.Text = "ver"
                                                                                  tbx.Visible = True
                                                                                Else
                                                                                  If lbTel8.Text = "74" Then
                                                                                    lbTel8.Text = "75" 'r voeren
                                                                                    tb4.Text = "waar"
                                                                                    tbx.Visible = True
                                                                                  Else
                                                                                    ' Same "vr" step as lbTel4 at 152, with tb3
                                                                                    ' overwritten by the two-letter prefix.
                                                                                    If lbTel8.Text = "152" Then
                                                                                      lbTel8.Text = "153" 'r voeren
                                                                                      tb3.Text = "vr"
                                                                                      tbx.Visible = True
                                                                                    Else
                                                                                      ' Same finishing step as lbTel4 at 170: goed2a and
                                                                                      ' goedx become visible and tbx is left as it is.
                                                                                      If lbTel8.Text = "170" Then
                                                                                        lbTel8.Text = "171" 'r voeren
                                                                                        tb3.Text = "vrachtwagenchauffeur"
                                                                                        goed2a.Visible = True
                                                                                        goedx.Visible = True
                                                                                      Else
                                                                                        ' lbTel8's "aar" step in tb4. p_Click repeats
                                                                                        ' lbTel4's double p for lbTel8 at 176 and 177.
                                                                                        If lbTel8.Text = "173" Then
                                                                                          lbTel8.Text = "174" 'r voeren
                                                                                          tb4.Text = "aar"
                                                                                          tbx.Visible = True
                                                                                        Else
                                                                                          'regel 9
                                                                                          If lbTel9.Text = "65" Then
                                                                                            ' Mirrors lbTel5 at "65", including the completed
                                                                                            ' word and the tick pictures.
                                                                                            lbTel9.Text = "71" 'r voeren
                                                                                            tb3.Text = "bliksemafleider"
                                                                                            goed1a.Visible = True
                                                                                            goedx.Visible = True
                                                                                          Else
                                                                                            ' Same "belangr" step as lbTel5 at 77. tb4 is also
                                                                                            ' written by steps on lbTel3, lbTel4 and lbTel6, and
                                                                                            ' the last accepted step decides its text.
                                                                                            If lbTel9.Text = "77" Then
                                                                                              lbTel9.Text = "78" 'r voeren
                                                                                              tb4.Text = "belangr"
                                                                                              tbx.Visible = True
                                                                                            Else
                                                                                              ' lbTel9's step from 143 to 144 is the r after
                                                                                              ' t_Click's lbTel9 142 branch, the same sequence as
                                                                                              ' on lbTel5.
                                                                                              If lbTel9.Text = "143" Then
                                                                                                lbTel9.Text = "144" 'r voeren
                                                                                                tb2.Text = "gevangenisstr"
                                                                                                tbx.Visible = True
                                                                                              Else
                                                                                                If lbTel9.Text = "153" Then
                                                                                                  lbTel9.Text = "154" 'r voeren
                                                                                                  tb3.Text = "ver"
                                                                                                  tbx.Visible = True
                                                                                                Else
                                                                                                  ' Same "achter" step as lbTel5 at 196, reached only
                                                                                                  ' when lbTel5 does not hold 196.
                                                                                                  If lbTel9.Text = "196" Then
                                                                                                    lbTel9.Text = "197" 'r voeren
                                                                                                    tb5.Text = "achter"
                                                                                                    tbx.Visible = True
                                                                                                  Else
                                                                                                    'regel 10
                                                                                                    If lbTel10.Text = "13" Then
                                                                                                      ' lbTel10 is the last counter tried. After its
                                                                                                      ' branches only the error branch remains.
                                                                                                      lbTel10.Text = "14" 'r voeren
                                                                                                      ' lbTel10 at 13 competes with lbTel4, lbTel6 and
                                                                                                      ' lbTel8 at 13, all tested before it.
                                                                                                      tb1.Text = "ver"
                                                                                                      tbx.Visible = True
                                                                                                    Else
                                                                                                      ' Together with 13, this forms lbTel10's copy of
                                                                                                      ' lbTel6's "ver" and "verbeter" steps. t_Click's
                                                                                                      ' lbTel10 16 branch sits between them.
                                                                                                      If lbTel10.Text = "18" Then
                                                                                                        lbTel10.Text = "19" 'r voeren
                                                                                                        tb1.Text = "verbeter"
                                                                                                        tbx.Visible = True
                                                                                                      Else
                                                                                                        If lbTel10.Text = "54" Then
                                                                                                          lbTel10.Text = "55" 'r voeren
                                                                                                          tb3.Text = "voor"
                                                                                                          tbx.Visible = True
                                                                                                        Else
                                                                                                          If lbTel10.Text = "78" Then
                                                                                                            lbTel10.Text = "79" 'r voeren
                                                                                                            tb4.Text = "plattegr"
                                                                                                            tbx.Visible = True
                                                                                                          Else
                                                                                                            ' Same "zater" step as lbTel6 at 95. This is the
                                                                                                            ' fourth and last counter tested at that value.
                                                                                                            If lbTel10.Text = "95" Then
                                                                                                              lbTel10.Text = "96" 'r voeren
                                                                                                              tb5.Text = "zater"
                                                                                                              tbx.Visible = True
                                                                                                            Else
                                                                                                              If lbTel10.Text = "133" Then
                                                                                                                lbTel10.Text = "134" 'r voeren
                                                                                                                tb2.Text = "her"
                                                                                                                tbx.Visible = True
                                                                                                              Else
                                                                                                                ' lbTel10's "herinner" step. n_Click's lbTel10
                                                                                                                ' branches at 135, 136, 140 and 143 surround it
                                                                                                                ' exactly as for lbTel6.
                                                                                                                If lbTel10.Text = "138" Then
                                                                                                                  lbTel10.Text = "139" 'r voeren
                                                                                                                  tb2.Text = "herinner"
                                                                                                                  tbx.Visible = True
                                                                                                                Else
                                                                                                                  If lbTel10.Text = "156" Then
                                                                                                                    lbTel10.Text = "157" 'r voeren
                                                                                                                    tb3.Text = "teleur"
                                                                                                                    tbx.Visible = True
                                                                                                                  Else
                                                                                                                    If lbTel10.Text = "179" Then
                                                                                                                      lbTel10.Text = "180" 'r voeren
                                                                                                                      tb4.Text = "langzamer"
                                                                                                                      tbx.Visible = True
                                                                                                                    Else
                                                                                                                      ' Same step as lbTel6 at 206 and the last r accepted
                                                                                                                      ' anywhere in this handler. Any other state reaches
                                                                                                                      ' the Else below.
                                                                                                                      If lbTel10.Text = "206" Then
                                                                                                                        lbTel10.Text = "207" 'r voeren
                                                                                                                        tb5.Text = "mededelingenbor"
                                                                                                                        tbx.Visible = True
                                                                                                                      Else
                                                                                                                        ' Wrong letter: only the error pictures change. The
                                                                                                                        ' counters and word slots keep their values, so the
                                                                                                                        ' pupil can try another letter at the same position.
                                                                                                                        fout1b.Visible = True
                                                                                                                        foutx.Visible = True
                                                                                                                      End If
                                                                                                                    End If
                                                                                                                  End If
                                                                                                                End If
                                                                                                              End If
                                                                                                            End If
                                                                                                          End If
                                                                                                        End If
                                                                                                      End If
                                                                                                    End If
                                                                                                  End If
                                                                                                End If
                                                                                              End If
                                                                                            End If
                                                                                          End If
                                                                                        End If
                                                                                      End If
                                                                                    End If
                                                                                  End If
                                                                                End If
                                                                              End If
                                                                            End If
                                                                          End If
                                                                        End If
                                                                      End If
                                                                    End If
                                                                  End If
                                                                End If
                                                              End If
                                                            End If
                                                          End If
                                                        End If
                                                      End If
                                                    End If
                                                  End If
                                                End If
                                              End If
                                            End If
                                          End If
                                        End If
                                      End If
                                    End If
                                  End If
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Handles the letter s, testing counters in the same order as r_Click, lbTel3 first. Example:
  ''' lbTel3 at "81" becomes "82" and tb4 shows "gebeurtenis". A second s moves it to "83" and tb4
  ''' to "gebeurteniss".
  ''' </summary>
  Private Sub s_Click(sender As System.Object, e As System.EventArgs) Handles s.Click
    ' lbTel3 at 56 comes after r_Click's "eer" at 53. The s makes "eergis", 51 plus six letters,
    ' and t_Click takes 57 on to 58 with "eergist".
    If lbTel3.Text = "56" Then
      lbTel3.Text = "57" 's voeren
      tb3.Text = "eergis"
      tbx.Visible = True
    Else
      ' n_Click leaves lbTel3 at 80 with "gebeurten". At 81 the s makes "gebeurtenis", eleven
      ' letters, and 71 plus 11 gives 82.
      If lbTel3.Text = "81" Then
        lbTel3.Text = "82" 's voeren
        tb4.Text = "gebeurtenis"
        tbx.Visible = True
      Else
        ' Tested after the "81" branch in an Else chain. A click that moves lbTel3 from 81 to 82
        ' does not reach this test in the same click, so each press adds exactly one s.
        If lbTel3.Text = "82" Then
          ' After this second s, n_Click finishes the word at 84 with "gebeurtenissen" and moves
          ' the counter to 91.
          lbTel3.Text = "83" 's voeren
          tb4.Text = "gebeurteniss"
          tbx.Visible = True
        Else
          ' lbTel3 writes tb3 here but tb4 in the two branches above. The slot belongs to the
          ' position being matched, not to the counter.
          If lbTel3.Text = "157" Then
            ' "belangs" fits between n_Click's "belan" at 155 and t_Click's "belangst" at 158. 151
            ' plus seven letters is 158.
            lbTel3.Text = "158" 's voeren
            tb3.Text = "belangs"
            tbx.Visible = True
            'regel 4
          Else
            ' In lbTel4's tb1 word, r_Click's "ver" at 13 moved the counter to 14, and this s
            ' makes "vers" with 15.
            If lbTel4.Text = "14" Then
              lbTel4.Text = "15" 's voeren
              tb1.Text = "vers"
              tbx.Visible = True
            Else
              ' The same "vers" step one word later, in tb2 counted from 31. r_Click adds
              ' "verschr" at 37.
              If lbTel4.Text = "34" Then
                lbTel4.Text = "35" 's voeren
                tb2.Text = "vers"
                tbx.Visible = True
              Else
                ' "waars" comes between r_Click's "waar" at 74 and n_Click's "waarschijn" at 79.
                ' 71 plus five letters is 76.
                If lbTel4.Text = "75" Then
                  lbTel4.Text = "76" 's voeren
                  tb4.Text = "waars"
                  tbx.Visible = True
                Else
                  ' "aans" follows n_Click's "aan" (93 to 94) and precedes t_Click's "aansluit" at
                  ' 98.
                  If lbTel4.Text = "94" Then
                    lbTel4.Text = "95" 's voeren
                    tb5.Text = "aans"
                    tbx.Visible = True
                  Else
                    'regel 5
                    If lbTel5.Text = "16" Then
                      ' "genees" follows n_Click's "gen" at 13. 11 plus six letters gives 17, and
                      ' n_Click completes "geneesmiddelen" at 24 and moves to 31.
                      lbTel5.Text = "17" 's voeren
                      tb1.Text = "genees"
                      tbx.Visible = True
                    Else
                      ' "ons" follows n_Click's "on" at 32, and 31 plus three is 34.
                      If lbTel5.Text = "33" Then
                        lbTel5.Text = "34" 's voeren
                        tb2.Text = "ons"
                        tbx.Visible = True
                      Else
                        ' "bliks" is counted from 51, and its five letters give 56. r_Click
                        ' completes "bliksemafleider" at 65.
                        If lbTel5.Text = "55" Then
                          lbTel5.Text = "56" 's voeren
                          tb3.Text = "bliks"
                          tbx.Visible = True
                        Else
                          ' The s takes 80 to 81 here, and t_Click takes 81 to 82 next, both in
                          ' tb4, after r_Click's "belangr" at 77.
                          If lbTel5.Text = "80" Then
                            lbTel5.Text = "81" 's voeren
                            tb4.Text = "belangrijks"
                            tbx.Visible = True
                          Else
                            ' n_Click leaves lbTel5 at 111 after "bemanningen" (101 to 111), so
                            ' "bes" in tb1 counts from there: three letters give 114.
                            If lbTel5.Text = "113" Then
                              lbTel5.Text = "114" 's voeren
                              tb1.Text = "bes"
                              tbx.Visible = True
                            Else
                              If lbTel5.Text = "116" Then
                                ' "beslis" is 111 plus six letters. n_Click continues the word at
                                ' 119 with "beslissin" after the second s.
                                lbTel5.Text = "117" 's voeren
                                tb1.Text = "beslis"
                                tbx.Visible = True
                              Else
                                ' Like 81 and 82 on lbTel3, the 116 and 117 branches form a chain
                                ' that advances one step per click. "beslis" needs a second press
                                ' to become "besliss".
                                If lbTel5.Text = "117" Then
                                  lbTel5.Text = "118" 's voeren
                                  tb1.Text = "besliss"
                                  tbx.Visible = True
                                Else
                                  If lbTel5.Text = "140" Then
                                    ' n_Click left "gevangen" when it moved 138 to 139. This s
                                    ' makes "gevangenis" with 141, which is 131 plus ten letters.
                                    lbTel5.Text = "141" 's voeren
                                    tb2.Text = "gevangenis"
                                    tbx.Visible = True
                                  Else
                                    ' A second s after "gevangenis" at 141 gives "gevangeniss" and
                                    ' moves the counter to 142, where t_Click continues with
                                    ' "gevangenisst".
                                    If lbTel5.Text = "141" Then
                                      lbTel5.Text = "142" 's voeren
                                      tb2.Text = "gevangeniss"
                                      tbx.Visible = True
                                    Else
                                      ' The only lbTel6 position this handler accepts. lbTel10
                                      ' mirrors it at the same value further down.
                                      If lbTel6.Text = "157" Then
                                        ' "teleurs" sits between r_Click's "teleur" at 156 and
                                        ' t_Click's "teleurst" at 158. 151 plus seven letters
                                        ' gives 158.
                                        lbTel6.Text = "158" 's voeren
                                        tb3.Text = "teleurs"
                                        tbx.Visible = True
                                        'regel 7
                                      Else
                                        ' lbTel7 block, identical to the lbTel3 block above. Keep
                                        ' the two in step.
                                        If lbTel7.Text = "56" Then
                                          ' If lbTel3 and lbTel7 both hold 56, this branch is not
                                          ' reached in that click, because the lbTel3 test comes
                                          ' first.
                                          lbTel7.Text = "57" 's voeren
                                          tb3.Text = "eergis"
                                          tbx.Visible = True
                                        Else
                                          If lbTel7.Text = "81" Then
                                            lbTel7.Text = "82" 's voeren
                                            tb4.Text = "gebeurtenis"
                                            tbx.Visible = True
                                          Else
                                            If lbTel7.Text = "82" Then
                                              ' Second s of lbTel7's "gebeurtenissen", the same
                                              ' pairing as 81 and 82 on lbTel3.
                                              lbTel7.Text = "83" 's voeren
                                              tb4.Text = "gebeurteniss"
                                              tbx.Visible = True
                                            Else
                                              If lbTel7.Text = "157" Then
                                                lbTel7.Text = "158" 's voeren
                                                tb3.Text = "belangs"
                                                tbx.Visible = True
                                                'regel 8
                                              Else
                                                ' lbTel8 block, identical to the lbTel4 block. Keep
                                                ' the two in step.
                                                If lbTel8.Text = "14" Then
                                                  ' lbTel8 at 14 shares its value and slot with lbTel4
                                                  ' at 14, which is tested first.
                                                  lbTel8.Text = "15" 's voeren
                                                  tb1.Text = "vers"
                                                  tbx.Visible = True
                                                Else
                                                  If lbTel8.Text = "34" Then
                                                    lbTel8.Text = "35" 's voeren
                                                    tb2.Text = "vers"
                                                    tbx.Visible = True
                                                  Else
                                                    If lbTel8.Text = "75" Then
                                                      lbTel8.Text = "76" 's voeren
                                                      tb4.Text = "waars"
                                                      tbx.Visible = True
                                                    Else
                                                      If lbTel8.Text = "94" Then
                                                        ' Same "aans" step as lbTel4 at 94. t_Click's lbTel8
                                                        ' 98 branch continues the word.
                                                        lbTel8.Text = "95" 's voeren
                                                        tb5.Text = "aans"
                                                        tbx.Visible = True
                                                        'regel 9
                                                      Else
                                                        ' lbTel9 block, identical to the lbTel5 block. Keep
                                                        ' the two in step.
                                                        If lbTel9.Text = "16" Then
                                                          lbTel9.Text = "17" 's voeren
                                                          ' lbTel9's "genees" step writes tb1, which also
                                                          ' receives lbTel4's and lbTel8's "vers". The slot
                                                          ' shows whichever accepted step ran last.
                                                          tb1.Text = "genees"
                                                          tbx.Visible = True
                                                        Else
                                                          If lbTel9.Text = "33" Then
                                                            lbTel9.Text = "34" 's voeren
                                                            tb2.Text = "ons"
                                                            tbx.Visible = True
                                                          Else
                                                            If lbTel9.Text = "55" Then
                                                              lbTel9.Text = "56" 's voeren
                                                              tb3.Text = "bliks"
                                                              tbx.Visible = True
                                                            Else
                                                              If lbTel9.Text = "80" Then
                                                                lbTel9.Text = "81" 's voeren
                                                                tb4.Text = "belangrijks"
                                                                tbx.Visible = True
                                                              Else
                                                                If lbTel9.Text = "113" Then
                                                                  lbTel9.Text = "114" 's voeren
                                                                  tb1.Text = "bes"
                                                                  tbx.Visible = True
                                                                Else
                                                                  If lbTel9.Text = "116" Then
                                                                    lbTel9.Text = "117" 's voeren
                                                                    tb1.Text = "beslis"
                                                                    tbx.Visible = True
                                                                  Else
                                                                    If lbTel9.Text = "117" Then
                                                                      ' Same double s pairing as lbTel5 at 116 and 117:
                                                                      ' one press per s.
                                                                      lbTel9.Text = "118" 's voeren
                                                                      tb1.Text = "besliss"
                                                                      tbx.Visible = True
                                                                    Else
                                                                      If lbTel9.Text = "140" Then
                                                                        lbTel9.Text = "141" 's voeren
                                                                        tb2.Text = "gevangenis"
                                                                        tbx.Visible = True
                                                                      Else
                                                                        If lbTel9.Text = "141" Then
                                                                          ' Same step as lbTel5 at 141. t_Click's lbTel9 142
                                                                          ' branch takes the word on to "gevangenisst".
                                                                          lbTel9.Text = "142" 's voeren
                                                                          tb2.Text = "gevangeniss"
                                                                          tbx.Visible = True
                                                                        Else
                                                                          ' lbTel10 has a single s step, as lbTel6 does, and
                                                                          ' it is the last test before the Else.
                                                                          If lbTel10.Text = "157" Then
                                                                            lbTel10.Text = "158" 's voeren
                                                                            tb3.Text = "teleurs"
                                                                            tbx.Visible = True
                                                                          Else
                                                                            ' Wrong letter: nothing but the error pictures
                                                                            ' changes, and no counter moves.
                                                                            fout1b.Visible = True
                                                                            foutx.Visible = True
                                                                          End If
                                                                        End If
                                                                      End If
                                                                    End If
                                                                  End If
                                                                End If
                                                              End If
                                                            End If
                                                          End If
                                                        End If
                                                      End If
                                                    End If
                                                  End If
                                                End If
                                              End If
                                            End If
                                          End If
                                        End If
                                      End If
                                    End If
                                  End If
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Handles the letter t, with the same counter order and the same first-match rule as the other
  ''' letter handlers. Example: lbTel6 at "74" becomes "75" and tb4 shows "plat". The next t moves
  ''' it to "76" and tb4 to "platt".
  ''' </summary>
  Private Sub t_Click(sender As System.Object, e As System.EventArgs) Handles t.Click
    If lbTel3.Text = "11+" Then
      lbTel3.Text = "12" 't voeren
      tb1.Text = "t"
      tbx.Visible = True
    Else
      ' "eergist" is the t between s_Click's "eergis" at 56 and r_Click's "eergister" at 59. 51
      ' plus seven letters gives 58.
      If lbTel3.Text = "57" Then
        lbTel3.Text = "58" 't voeren
        tb3.Text = "eergist"
        tbx.Visible = True
      Else
        ' "gebeurt" follows r_Click's "gebeur" at 76. Its seven letters, counted from 71, give 78,
        ' and n_Click follows at 79 with "gebeurten".
        If lbTel3.Text = "77" Then
          lbTel3.Text = "78" 't voeren
          tb4.Text = "gebeurt"
          tbx.Visible = True
        Else
          ' "belangst" follows s_Click's "belangs" at 157. n_Click continues the word at 163 with
          ' "belangstellin".
          If lbTel3.Text = "158" Then
            lbTel3.Text = "159" 't voeren
            tb3.Text = "belangst"
            tbx.Visible = True
            'regel4
          Else
            ' "aansluit" comes after s_Click's "aans" at 94. 91 plus eight letters is 99, and
            ' n_Click continues at 100 with "aansluitin".
            If lbTel4.Text = "98" Then
              lbTel4.Text = "99" 't voeren
              tb5.Text = "aansluit"
              tbx.Visible = True
            Else
              ' "aandacht" in tb1 extends n_Click's "aan" (113 to 114), which counts from 111. 111
              ' plus eight gives 119.
              If lbTel4.Text = "118" Then
                lbTel4.Text = "119" 't voeren
                tb1.Text = "aandacht"
                tbx.Visible = True
              Else
                ' "inlicht" follows n_Click's "in" at 132. 131 plus seven is 138, and n_Click
                ' continues at 139 and 142.
                If lbTel4.Text = "137" Then
                  lbTel4.Text = "138" 't voeren
                  tb2.Text = "inlicht"
                  tbx.Visible = True
                Else
                  ' "vracht" follows r_Click's "vr" at 152. 151 plus six letters is 157, and
                  ' n_Click writes "vrachtwagen" at 161.
                  If lbTel4.Text = "156" Then
                    lbTel4.Text = "157" 't voeren
                    tb3.Text = "vracht"
                    tbx.Visible = True
                  Else
                    ' "polit" extends p_Click's "p" (191 to 192) in tb5. 191 plus five letters
                    ' gives 196, and n_Click continues at 202.
                    If lbTel4.Text = "195" Then
                      lbTel4.Text = "196" 't voeren
                      tb5.Text = "polit"
                      tbx.Visible = True
                    Else
                      If lbTel4.Text = "203" Then
                        lbTel4.Text = "200" 't voeren
                        tb5.Text = "politieagent"
                        ' Completes "politieagent", so the tick pictures are shown instead of tbx.
                        goed1a.Visible = True
                        goedx.Visible = True
                        'regel 5
                      Else
                        ' "belangrijkst" follows s_Click's "belangrijks" at 80 and is one letter
                        ' longer.
                        If lbTel5.Text = "81" Then
                          lbTel5.Text = "82" 't voeren
                          tb4.Text = "belangrijkst"
                          tbx.Visible = True
                        Else
                          ' "gevangenisst" is the t between s_Click's step at 141 and r_Click's at
                          ' 143. 131 plus twelve letters gives 143.
                          If lbTel5.Text = "142" Then
                            lbTel5.Text = "143" 't voeren
                            tb2.Text = "gevangenisst"
                            tbx.Visible = True
                          Else
                            ' "acht" opens lbTel5's tb5 word, counted from 191, and its four
                            ' letters give 195. r_Click adds "achter" at 196, and n_Click writes
                            ' "achtervolgen" at 203.
                            If lbTel5.Text = "194" Then
                              lbTel5.Text = "195" 't voeren
                              tb5.Text = "acht"
                              tbx.Visible = True
                              'regel 6
                            Else
                              ' "verbet" comes between r_Click's "ver" at 13 and "verbeter" at 18.
                              ' 11 plus six letters gives 17.
                              If lbTel6.Text = "16" Then
                                lbTel6.Text = "17" 't voeren
                                tb1.Text = "verbet"
                                tbx.Visible = True
                              Else
                                ' "vlucht" is in tb2, 31 plus six giving 37. n_Click writes
                                ' "vluchtelin" at 40 and completes "vluchtelingen" at 43, moving
                                ' to 51.
                                If lbTel6.Text = "36" Then
                                  lbTel6.Text = "37" 't voeren
                                  tb2.Text = "vlucht"
                                  tbx.Visible = True
                                Else
                                  ' "voorzicht" follows r_Click's "voor" at 54. 51 plus nine
                                  ' letters gives 60.
                                  If lbTel6.Text = "59" Then
                                    lbTel6.Text = "60" 't voeren
                                    tb3.Text = "voorzicht"
                                    tbx.Visible = True
                                  Else
                                    ' "plat" extends p_Click's "p" at 71, and 71 plus four letters
                                    ' is 75.
                                    If lbTel6.Text = "74" Then
                                      lbTel6.Text = "75" 't voeren
                                      tb4.Text = "plat"
                                      tbx.Visible = True
                                    Else
                                      ' Tested after the "74" branch, so a single click cannot run
                                      ' both. The double t needs two presses.
                                      If lbTel6.Text = "75" Then
                                        lbTel6.Text = "76" 't voeren
                                        tb4.Text = "platt"
                                        tbx.Visible = True
                                      Else
                                        ' "zat" starts lbTel6's tb5 word, 91 plus three giving 94.
                                        ' r_Click adds "zater" at 95.
                                        If lbTel6.Text = "93" Then
                                          lbTel6.Text = "94" 't voeren
                                          tb5.Text = "zat"
                                          tbx.Visible = True
                                        Else
                                          ' tb3 is overwritten with just "t", dropping whatever
                                          ' another counter had left in that slot.
                                          If lbTel6.Text = "151" Then
                                            ' n_Click leaves lbTel6 at 151 after finishing
                                            ' "herinneringen" (143 to 151), so this t starts the
                                            ' counter's next word. r_Click continues it at 156
                                            ' with "teleur".
                                            lbTel6.Text = "152" 't voeren
                                            tb3.Text = "t"
                                            tbx.Visible = True
                                          Else
                                            ' "teleurst" follows s_Click's "teleurs" at 157. 151
                                            ' plus eight letters gives 159, and n_Click continues
                                            ' at 163.
                                            If lbTel6.Text = "158" Then
                                              lbTel6.Text = "159" 't voeren
                                              tb3.Text = "teleurst"
                                              tbx.Visible = True
                                              'regel 7
                                            Else
                                              ' lbTel7 block, identical to the lbTel3 block above.
                                              ' Keep the two in step.
                                              If lbTel7.Text = "11+" Then
                                                lbTel7.Text = "12" 't voeren
                                                tb1.Text = "t"
                                                tbx.Visible = True
                                              Else
                                                ' lbTel7's "eergist" step, reached only if lbTel3
                                                ' and every other counter above hold none of their t
                                                ' values.
                                                If lbTel7.Text = "57" Then
                                                  lbTel7.Text = "58" 't voeren
                                                  tb3.Text = "eergist"
                                                  tbx.Visible = True
                                                Else
                                                  If lbTel7.Text = "77" Then
                                                    lbTel7.Text = "78" 't voeren
                                                    tb4.Text = "gebeurt"
                                                    tbx.Visible = True
                                                  Else
                                                    If lbTel7.Text = "158" Then
                                                      lbTel7.Text = "159" 't voeren
                                                      tb3.Text = "belangst"
                                                      tbx.Visible = True
                                                      'regel 8
                                                    Else
                                                      ' lbTel8 block, identical to the lbTel4 block. Keep
                                                      ' the two in step.
                                                      If lbTel8.Text = "98" Then
                                                        ' lbTel8 at 98 competes only with lbTel4 at 98,
                                                        ' which is tested first.
                                                        lbTel8.Text = "99" 't voeren
                                                        tb5.Text = "aansluit"
                                                        tbx.Visible = True
                                                      Else
                                                        If lbTel8.Text = "118" Then
                                                          lbTel8.Text = "119" 't voeren
                                                          tb1.Text = "aandacht"
                                                          tbx.Visible = True
                                                        Else
                                                          If lbTel8.Text = "137" Then
                                                            lbTel8.Text = "138" 't voeren
                                                            tb2.Text = "inlicht"
                                                            tbx.Visible = True
                                                          Else
                                                            If lbTel8.Text = "156" Then
                                                              lbTel8.Text = "157" 't voeren
                                                              tb3.Text = "vracht"
                                                              tbx.Visible = True
                                                            Else
                                                              If lbTel8.Text = "195" Then
                                                                ' Same "polit" step as lbTel4 at 195, extending the
                                                                ' "p" that p_Click writes for lbTel8 at 191.
                                                                lbTel8.Text = "196" 't voeren
                                                                tb5.Text = "polit"
                                                                tbx.Visible = True
                                                              Else
                                                                If lbTel8.Text = "203" Then
                                                                  lbTel8.Text = "200" 't voeren
                                                                  tb5.Text = "politieagent"
                                                                  goed1a.Visible = True
                                                                  goedx.Visible = True
                                                                  'regel 9
                                                                Else
                                                                  ' lbTel9 block, identical to the lbTel5 block. Keep
                                                                  ' the two in step.
                                                                  If lbTel9.Text = "81" Then
                                                                    ' lbTel9's "belangrijkst" step, mirroring lbTel5 at
                                                                    ' 81 and writing the same tb4.
                                                                    lbTel9.Text = "82" 't voeren
                                                                    tb4.Text = "belangrijkst"
                                                                    tbx.Visible = True
                                                                  Else
                                                                    If lbTel9.Text = "142" Then
                                                                      lbTel9.Text = "143" 't voeren
                                                                      tb2.Text = "gevangenisst"
                                                                      tbx.Visible = True
                                                                    Else
                                                                      If lbTel9.Text = "194" Then
                                                                        ' Same "acht" step as lbTel5 at 194. r_Click's
                                                                        ' lbTel9 196 branch adds "achter".
                                                                        lbTel9.Text = "195" 't voeren
                                                                        tb5.Text = "acht"
                                                                        tbx.Visible = True
                                                                        'regel 10
                                                                      Else
                                                                        ' lbTel10 block, identical to the lbTel6 block. Keep
                                                                        ' the two in step.
                                                                        If lbTel10.Text = "16" Then
                                                                          ' lbTel10's "verbet" step, between r_Click's lbTel10
                                                                          ' branches at 13 and 18.
                                                                          lbTel10.Text = "17" 't voeren
                                                                          tb1.Text = "verbet"
                                                                          tbx.Visible = True
                                                                        Else
                                                                          If lbTel10.Text = "36" Then
                                                                            lbTel10.Text = "37" 't voeren
                                                                            tb2.Text = "vlucht"
                                                                            tbx.Visible = True
                                                                          Else
                                                                            If lbTel10.Text = "59" Then
                                                                              lbTel10.Text = "60" 't voeren
                                                                              tb3.Text = "voorzicht"
                                                                              tbx.Visible = True
                                                                            Else
                                                                              If lbTel10.Text = "74" Then
                                                                                ' lbTel10's double t: 74 gives "plat" and the 75
                                                                                ' branch just below gives "platt", one press each.
                                                                                lbTel10.Text = "75" 't voeren
                                                                                tb4.Text = "plat"
                                                                                tbx.Visible = True
                                                                              Else
                                                                                If lbTel10.Text = "75" Then
                                                                                  lbTel10.Text = "76" 't voeren
                                                                                  tb4.Text = "platt"
                                                                                  tbx.Visible = True
                                                                                Else
                                                                                  If lbTel10.Text = "93" Then
                                                                                    lbTel10.Text = "94" 't voeren
                                                                                    tb5.Text = "zat"
                                                                                    tbx.Visible = True
                                                                                  Else
                                                                                    If lbTel10.Text = "151" Then
                                                                                      ' Same as lbTel6 at 151: tb3 becomes a lone "t" and
                                                                                      ' r_Click continues at 156.
                                                                                      lbTel10.Text = "152" 't voeren
                                                                                      tb3.Text = "t"
                                                                                      tbx.Visible = True
                                                                                    Else
                                                                                      If lbTel10.Text = "158" Then
                                                                                        ' The last t accepted in this handler. Any state not
                                                                                        ' matched above reaches the Else below.
                                                                                        lbTel10.Text = "159" 't voeren
                                                                                        tb3.Text = "teleurst"
                                                                                        tbx.Visible = True
                                                                                      Else
                                                                                        ' Wrong letter: the error pictures are shown, and
                                                                                        ' the counters and word slots keep their values.
                                                                                        fout1b.Visible = True
                                                                                        foutx.Visible = True
                                                                                      End If
                                                                                    End If
                                                                                  End If
                                                                                End If
                                                                              End If
                                                                            End If
                                                                          End If
                                                                        End If
                                                                      End If
                                                                    End If
                                                                  End If
                                                                End If
                                                              End If
                                                            End If
                                                          End If
                                                        End If
                                                      End If
                                                    End If
                                                  End If
                                                End If
                                              End If
                                            End If
                                          End If
                                        End If
                                      End If
                                    End If
                                  End If
                                End If
                              End If
                            End If
                          End If
                        End If
                      End If
                    End If
                  End If
                End If
              End If
            End If
          End If
        End If
      End If
    End If
  End Sub
End Class
